' Models the evtRemun event tree for XmlSerializer. EvtRemun is the root, holding event
' identification, employer identification, the worker block, a repeated dmDev list and an Id
' attribute. The worker block nests multiple-employment data, complementary worker data,
' judicial-process entries and infoInterm entries, while T_itensRemun and T_procJudTrab describe
' line items and process references. Constructors pre-create the single child blocks, so a new
' tree can be filled by assigning leaf properties without null checks; arrays start as Nothing and
' must be built by the caller. Properties are plain pass-throughs, so the serializer sees exactly
' what was assigned, with no validation.
Imports System.Xml.Serialization

Namespace ns_evtRemun

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")> _
Public Class EvtRemun

    Private ideEventoField As T_ideEvento_folha

    Private ideEmpregadorField As T_ideEmpregador

    Private ideTrabalhadorField As EvtRemunIdeTrabalhador

    ''' <summary>
    ''' Starts as Nothing, unlike the three blocks above. While no array is assigned, no dmDev
    ''' element is written.
    ''' </summary>
    Private dmDevField() As EvtRemunDmDev

    Private idField As String

    ''' <summary>
    ''' Pre-creating the three single blocks means a freshly built instance always serializes those
    ''' elements, filled with defaults such as 0 for Shorts; set a block to Nothing to leave it out.
    ''' XmlSerializer calls this constructor before reading, so a block missing from the input stays
    ''' as an empty object and cannot be detected with a Nothing check.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.ideEventoField = New T_ideEvento_folha
        Me.ideEmpregadorField = New T_ideEmpregador
        Me.ideTrabalhadorField = New EvtRemunIdeTrabalhador
    End Sub

    '''<remarks/>
    Public Property ideEvento() As T_ideEvento_folha
        Get
            Return Me.ideEventoField
        End Get
        Set(ByVal value As T_ideEvento_folha)
            Me.ideEventoField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ideEmpregador() As T_ideEmpregador
        Get
            Return Me.ideEmpregadorField
        End Get
        Set(ByVal value As T_ideEmpregador)
            Me.ideEmpregadorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ideTrabalhador() As EvtRemunIdeTrabalhador
        Get
            Return Me.ideTrabalhadorField
        End Get
        Set(ByVal value As EvtRemunIdeTrabalhador)
            Me.ideTrabalhadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("dmDev")> _
    Public Property dmDev() As EvtRemunDmDev()
        Get
            ' XmlElement on an array makes each item a repeated dmDev element directly under the
            ' event, with no wrapping element. For example, a three-item array yields three
            ' sibling dmDev elements.
            Return Me.dmDevField
        End Get
        Set(ByVal value As EvtRemunDmDev())
            Me.dmDevField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")> _
    Public Property Id() As String
        Get
            ' Written as an attribute of type xs:ID, whose value must be an XML name that does not
            ' start with a digit or contain spaces, and must be unique within the document. If Id
            ' is Nothing, the attribute is omitted.
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")> _
Public Class T_ideEvento_folha

    ''' <summary>
    ''' This event-identification block adds indRetif and nrRecibo ahead of the fields that
    ''' T_ideEvento_folha_sem_retificacao also has. Nothing here links nrRecibo to indRetif, so a
    ''' receipt number is written whenever it is not Nothing.
    ''' </summary>
    Private indRetifField As Short

    Private nrReciboField As String

    Private indApuracaoField As Short

    Private perApurField As String

    Private indGuiaField As Short

    ''' <summary>
    ''' Controls whether indGuia is written. XmlSerializer emits indGuia only while this is True,
    ''' and sets this to True when indGuia appears in the input. XmlIgnore on the property keeps the
    ''' flag itself out of the XML.
    ''' </summary>
    Private indGuiaFieldSpecified As Boolean

    Private tpAmbField As Short

    Private procEmiField As Short

    Private verProcField As String

    '''<remarks/>
    Public Property indRetif() As Short
        Get
            Return Me.indRetifField
        End Get
        Set(ByVal value As Short)
            Me.indRetifField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nrRecibo() As String
        Get
            Return Me.nrReciboField
        End Get
        Set(ByVal value As String)
            Me.nrReciboField = value
        End Set
    End Property

    '''<remarks/>
    Public Property indApuracao() As Short
        Get
            Return Me.indApuracaoField
        End Get
        Set(ByVal value As Short)
            Me.indApuracaoField = value
        End Set
    End Property

    '''<remarks/>
    Public Property perApur() As String
        Get
            Return Me.perApurField
        End Get
        Set(ByVal value As String)
            Me.perApurField = value
        End Set
    End Property

    '''<remarks/>
    Public Property indGuia() As Short
        Get
            Return Me.indGuiaField
        End Get
        Set(ByVal value As Short)
            Me.indGuiaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property indGuiaSpecified() As Boolean
        Get
            Return Me.indGuiaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.indGuiaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property tpAmb() As Short
        Get
            Return Me.tpAmbField
        End Get
        Set(ByVal value As Short)
            Me.tpAmbField = value
        End Set
    End Property

    '''<remarks/>
    Public Property procEmi() As Short
        Get
            Return Me.procEmiField
        End Get
        Set(ByVal value As Short)
            Me.procEmiField = value
        End Set
    End Property

    '''<remarks/>
    Public Property verProc() As String
        Get
            Return Me.verProcField
        End Get
        Set(ByVal value As String)
            Me.verProcField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")> _
