' Holds the evtTSVTermino data as property bags for XmlSerializer. EvtTSVTerminoInfoTSVTermino's
' constructor builds its mudancaCPF, verbasResc and quarentena children, VerbasResc's constructor
' builds its infoMV, and IdeEstabLot's constructor builds its infoSimples, so nested fields can be
' set straight away on a new object. Repeated data (dmDev, procJudTrab, remunOutrEmpr, detVerbas)
' sits in arrays that the serializer flattens into sibling elements. The T_ classes map to named
' schema types and the others to anonymous types nested in their parent element. Optional value
' fields are paired with XmlIgnore'd Specified flags, and no member validates or converts its
' input, so callers must set both a value and its flag before serializing.
Option Strict Off
Option Explicit On

Namespace ns_evtTSVTermino

    ''' <summary>
    ''' Named schema type, so every element declared with it reuses this class, and
    ''' DebuggerStepThrough makes the debugger step over its accessors. indGuia is the only optional
    ''' field. indRetif, tpAmb and procEmi are always written, as 0 if unset, while nrRecibo and
    ''' verProc are left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class T_ideEvento_trab_indGuia

        Private indRetifField As Short

        Private nrReciboField As String

        Private indGuiaField As Short

        Private indGuiaFieldSpecified As Boolean

        Private tpAmbField As Short

        Private procEmiField As Short

        Private verProcField As String

        Public Property indRetif() As Short
            Get
                Return Me.indRetifField
            End Get
            Set(ByVal value As Short)
                Me.indRetifField = value
            End Set
        End Property

        Public Property nrRecibo() As String
            Get
                Return Me.nrReciboField
            End Get
            Set(ByVal value As String)
                Me.nrReciboField = value
            End Set
        End Property

        Public Property indGuia() As Short
            Get
                Return Me.indGuiaField
            End Get
            Set(ByVal value As Short)
                Me.indGuiaField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be True for indGuia to appear. Setting indGuia = 1 while this stays False writes no
        ''' indGuia element, and reading XML that contains indGuia sets this back to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indGuiaSpecified() As Boolean
            Get
                Return Me.indGuiaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indGuiaFieldSpecified = value
            End Set
        End Property

        Public Property tpAmb() As Short
            Get
                Return Me.tpAmbField
            End Get
            Set(ByVal value As Short)
                Me.tpAmbField = value
            End Set
        End Property

        Public Property procEmi() As Short
            Get
                Return Me.procEmiField
            End Get
            Set(ByVal value As Short)
                Me.procEmiField = value
            End Set
        End Property

        Public Property verProc() As String
            Get
                Return Me.verProcField
            End Get
            Set(ByVal value As String)
                Me.verProcField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Pairs one indMV value with any number of remunOutrEmpr entries. indMV has no flag, so it is
    ''' always written, as 0 if unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class T_infoMV

        Private indMVField As Short

        Private remunOutrEmprField() As T_infoMVRemunOutrEmpr

        Public Property indMV() As Short
            Get
                Return Me.indMVField
            End Get
            Set(ByVal value As Short)
                Me.indMVField = value
            End Set
        End Property

        ''' <summary>
        ''' There is no wrapper element: each array item becomes its own remunOutrEmpr sibling, in
        ''' array order, and a Nothing or empty array writes none. Entries are added by assigning a
        ''' new array, since the class keeps no growable list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("remunOutrEmpr")> _
        Public Property remunOutrEmpr() As T_infoMVRemunOutrEmpr()
            Get
                Return Me.remunOutrEmprField
            End Get
            Set(ByVal value As T_infoMVRemunOutrEmpr())
                Me.remunOutrEmprField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Anonymous type that appears only as the content of the remunOutrEmpr elements held by
    ''' T_infoMV.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class T_infoMVRemunOutrEmpr

        Private tpInscField As Short

        Private nrInscField As String

        Private codCategField As String

        Private vlrRemunOEField As Double

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(ByVal value As String)
                Me.nrInscField = value
            End Set
        End Property

        ''' <summary>
        ''' The schema type is integer, but the text is stored and written as given, with no parsing
        ''' or range check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property codCateg() As String
            Get
                Return Me.codCategField
            End Get
            Set(ByVal value As String)
                Me.codCategField = value
            End Set
        End Property

        ''' <summary>
        ''' Always written, as 0 when unset. XmlSerializer formats a Double with the invariant
        ''' culture, so 1500.5 is written as 1500.5 even where the current culture uses a decimal
        ''' comma.
        ''' </summary>
        Public Property vlrRemunOE() As Double
            Get
                Return Me.vlrRemunOEField
            End Get
            Set(ByVal value As Double)
                Me.vlrRemunOEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Named type for one procJudTrab entry. VerbasResc keeps these in an array that produces one
    ''' element per item. tpTrib is always written, and the two strings are written only when not
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class T_procJudTrab

        Private tpTribField As Short

        Private nrProcJudField As String

        Private codSuspField As String

        Public Property tpTrib() As Short
            Get
                Return Me.tpTribField
            End Get
            Set(ByVal value As Short)
                Me.tpTribField = value
            End Set
        End Property

        Public Property nrProcJud() As String
            Get
                Return Me.nrProcJudField
            End Get
            Set(ByVal value As String)
                Me.nrProcJudField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer in the schema, text here. The string goes out unchanged, so a non-digit value is
        ''' not caught by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property codSusp() As String
            Get
                Return Me.codSuspField
            End Get
            Set(ByVal value As String)
                Me.codSuspField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Identifies a worker by cpfTrab, matricula and codCateg. All three are strings, so each is
    ''' left out of the XML when Nothing rather than written empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class T_ideTrabSemVinculo

        Private cpfTrabField As String

        Private matriculaField As String

        Private codCategField As String

        Public Property cpfTrab() As String
            Get
                Return Me.cpfTrabField
            End Get
            Set(ByVal value As String)
                Me.cpfTrabField = value
            End Set
        End Property

        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set(ByVal value As String)
                Me.matriculaField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same integer-as-text mapping as codCateg in T_infoMVRemunOutrEmpr: the string
        ''' is written exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property codCateg() As String
            Get
                Return Me.codCategField
            End Get
            Set(ByVal value As String)
                Me.codCategField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' tpInsc has no flag and is always written, as 0 if unset; nrInsc is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class T_ideEmpregador

        Private tpInscField As Short

        Private nrInscField As String

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(ByVal value As String)
                Me.nrInscField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Main record of the termination data. mtvDesligTSV, pensAlim, percAliment and vrAlim each
    ''' carry a Specified flag, while dtTerm and nrProcTrab have none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class EvtTSVTerminoInfoTSVTermino

        Private dtTermField As Date

        Private mtvDesligTSVField As String

        Private mtvDesligTSVFieldSpecified As Boolean

        Private pensAlimField As Short

        Private pensAlimFieldSpecified As Boolean

        Private percAlimentField As Double

        Private percAlimentFieldSpecified As Boolean

        Private vrAlimField As Double

        Private vrAlimFieldSpecified As Boolean

        Private nrProcTrabField As String

        Private mudancaCPFField As EvtTSVTerminoInfoTSVTerminoMudancaCPF

        Private verbasRescField As EvtTSVTerminoInfoTSVTerminoVerbasResc

        Private quarentenaField As EvtTSVTerminoInfoTSVTerminoQuarentena

        ''' <summary>
        ''' Pre-creates the three children so nested fields can be set without null checks; for
        ''' example, info.verbasResc.infoMV.indMV = 1 works on a fresh instance. As a result, a
        ''' fresh instance writes mudancaCPF, verbasResc and quarentena elements even if the caller
        ''' never touched them, and assigning Nothing to a child is the way to omit it. On
        ''' deserialization, a missing child element leaves this default object in place rather than
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.mudancaCPFField = New EvtTSVTerminoInfoTSVTerminoMudancaCPF
            Me.verbasRescField = New EvtTSVTerminoInfoTSVTerminoVerbasResc
            Me.quarentenaField = New EvtTSVTerminoInfoTSVTerminoQuarentena
        End Sub

        ''' <summary>
        ''' Date-only and flagless: the time of day is dropped, and an unset value is written as the
        ''' date of DateTime.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtTerm() As Date
            Get
                Return Me.dtTermField
            End Get
            Set(ByVal value As Date)
                Me.dtTermField = value
            End Set
        End Property

        Public Property mtvDesligTSV() As String
            Get
                Return Me.mtvDesligTSVField
            End Get
            Set(ByVal value As String)
                Me.mtvDesligTSVField = value
            End Set
        End Property

        ''' <summary>
        ''' Gates mtvDesligTSV even though it is a String: a non-null value is still left out while
        ''' this flag is False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property mtvDesligTSVSpecified() As Boolean
            Get
                Return Me.mtvDesligTSVFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.mtvDesligTSVFieldSpecified = value
            End Set
        End Property

        Public Property pensAlim() As Short
            Get
                Return Me.pensAlimField
            End Get
            Set(ByVal value As Short)
                Me.pensAlimField = value
            End Set
        End Property

        ''' <summary>
        ''' pensAlim is a Short, so it cannot be Nothing. This flag is the only way to tell a
        ''' deliberate 0 from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pensAlimSpecified() As Boolean
            Get
                Return Me.pensAlimFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pensAlimFieldSpecified = value
            End Set
        End Property

        Public Property percAliment() As Double
            Get
                Return Me.percAlimentField
            End Get
            Set(ByVal value As Double)
                Me.percAlimentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property percAlimentSpecified() As Boolean
            Get
                Return Me.percAlimentFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.percAlimentFieldSpecified = value
            End Set
        End Property

        Public Property vrAlim() As Double
            Get
                Return Me.vrAlimField
            End Get
            Set(ByVal value As Double)
                Me.vrAlimField = value
            End Set
        End Property

        ''' <summary>
        ''' The three flags are independent and nothing links them to each other. Setting pensAlim =
        ''' 1 with pensAlimSpecified True and vrAlim = 250 with vrAlimSpecified left False writes
        ''' pensAlim only, and percAliment stays out as well.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vrAlimSpecified() As Boolean
            Get
                Return Me.vrAlimFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vrAlimFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' No flag: nrProcTrab is written whenever it is not Nothing.
        ''' </summary>
        Public Property nrProcTrab() As String
            Get
                Return Me.nrProcTrabField
            End Get
            Set(ByVal value As String)
                Me.nrProcTrabField = value
            End Set
        End Property

        Public Property mudancaCPF() As EvtTSVTerminoInfoTSVTerminoMudancaCPF
            Get
                Return Me.mudancaCPFField
            End Get
            Set(ByVal value As EvtTSVTerminoInfoTSVTerminoMudancaCPF)
                Me.mudancaCPFField = value
            End Set
        End Property

        Public Property verbasResc() As EvtTSVTerminoInfoTSVTerminoVerbasResc
            Get
                Return Me.verbasRescField
            End Get
            Set(ByVal value As EvtTSVTerminoInfoTSVTerminoVerbasResc)
                Me.verbasRescField = value
            End Set
        End Property

        Public Property quarentena() As EvtTSVTerminoInfoTSVTerminoQuarentena
            Get
                Return Me.quarentenaField
            End Get
            Set(ByVal value As EvtTSVTerminoInfoTSVTerminoQuarentena)
                Me.quarentenaField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Holds the dmDev and procJudTrab arrays plus a single infoMV, which the constructor creates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class EvtTSVTerminoInfoTSVTerminoVerbasResc

        Private dmDevField() As EvtTSVTerminoInfoTSVTerminoVerbasRescDmDev

        Private procJudTrabField() As T_procJudTrab

        Private infoMVField As T_infoMV

        ''' <summary>
        ''' Because infoMV is created here, a new VerbasResc always writes an infoMV element
        ''' containing indMV 0 and no remunOutrEmpr, unless the caller sets infoMV to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.infoMVField = New T_infoMV
        End Sub

        ''' <summary>
        ''' Flattened array: every dmDev item becomes a sibling dmDev element with no wrapper, and
        ''' Nothing or an empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dmDev")> _
        Public Property dmDev() As EvtTSVTerminoInfoTSVTerminoVerbasRescDmDev()
            Get
                Return Me.dmDevField
            End Get
            Set(ByVal value As EvtTSVTerminoInfoTSVTerminoVerbasRescDmDev())
                Me.dmDevField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same flattening as dmDev: one procJudTrab element per array item, in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("procJudTrab")> _
        Public Property procJudTrab() As T_procJudTrab()
            Get
                Return Me.procJudTrabField
            End Get
            Set(ByVal value As T_procJudTrab())
                Me.procJudTrabField = value
            End Set
        End Property

        Public Property infoMV() As T_infoMV
            Get
                Return Me.infoMVField
            End Get
            Set(ByVal value As T_infoMV)
                Me.infoMVField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One entry with its detVerbas lines. tpInsc is always written, while nrInsc and codLotacao
    ''' are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class EvtTSVTerminoInfoTSVTerminoVerbasRescDmDevIdeEstabLot

        Private tpInscField As Short

        Private nrInscField As String

        Private codLotacaoField As String

        Private detVerbasField() As EvtTSVTerminoInfoTSVTerminoVerbasRescDmDevIdeEstabLotDetVerbas

        Private infoSimplesField As T_infoSimples

        ''' <summary>
        ''' Pre-creating infoSimples means it is serialized unless the caller assigns Nothing. When
        ''' XML without an infoSimples element is read, this empty default stays in place.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.infoSimplesField = New T_infoSimples
        End Sub

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(ByVal value As String)
                Me.nrInscField = value
            End Set
        End Property

        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set(ByVal value As String)
                Me.codLotacaoField = value
            End Set
        End Property

        ''' <summary>
        ''' Each detVerbas item becomes a sibling detVerbas element, and Nothing or an empty array
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("detVerbas")> _
        Public Property detVerbas() As EvtTSVTerminoInfoTSVTerminoVerbasRescDmDevIdeEstabLotDetVerbas()
            Get
                Return Me.detVerbasField
            End Get
            Set(ByVal value As EvtTSVTerminoInfoTSVTerminoVerbasRescDmDevIdeEstabLotDetVerbas())
                Me.detVerbasField = value
            End Set
        End Property

        Public Property infoSimples() As T_infoSimples
            Get
                Return Me.infoSimplesField
            End Get
            Set(ByVal value As T_infoSimples)
                Me.infoSimplesField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Holds one detail line. codRubr and ideTabRubr are text omitted when Nothing, vrRubr is
    ''' always written, and qtdRubr, fatorRubr and indApurIR sit behind their own flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")> _
    Public Class EvtTSVTerminoInfoTSVTerminoVerbasRescDmDevIdeEstabLotDetVerbas

        Private codRubrField As String

        Private ideTabRubrField As String

        Private qtdRubrField As Double

        Private qtdRubrFieldSpecified As Boolean

        Private fatorRubrField As Double

        Private fatorRubrFieldSpecified As Boolean

        Private vrRubrField As Double

        Private indApurIRField As Short

        Private indApurIRFieldSpecified As Boolean

        Public Property codRubr() As String
            Get
                Return Me.codRubrField
            End Get
            Set(ByVal value As String)
                Me.codRubrField = value
            End Set
        End Property

        Public Property ideTabRubr() As String
            Get
                Return Me.ideTabRubrField
            End Get
            Set(ByVal value As String)
                Me.ideTabRubrField = value
            End Set
        End Property

        Public Property qtdRubr() As Double
            Get
                Return Me.qtdRubrField
            End Get
            Set(ByVal value As Double)
                Me.qtdRubrField = value
            End Set
        End Property

        ''' <summary>
        ''' A Double cannot be Nothing, so this flag separates zero from absence. qtdRubr = 0 with
        ''' the flag True writes a 0 element, while the flag False writes no qtdRubr at all; the
        ''' same holds for fatorRubr.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdRubrSpecified() As Boolean
            Get
                Return Me.qtdRubrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdRubrFieldSpecified = value
            End Set
        End Property

        Public Property fatorRubr() As Double
            Get
                Return Me.fatorRubrField
            End Get
            Set(ByVal value As Double)
                Me.fatorRubrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fatorRubrSpecified() As Boolean
            Get
                Return Me.fatorRubrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.fatorRubrFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Has no flag, so it is written in every line, as 0 if unset, using invariant-culture
        ''' formatting.
        ''' </summary>
        Public Property vrRubr() As Double
            Get
                Return Me.vrRubrField
            End Get
            Set(ByVal value As Double)
                Me.vrRubrField = value
            End Set
        End Property

        Public Property indApurIR() As Short
            Get
                Return Me.indApurIRField
            End Get
            Set(ByVal value As Short)
                Me.indApurIRField = value
            End Set
        End Property

        ''' <summary>
        ''' indApurIR reaches the XML only while this is True; reading a document that contains
        ''' indApurIR sets it to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indApurIRSpecified() As Boolean
            Get
                Return Me.indApurIRFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indApurIRFieldSpecified = value
            End Set
        End Property

    End Class


End Namespace
