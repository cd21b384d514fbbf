' Represents the aso element of evtMonit: its date, an optional result, a repeated exame list and
' a medico child created with the object. XmlSerializer includes the optional result only through
' the resAsoSpecified flag. The exame array maps to repeated sibling elements.
Imports System.Xml.Serialization

Namespace ns_evtMonit

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00")>  _
Partial Public Class EvtMonitExMedOcupAso
    
    Private dtAsoField As Date
    
    Private resAsoField As Short
    
    ''' <summary>
    ''' The serializer checks this flag. When it is False, resAso is left out whatever it holds. On
    ''' reading, the flag is set True only if the element was present.
    ''' </summary>
    Private resAsoFieldSpecified As Boolean
    
    Private exameField() As EvtMonitExMedOcupAsoExame
    
    Private medicoField As EvtMonitExMedOcupAsoMedico = New EvtMonitExMedOcupAsoMedico()
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtAso() As Date
        Get
            Return Me.dtAsoField
        End Get
        Set
            Me.dtAsoField = value
        End Set
    End Property
    
    Public Property resAso() As Short
        Get
            Return Me.resAsoField
        End Get
        Set
            Me.resAsoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. Setting resAso alone is not enough, because
    ''' resAsoSpecified must also be True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property resAsoSpecified() As Boolean
        Get
            Return Me.resAsoFieldSpecified
        End Get
        Set
            Me.resAsoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as unwrapped, repeated exame elements. Nothing or an empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("exame")>  _
    Public Property exame() As EvtMonitExMedOcupAsoExame()
        Get
            Return Me.exameField
        End Get
        Set
            Me.exameField = value
        End Set
    End Property
    
    Public Property medico() As EvtMonitExMedOcupAsoMedico
        Get
            Return Me.medicoField
        End Get
        Set
            Me.medicoField = value
        End Set
    End Property
End Class

End Namespace