Public Class T_itensRemun

    ''' <summary>
    ''' In this line-item block, only codRubr, ideTabRubr and vrRubr are unconditional. qtdRubr,
    ''' fatorRubr and indApurIR each pair with a Specified flag and are written only when that flag
    ''' is True. codRubr and ideTabRubr are omitted while Nothing.
    ''' </summary>
    Private codRubrField As String

    Private ideTabRubrField As String

    Private qtdRubrField As Double

    ''' <summary>
    ''' The flag is needed because 0 is a legal Double. With qtdRubr = 0 and the flag False, the
    ''' element is absent; with the flag True, the output contains qtdRubr with the value 0. The
    ''' same holds for fatorRubrSpecified and indApurIRSpecified.
    ''' </summary>
    Private qtdRubrFieldSpecified As Boolean

    Private fatorRubrField As Double

    Private fatorRubrFieldSpecified As Boolean

    ''' <summary>
    ''' A Double cannot hold most decimal fractions exactly, and no rounding happens here, so the
    ''' caller must round amounts before assigning them. For instance, 0.1 + 0.2 stored as vrRubr is
    ''' written as 0.30000000000000004. With no Specified flag, vrRubr is always emitted, as 0 when
    ''' unset.
    ''' </summary>
    Private vrRubrField As Double

    Private indApurIRField As Short

    Private indApurIRFieldSpecified As Boolean

    '''<remarks/>
    Public Property codRubr() As String
        Get
            Return Me.codRubrField
        End Get
        Set(ByVal value As String)
            Me.codRubrField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ideTabRubr() As String
        Get
            Return Me.ideTabRubrField
        End Get
        Set(ByVal value As String)
            Me.ideTabRubrField = value
        End Set
    End Property

    '''<remarks/>
    Public Property qtdRubr() As Double
        Get
            Return Me.qtdRubrField
        End Get
        Set(ByVal value As Double)
            Me.qtdRubrField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property qtdRubrSpecified() As Boolean
        Get
            Return Me.qtdRubrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.qtdRubrFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property fatorRubr() As Double
        Get
            Return Me.fatorRubrField
        End Get
        Set(ByVal value As Double)
            Me.fatorRubrField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property fatorRubrSpecified() As Boolean
        Get
            Return Me.fatorRubrFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.fatorRubrFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property vrRubr() As Double
        Get
            Return Me.vrRubrField
        End Get
        Set(ByVal value As Double)
            Me.vrRubrField = value
        End Set
    End Property

    '''<remarks/>
    Public Property indApurIR() As Short
        Get
            Return Me.indApurIRField
        End Get
        Set(ByVal value As Short)
            Me.indApurIRField = value
        End Set
    End Property

    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")> _
Public Class T_procJudTrab

    ''' <summary>
    ''' Judicial-process reference attached to a worker. tpTrib is always written, while nrProcJud
    ''' and codSusp are omitted while Nothing.
    ''' </summary>
    Private tpTribField As Short

    Private nrProcJudField As String

    Private codSuspField As String

    '''<remarks/>
    Public Property tpTrib() As Short
        Get
            Return Me.tpTribField
        End Get
        Set(ByVal value As Short)
            Me.tpTribField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nrProcJud() As String
        Get
            Return Me.nrProcJudField
        End Get
        Set(ByVal value As String)
            Me.nrProcJudField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property codSusp() As String
        Get
            ' Held as a String although its XML type is xs:integer, so the caller should assign
            ' digits only. Keeping it as text avoids the range limits of a .NET integer type.
            Return Me.codSuspField
        End Get
        Set(ByVal value As String)
            Me.codSuspField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")> _
