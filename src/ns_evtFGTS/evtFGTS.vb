' Represents part of the evtFGTS event as plain property classes that XmlSerializer writes to and
' reads from XML in the evtFGTS schema namespace. An EvtFGTSInfoFGTSIdeEstab holds any number of
' ideLotacao entries. Each entry owns one infoBaseFGTS, which lists basePerApur rows and
' infoBasePerAntE groups, and each group lists its own basePerAntE rows. The classes hold no logic
' and share no state: a caller fills the graph top-down, and the serializer walks each public
' property. The Specified flags decide whether optional numbers are emitted.
Imports System.Xml.Serialization

Namespace ns_evtFGTS

    ''' <summary>
    ''' Top of this tree. tpInsc is a Short with no Specified partner, so it is always written, as 0
    ''' when never set, while a Nothing nrInsc is left out of the XML.
    ''' </summary>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtFGTS/v_S_01_00_00")> _
    Public Class EvtFGTSInfoFGTSIdeEstab

        Private tpInscField As Short

        Private nrInscField As String

        ''' <summary>
        ''' Nothing until a caller assigns an array; no constructor creates it.
        ''' </summary>
        Private ideLotacaoField() As EvtFGTSInfoFGTSIdeEstabIdeLotacao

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
        ''' Naming the element here makes each array item its own ideLotacao element directly inside
        ''' this one, with no wrapping list element. A Nothing or empty array writes none, and
        ''' reading gathers every ideLotacao element into a new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideLotacao")> _
        Public Property ideLotacao() As EvtFGTSInfoFGTSIdeEstabIdeLotacao()
            Get
                Return Me.ideLotacaoField
            End Get
            Set(ByVal value() As EvtFGTSInfoFGTSIdeEstabIdeLotacao)
                Me.ideLotacaoField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtFGTS/v_S_01_00_00")> _
    Public Class EvtFGTSInfoFGTSIdeEstabIdeLotacao

        ''' <summary>
        ''' codLotacao and tpLotacao are kept as text and written unchanged; either is omitted when
        ''' Nothing.
        ''' </summary>
        Private codLotacaoField As String

        Private tpLotacaoField As String

        Private tpInscField As Short

        ''' <summary>
        ''' Backs tpInscSpecified. XmlSerializer writes tpInsc only while this is True and sets it
        ''' True when it reads the element. It starts False, so assigning tpInsc = 1 alone still
        ''' writes nothing.
        ''' </summary>
        Private tpInscFieldSpecified As Boolean

        Private nrInscField As String

        Private infoBaseFGTSField As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTS

        ''' <summary>
        ''' Runs before deserialization fills the object, so the pre-created infoBaseFGTS survives
        ''' when the XML has no such element.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' A new entry therefore always serializes an infoBaseFGTS element, even while both of
            ' its arrays are Nothing; assign Nothing to this property to leave the element out.
            Me.infoBaseFGTSField = New EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTS()
        End Sub

        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set(ByVal value As String)
                Me.codLotacaoField = value
            End Set
        End Property

        Public Property tpLotacao() As String
            Get
                Return Me.tpLotacaoField
            End Get
            Set(ByVal value As String)
                Me.tpLotacaoField = value
            End Set
        End Property

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer pairs it with tpInsc
        ''' purely by the name suffix Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpInscSpecified() As Boolean
            Get
                Return Me.tpInscFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpInscFieldSpecified = value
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

        Public Property infoBaseFGTS() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTS
            Get
                Return Me.infoBaseFGTSField
            End Get
            Set(ByVal value As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTS)
                Me.infoBaseFGTSField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtFGTS/v_S_01_00_00")> _
    Public Class EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTS

        ''' <summary>
        ''' Both arrays are independently optional and start as Nothing, since this class has no
        ''' constructor, so a default infoBaseFGTS serializes as an empty element.
        ''' </summary>
        Private basePerApurField() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSBasePerApur

        Private infoBasePerAntEField() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSInfoBasePerAntE

        ''' <summary>
        ''' Each array item becomes a sibling basePerApur element with no wrapper; the same applies
        ''' to infoBasePerAntE below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("basePerApur")> _
        Public Property basePerApur() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSBasePerApur()
            Get
                Return Me.basePerApurField
            End Get
            Set(ByVal value() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSBasePerApur)
                Me.basePerApurField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("infoBasePerAntE")> _
        Public Property infoBasePerAntE() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSInfoBasePerAntE()
            Get
                Return Me.infoBasePerAntEField
            End Get
            Set(ByVal value() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSInfoBasePerAntE)
                Me.infoBasePerAntEField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One row of amounts. tpValor, indIncid and baseFGTS have no Specified flags and are always
    ''' written, as 0 when unset; only vrFGTS can be left out.
    ''' </summary>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtFGTS/v_S_01_00_00")> _
    Public Class EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSBasePerApur

        Private tpValorField As Short

        Private indIncidField As Short

        ''' <summary>
        ''' Amounts are Double, so values such as 0.1 are binary approximations; XmlSerializer
        ''' writes them with round-trip formatting so reading returns the same Double.
        ''' </summary>
        Private baseFGTSField As Double

        Private vrFGTSField As Double

        ''' <summary>
        ''' Must be set True alongside vrFGTS for the amount to appear. With it False, a vrFGTS of,
        ''' say, 150.75 is silently dropped, and after reading it tells whether the element was
        ''' present.
        ''' </summary>
        Private vrFGTSFieldSpecified As Boolean

        Public Property tpValor() As Short
            Get
                Return Me.tpValorField
            End Get
            Set(ByVal value As Short)
                Me.tpValorField = value
            End Set
        End Property

        Public Property indIncid() As Short
            Get
                Return Me.indIncidField
            End Get
            Set(ByVal value As Short)
                Me.indIncidField = value
            End Set
        End Property

        Public Property baseFGTS() As Double
            Get
                Return Me.baseFGTSField
            End Get
            Set(ByVal value As Double)
                Me.baseFGTSField = value
            End Set
        End Property

        Public Property vrFGTS() As Double
            Get
                Return Me.vrFGTSField
            End Get
            Set(ByVal value As Double)
                Me.vrFGTSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vrFGTSSpecified() As Boolean
            Get
                Return Me.vrFGTSFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vrFGTSFieldSpecified = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtFGTS/v_S_01_00_00")> _
    Public Class EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSInfoBasePerAntE

        ''' <summary>
        ''' perRef and tpAcConv are plain text passed through unchanged; a Nothing value omits its
        ''' element.
        ''' </summary>
        Private perRefField As String

        Private tpAcConvField As String

        ''' <summary>
        ''' Starts Nothing; the group writes no basePerAntE rows until a caller assigns an array.
        ''' </summary>
        Private basePerAntEField() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSInfoBasePerAntEBasePerAntE

        Public Property perRef() As String
            Get
                Return Me.perRefField
            End Get
            Set(ByVal value As String)
                Me.perRefField = value
            End Set
        End Property

        Public Property tpAcConv() As String
            Get
                Return Me.tpAcConvField
            End Get
            Set(ByVal value As String)
                Me.tpAcConvField = value
            End Set
        End Property

        ''' <summary>
        ''' Each item becomes a sibling basePerAntE element inside this infoBasePerAntE, with no
        ''' wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("basePerAntE")> _
        Public Property basePerAntE() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSInfoBasePerAntEBasePerAntE()
            Get
                Return Me.basePerAntEField
            End Get
            Set(ByVal value() As EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSInfoBasePerAntEBasePerAntE)
                Me.basePerAntEField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same layout as a basePerApur row under E-suffixed names: tpValorE, indIncidE and baseFGTSE
    ''' are always written, and vrFGTSE only while vrFGTSESpecified is True.
    ''' </summary>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtFGTS/v_S_01_00_00")> _
    Public Class EvtFGTSInfoFGTSIdeEstabIdeLotacaoInfoBaseFGTSInfoBasePerAntEBasePerAntE

        Private tpValorEField As Short

        Private indIncidEField As Short

        Private baseFGTSEField As Double

        Private vrFGTSEField As Double

        ''' <summary>
        ''' Starts False. Reading a basePerAntE element that contains vrFGTSE sets it True, which
        ''' keeps a read-then-write round trip from dropping the amount.
        ''' </summary>
        Private vrFGTSEFieldSpecified As Boolean

        Public Property tpValorE() As Short
            Get
                Return Me.tpValorEField
            End Get
            Set(ByVal value As Short)
                Me.tpValorEField = value
            End Set
        End Property

        Public Property indIncidE() As Short
            Get
                Return Me.indIncidEField
            End Get
            Set(ByVal value As Short)
                Me.indIncidEField = value
            End Set
        End Property

        Public Property baseFGTSE() As Double
            Get
                Return Me.baseFGTSEField
            End Get
            Set(ByVal value As Double)
                Me.baseFGTSEField = value
            End Set
        End Property

        Public Property vrFGTSE() As Double
            Get
                Return Me.vrFGTSEField
            End Get
            Set(ByVal value As Double)
                Me.vrFGTSEField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property vrFGTSESpecified() As Boolean
            Get
                Return Me.vrFGTSEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vrFGTSEFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
