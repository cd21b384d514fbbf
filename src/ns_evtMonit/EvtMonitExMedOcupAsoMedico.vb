' Holds the medico element nested in aso: nmMed, nrCRM and ufCRM, each a plain stored string with
' no checks. Any of them left as Nothing is omitted from the XML rather than written empty,
' because XmlSerializer skips null strings on elements that are not nullable.
Imports System.Xml.Serialization

Namespace ns_evtMonit

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00")>  _
Partial Public Class EvtMonitExMedOcupAsoMedico
    
    Private nmMedField As String
    
    Private nrCRMField As String
    
    Private ufCRMField As String
    
    Public Property nmMed() As String
        Get
            Return Me.nmMedField
        End Get
        Set
            Me.nmMedField = value
        End Set
    End Property
    
    Public Property nrCRM() As String
        Get
            Return Me.nrCRMField
        End Get
        Set
            Me.nrCRMField = value
        End Set
    End Property
    
    Public Property ufCRM() As String
        Get
            Return Me.ufCRMField
        End Get
        Set
            Me.ufCRMField = value
        End Set
    End Property
End Class

End Namespace
