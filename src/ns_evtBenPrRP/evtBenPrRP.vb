' Maps one benefit payment event to XML with XmlSerializer, for the evtBenPrRP schema namespace.
' EvtBenPrRP is the root and holds the event, employer and beneficiary blocks plus a repeated
' dmDev list. Each EvtBenPrRPDmDev splits its data into infoPerApur and infoPerAnt. Both parts end
' in T_ideEstab records, which hold T_itensRemun_rpps items. The classes only carry state, so
' rules on codes, periods and required items must be checked by the caller or against the schema.
Imports System.Xml.Serialization

Namespace ns_evtBenPrRP

    ''' <summary>
    ''' AnonymousType makes the serializer give this class no schema type name of its own, so it is
    ''' written only as the element that refers to it. Child elements come out in the order the
    ''' properties are declared, so reordering properties can change the element sequence that the
    ''' schema checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, _
                                                Namespace:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00")> _
    Public Class EvtBenPrRP

        Private ideEventoField As T_ideEvento_folha_opp

        Private ideEmpregadorField As T_ideEmpregador_cnpj

        Private ideBenefField As EvtBenPrRPIdeBenef

        ''' <summary>
        ''' Starts as Nothing, and a Nothing array writes no dmDev element at all.
        ''' </summary>
        Private dmDevField() As EvtBenPrRPDmDev

        ''' <summary>
        ''' Starts as Nothing, and when it is Nothing the serializer writes no Id attribute.
        ''' </summary>
        Private idField As String

        ''' <summary>
        ''' The three single child blocks are created up front, so callers can set their members at
        ''' once without Nothing checks. The dmDev array and Id are left unset and must be assigned
        ''' before they appear in the output.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ideEventoField = New T_ideEvento_folha_opp
            Me.ideEmpregadorField = New T_ideEmpregador_cnpj
            Me.ideBenefField = New EvtBenPrRPIdeBenef
        End Sub

        Public Property ideEvento() As T_ideEvento_folha_opp
            Get
                Return Me.ideEventoField
            End Get
            Set(ByVal value As T_ideEvento_folha_opp)
                Me.ideEventoField = value
            End Set
        End Property

        Public Property ideEmpregador() As T_ideEmpregador_cnpj
            Get
                Return Me.ideEmpregadorField
            End Get
            Set(ByVal value As T_ideEmpregador_cnpj)
                Me.ideEmpregadorField = value
            End Set
        End Property

        Public Property ideBenef() As EvtBenPrRPIdeBenef
            Get
                Return Me.ideBenefField
            End Get
            Set(ByVal value As EvtBenPrRPIdeBenef)
                Me.ideBenefField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array writes each entry as its own dmDev sibling with no wrapper
        ''' element, so a two-item array gives two consecutive dmDev elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dmDev")> _
        Public Property dmDev() As EvtBenPrRPDmDev()
            Get
                Return Me.dmDevField
            End Get
            Set(ByVal value As EvtBenPrRPDmDev())
                Me.dmDevField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an attribute of the root element, not a child element. Its schema type ID
        ''' requires a name that does not start with a digit and that is unique within the document.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")> _
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Every Short property here is a value type with no Specified flag, so it is always written.
    ''' An unset field therefore appears as 0 rather than being left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00")> _
    Public Class T_ideEvento_folha_opp

        Private indRetifField As Short

        ''' <summary>
        ''' Stays Nothing unless assigned, and then the element is omitted.
        ''' </summary>
        Private nrReciboField As String

        Private indApuracaoField As Short

        ''' <summary>
        ''' Held as free text, and no period format is checked in this class.
        ''' </summary>
        Private perApurField As String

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

        Public Property indApuracao() As Short
            Get
                Return Me.indApuracaoField
            End Get
            Set(ByVal value As Short)
                Me.indApuracaoField = value
            End Set
        End Property

        Public Property perApur() As String
            Get
                Return Me.perApurField
            End Get
            Set(ByVal value As String)
                Me.perApurField = value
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
    ''' One pay item under an establishment. Only qtdRubr and fatorRubr can be left out of the
    ''' output, through their Specified flags. vrRubr and indApurIR are always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00")> _
    Public Class T_itensRemun_rpps

        Private codRubrField As String

        Private ideTabRubrField As String

        Private qtdRubrField As Double

        ''' <summary>
        ''' Tells the serializer whether qtdRubr is present. When False the element is skipped even
        ''' if qtdRubr holds 2.5. When reading, the serializer sets it True only if the element was
        ''' found.
        ''' </summary>
        Private qtdRubrFieldSpecified As Boolean

        Private fatorRubrField As Double

        Private fatorRubrFieldSpecified As Boolean

        ''' <summary>
        ''' Has no Specified flag, so a value of 0 is still written as an element.
        ''' </summary>
        Private vrRubrField As Double

        Private indApurIRField As Short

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
        ''' XmlIgnore keeps the flag out of the XML itself. The serializer still reads it by name to
        ''' decide whether qtdRubr is emitted.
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

        ''' <summary>
        ''' Works the same way for fatorRubr: set it True together with fatorRubr, or the factor is
        ''' dropped on output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fatorRubrSpecified() As Boolean
            Get
                Return Me.fatorRubrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.fatorRubrFieldSpecified = value
            End Set
        End Property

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
    End Class


    ''' <summary>
    ''' Shared by two places with different layouts. Under infoPerApur its elements sit inside a
    ''' wrapper, and under EvtBenPrRPDmDevIdePeriodo they repeat without one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00")> _
    Public Class T_ideEstab

        Private tpInscField As Short

        Private nrInscField As String

        ''' <summary>
        ''' Nothing means no itensRemun elements are written for this establishment.
        ''' </summary>
        Private itensRemunField() As T_itensRemun_rpps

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
        ''' Each entry becomes a repeated itensRemun sibling inside this establishment, with no
        ''' wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("itensRemun")> _
        Public Property itensRemun() As T_itensRemun_rpps()
            Get
                Return Me.itensRemunField
            End Get
            Set(ByVal value As T_itensRemun_rpps())
                Me.itensRemunField = value
            End Set
        End Property
    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00")> _
    Public Class T_ideEmpregador_cnpj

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
    ''' One entry of the root's dmDev list. Establishment data can go under infoPerApur, under
    ''' infoPerAnt grouped by perRef, or under both. Neither array is created here, so an entry
    ''' starts with both sections absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00")> _
    Public Class EvtBenPrRPDmDev

        Private ideDmDevField As String

        Private nrBeneficioField As String

        Private infoPerApurField() As T_ideEstab

        ''' <summary>
        ''' A Nothing array leaves out the whole infoPerAnt wrapper element.
        ''' </summary>
        Private infoPerAntField() As EvtBenPrRPDmDevIdePeriodo

        Public Property ideDmDev() As String
            Get
                Return Me.ideDmDevField
            End Get
            Set(ByVal value As String)
                Me.ideDmDevField = value
            End Set
        End Property

        Public Property nrBeneficio() As String
            Get
                Return Me.nrBeneficioField
            End Get
            Set(ByVal value As String)
                Me.nrBeneficioField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem wraps the array in an infoPerApur element and names each entry ideEstab, so
        ''' two entries give one infoPerApur holding two ideEstab children. IsNullable False means
        ''' Nothing entries are skipped, not written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ideEstab", IsNullable:=False)> _
        Public Property infoPerApur() As T_ideEstab()
            Get
                Return Me.infoPerApurField
            End Get
            Set(ByVal value As T_ideEstab())
                Me.infoPerApurField = value
            End Set
        End Property

        ''' <summary>
        ''' Works the same way: the entries sit inside one infoPerAnt element, each written as
        ''' idePeriodo, with Nothing entries skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("idePeriodo", IsNullable:=False)> _
        Public Property infoPerAnt() As EvtBenPrRPDmDevIdePeriodo()
            Get
                Return Me.infoPerAntField
            End Get
            Set(ByVal value As EvtBenPrRPDmDevIdePeriodo())
                Me.infoPerAntField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Groups the establishments that belong to one referenced period inside infoPerAnt. perRef
    ''' labels the group and is written before its establishments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00")> _
    Public Class EvtBenPrRPDmDevIdePeriodo

        ''' <summary>
        ''' Held as plain text with no format check in this class.
        ''' </summary>
        Private perRefField As String

        Private ideEstabField() As T_ideEstab

        Public Property perRef() As String
            Get
                Return Me.perRefField
            End Get
            Set(ByVal value As String)
                Me.perRefField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as repeated ideEstab siblings directly inside idePeriodo, unlike infoPerApur,
        ''' which adds a wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideEstab")> _
        Public Property ideEstab() As T_ideEstab()
            Get
                Return Me.ideEstabField
            End Get
            Set(ByVal value As T_ideEstab())
                Me.ideEstabField = value
            End Set
        End Property
    End Class

End Namespace