Public Class T_ideEmpregador
    ''' <summary>
    ''' Separate from the identically shaped T_ideEmpregador classes in the other namespaces; this
    ''' is the type that the ideEmpregador property of EvtRemun holds.
    ''' </summary>
    Private tpInscField As Short

    Private nrInscField As String

    '''<remarks/>
    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set(ByVal value As Short)
            Me.tpInscField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nrInsc() As String
        Get
            Return Me.nrInscField
        End Get
        Set(ByVal value As String)
            Me.nrInscField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")> _
Public Class EvtRemunIdeTrabalhador

    ''' <summary>
    ''' Worker block. cpfTrab is a string so leading zeros survive, and it is omitted if left
    ''' Nothing.
    ''' </summary>
    Private cpfTrabField As String

    Private infoMVField As EvtRemunIdeTrabalhadorInfoMV

    Private infoComplemField As EvtRemunIdeTrabalhadorInfoComplem

    ''' <summary>
    ''' procJudTrab and infoInterm start as Nothing and are not created by the constructor. Once an
    ''' array is assigned, each of its items becomes its own repeated element.
    ''' </summary>
    Private procJudTrabField() As T_procJudTrab

    Private infoIntermField() As T_infoInterm

    ''' <summary>
    ''' Creates infoMV and infoComplem so they can be filled directly. This also means both are
    ''' serialized for every worker, with infoMV carrying indMV 0 if untouched; assign Nothing to
    ''' leave either one out.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.infoMVField = New EvtRemunIdeTrabalhadorInfoMV
        Me.infoComplemField = New EvtRemunIdeTrabalhadorInfoComplem
    End Sub

    '''<remarks/>
    Public Property cpfTrab() As String
        Get
            Return Me.cpfTrabField
        End Get
        Set(ByVal value As String)
            Me.cpfTrabField = value
        End Set
    End Property

    '''<remarks/>
    Public Property infoMV() As EvtRemunIdeTrabalhadorInfoMV
        Get
            Return Me.infoMVField
        End Get
        Set(ByVal value As EvtRemunIdeTrabalhadorInfoMV)
            Me.infoMVField = value
        End Set
    End Property

    '''<remarks/>
    Public Property infoComplem() As EvtRemunIdeTrabalhadorInfoComplem
        Get
            Return Me.infoComplemField
        End Get
        Set(ByVal value As EvtRemunIdeTrabalhadorInfoComplem)
            Me.infoComplemField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("procJudTrab")> _
    Public Property procJudTrab() As T_procJudTrab()
        Get
            Return Me.procJudTrabField
        End Get
        Set(ByVal value As T_procJudTrab())
            Me.procJudTrabField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("infoInterm")> _
    Public Property infoInterm() As T_infoInterm()
        Get
            Return Me.infoIntermField
        End Get
        Set(ByVal value As T_infoInterm())
            Me.infoIntermField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")> _
