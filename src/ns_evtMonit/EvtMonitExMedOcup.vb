' Groups the exMedOcup block of evtMonit: a numeric exam type plus the aso and respMonit child
' objects. Both children are created with the instance. A new object therefore serializes both
' child elements even when none of their values have been set. Assigning Nothing to either one
' removes that element from the output.
Imports System.Xml.Serialization

Namespace ns_evtMonit

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00")>  _
Partial Public Class EvtMonitExMedOcup
    
    Private tpExameOcupField As Short
    
    ''' <summary>
    ''' Created eagerly so callers can assign members such as aso.dtAso without first checking for
    ''' Nothing.
    ''' </summary>
    Private asoField As EvtMonitExMedOcupAso = New EvtMonitExMedOcupAso()
    
    Private respMonitField As EvtMonitExMedOcupRespMonit = New EvtMonitExMedOcupRespMonit()
    
    Public Property tpExameOcup() As Short
        Get
            Return Me.tpExameOcupField
        End Get
        Set
            Me.tpExameOcupField = value
        End Set
    End Property
    
    Public Property aso() As EvtMonitExMedOcupAso
        Get
            Return Me.asoField
        End Get
        Set
            Me.asoField = value
        End Set
    End Property
    
    Public Property respMonit() As EvtMonitExMedOcupRespMonit
        Get
            Return Me.respMonitField
        End Get
        Set
            Me.respMonitField = value
        End Set
    End Property
End Class

End Namespace
