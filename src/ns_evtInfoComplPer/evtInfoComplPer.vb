' Models the evtInfoComplPer event as classes for XmlSerializer. EvtInfoComplPer is the root: it
' owns a T_ideEvento_folha, a T_ideEmpregador, an infoSubstPatr, any number of infoSubstPatrOpPort
' entries and an infoAtivConcom, and carries an Id attribute. Its constructor pre-creates every
' single-valued child element, so a caller can set nested properties right away; only the array
' must be assigned. T_ideEvento_folha and T_ideEmpregador are named schema types, unlike the
' anonymous root, and hold only scalar values.
Imports System.Xml.Serialization

Namespace ns_evtInfoComplPer

    ''' <summary>
    ''' Serializing a new instance writes ideEvento, ideEmpregador, infoSubstPatr and infoAtivConcom
    ''' at once, because all four exist from construction; setting one to Nothing omits its element.
    ''' </summary>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v_S_01_00_00")> _
    Public Class EvtInfoComplPer

        Private ideEventoField As T_ideEvento_folha

        Private ideEmpregadorField As T_ideEmpregador

        Private infoSubstPatrField As EvtInfoComplPerInfoSubstPatr

        ''' <summary>
        ''' Stays Nothing until assigned; since the constructor skips it, no infoSubstPatrOpPort
        ''' elements appear by default.
        ''' </summary>
        Private infoSubstPatrOpPortField() As EvtInfoComplPerInfoSubstPatrOpPort

        Private infoAtivConcomField As EvtInfoComplPerInfoAtivConcom

        Private idField As String

        ''' <summary>
        ''' XmlSerializer calls this before applying the XML, so a child element missing from the
        ''' input leaves the default instance in place rather than Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.ideEventoField = New T_ideEvento_folha()
            Me.ideEmpregadorField = New T_ideEmpregador()
            Me.infoSubstPatrField = New EvtInfoComplPerInfoSubstPatr()
            Me.infoAtivConcomField = New EvtInfoComplPerInfoAtivConcom()
        End Sub

        Public Property ideEvento() As T_ideEvento_folha
            Get
                Return Me.ideEventoField
            End Get
            Set(ByVal value As T_ideEvento_folha)
                Me.ideEventoField = value
            End Set
        End Property

        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set(ByVal value As T_ideEmpregador)
                Me.ideEmpregadorField = value
            End Set
        End Property

        Public Property infoSubstPatr() As EvtInfoComplPerInfoSubstPatr
            Get
                Return Me.infoSubstPatrField
            End Get
            Set(ByVal value As EvtInfoComplPerInfoSubstPatr)
                Me.infoSubstPatrField = value
            End Set
        End Property

        ''' <summary>
        ''' Each array item is written as its own infoSubstPatrOpPort element beside the other
        ''' children, with no wrapper; reading collects them all into a new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoSubstPatrOpPort")> _
        Public Property infoSubstPatrOpPort() As EvtInfoComplPerInfoSubstPatrOpPort()
            Get
                Return Me.infoSubstPatrOpPortField
            End Get
            Set(ByVal value() As EvtInfoComplPerInfoSubstPatrOpPort)
                Me.infoSubstPatrOpPortField = value
            End Set
        End Property

        Public Property infoAtivConcom() As EvtInfoComplPerInfoAtivConcom
            Get
                Return Me.infoAtivConcomField
            End Get
            Set(ByVal value As EvtInfoComplPerInfoAtivConcom)
                Me.infoAtivConcomField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an Id attribute on the event element, not a child element. DataType ID maps
        ''' it to xsd:ID, whose values must be unique within one XML document; a Nothing value omits
        ''' the attribute.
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
    ''' Of its Short members only indGuia is optional; indRetif, indApuracao, tpAmb and procEmi have
    ''' no Specified flags and are always written, as 0 when unset.
    ''' </summary>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v_S_01_00_00")> _
    Public Class T_ideEvento_folha

        Private indRetifField As Short

        ''' <summary>
        ''' Strings here are written as given and omitted when Nothing, so nrRecibo and verProc can
        ''' be left out simply by not setting them.
        ''' </summary>
        Private nrReciboField As String

        Private indApuracaoField As Short

        ''' <summary>
        ''' perApur is held as text, not a Date, so whatever string the caller sets is written
        ''' without any date formatting.
        ''' </summary>
        Private perApurField As String

        Private indGuiaField As Short

        ''' <summary>
        ''' indGuia is written only while this is True. It starts False, and reading an indGuia
        ''' element sets it True.
        ''' </summary>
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

        Public Property indGuia() As Short
            Get
                Return Me.indGuiaField
            End Get
            Set(ByVal value As Short)
                Me.indGuiaField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore hides the flag from the XML; the serializer links it to indGuia by the
        ''' Specified suffix.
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
    ''' tpInsc is always written, as 0 when unset, while nrInsc disappears from the output if
    ''' Nothing.
    ''' </summary>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v_S_01_00_00")> _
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

End Namespace