Public Class EvtRemunIdeTrabalhadorInfoMV

    ''' <summary>
    ''' indMV is always written. remunOutrEmpr starts as Nothing; once assigned, each entry becomes
    ''' a repeated remunOutrEmpr element inside infoMV, with no wrapper.
    ''' </summary>
    Private indMVField As Short

    Private remunOutrEmprField() As EvtRemunIdeTrabalhadorInfoMVRemunOutrEmpr

    '''<remarks/>
    Public Property indMV() As Short
        Get
            Return Me.indMVField
        End Get
        Set(ByVal value As Short)
            Me.indMVField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("remunOutrEmpr")> _
    Public Property remunOutrEmpr() As EvtRemunIdeTrabalhadorInfoMVRemunOutrEmpr()
        Get
            Return Me.remunOutrEmprField
        End Get
        Set(ByVal value As EvtRemunIdeTrabalhadorInfoMVRemunOutrEmpr())
            Me.remunOutrEmprField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")> _
Public Class EvtRemunIdeTrabalhadorInfoMVRemunOutrEmpr

    ''' <summary>
    ''' One entry per other employer. tpInsc and vlrRemunOE are value types and are always written;
    ''' nrInsc and codCateg are written only when they are not Nothing.
    ''' </summary>
    Private tpInscField As Short

    Private nrInscField As String

    Private codCategField As String

    Private vlrRemunOEField As Double

    '''<remarks/>
    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set(ByVal value As Short)
            Me.tpInscField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nrInsc() As String
        Get
            Return Me.nrInscField
        End Get
        Set(ByVal value As String)
            Me.nrInscField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property codCateg() As String
        Get
            ' Text typed as xs:integer in the XML, like codSusp, so only an integer literal should
            ' be assigned.
            Return Me.codCategField
        End Get
        Set(ByVal value As String)
            Me.codCategField = value
        End Set
    End Property

    '''<remarks/>
    Public Property vlrRemunOE() As Double
        Get
            ' A Double with no rounding and no Specified flag, so it is always emitted and subject
            ' to the same binary-fraction effects as vrRubr.
            Return Me.vlrRemunOEField
        End Get
        Set(ByVal value As Double)
            Me.vlrRemunOEField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")> _
Public Class EvtRemunIdeTrabalhadorInfoComplem

    ''' <summary>
    ''' Complementary worker data. nmTrab is omitted while Nothing, whereas dtNascto, being a Date,
    ''' is always written.
    ''' </summary>
    Private nmTrabField As String

    Private dtNasctoField As Date

    Private sucessaoVincField As EvtRemunIdeTrabalhadorInfoComplemSucessaoVinc

    ''' <summary>
    ''' Pre-creates sucessaoVinc, so it is serialized even when never filled; set it to Nothing to
    ''' omit it. When reading, an absent sucessaoVinc leaves this empty instance in place.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.sucessaoVincField = New EvtRemunIdeTrabalhadorInfoComplemSucessaoVinc
    End Sub

    '''<remarks/>
    Public Property nmTrab() As String
        Get
            Return Me.nmTrabField
        End Get
        Set(ByVal value As String)
            Me.nmTrabField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtNascto() As Date
        Get
            ' Because of DataType date, only the calendar day is written. With no Specified flag,
            ' an unassigned value goes out as the day of Date.MinValue.
            Return Me.dtNasctoField
        End Get
        Set(ByVal value As Date)
            Me.dtNasctoField = value
        End Set
    End Property

    '''<remarks/>
    Public Property sucessaoVinc() As EvtRemunIdeTrabalhadorInfoComplemSucessaoVinc
        Get
            Return Me.sucessaoVincField
        End Get
        Set(ByVal value As EvtRemunIdeTrabalhadorInfoComplemSucessaoVinc)
            Me.sucessaoVincField = value
        End Set
    End Property
End Class
End Namespace
