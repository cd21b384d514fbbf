' Describes one exame entry of the aso list in evtMonit: its date, a procedure code, a free-text
' note, an ordering value and an optional result indicator. indResult and indResultSpecified work
' as a pair, and the serializer emits indResult only when the flag is True. The other members are
' plain stored values.
Imports System.Xml.Serialization

Namespace ns_evtMonit

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00")>  _
Partial Public Class EvtMonitExMedOcupAsoExame
    
    Private dtExmField As Date
    
    Private procRealizadoField As String
    
    ''' <summary>
    ''' A Nothing note omits the obsProc element, because XmlSerializer skips null strings on
    ''' elements that are not nullable.
    ''' </summary>
    Private obsProcField As String
    
    ''' <summary>
    ''' There is no Specified flag, so ordExame is always written, as 0 when unset.
    ''' </summary>
    Private ordExameField As Short
    
    Private indResultField As Short
    
    Private indResultFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtExm() As Date
        Get
            Return Me.dtExmField
        End Get
        Set
            Me.dtExmField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is text with an integer schema type. The value is not converted to a number here, so
    ''' any leading zeros in it are kept exactly as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property procRealizado() As String
        Get
            Return Me.procRealizadoField
        End Get
        Set
            Me.procRealizadoField = value
        End Set
    End Property
    
    Public Property obsProc() As String
        Get
            Return Me.obsProcField
        End Get
        Set
            Me.obsProcField = value
        End Set
    End Property
    
    Public Property ordExame() As Short
        Get
            Return Me.ordExameField
        End Get
        Set
            Me.ordExameField = value
        End Set
    End Property
    
    Public Property indResult() As Short
        Get
            Return Me.indResultField
        End Get
        Set
            Me.indResultField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True along with indResult, or the result is silently dropped. After
    ''' deserialization it is True only when indResult was present in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indResultSpecified() As Boolean
        Get
            Return Me.indResultFieldSpecified
        End Get
        Set
            Me.indResultFieldSpecified = value
        End Set
    End Property
End Class

End Namespace
