' Holds the respMonit element of exMedOcup: cpfResp, nmResp, nrCRM and ufCRM, all stored as text
' without validation. It shares nrCRM and ufCRM with the medico class, but the two are separate
' types. Values must therefore be copied member by member between them. Strings left as Nothing
' are omitted when serialized.
Imports System.Xml.Serialization

Namespace ns_evtMonit

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00")>  _
Partial Public Class EvtMonitExMedOcupRespMonit
    
    ''' <summary>
    ''' Kept as a String, so any leading zeros in the text are preserved exactly as assigned.
    ''' </summary>
    Private cpfRespField As String
    
    Private nmRespField As String
    
    Private nrCRMField As String
    
    Private ufCRMField As String
    
    Public Property cpfResp() As String
        Get
            Return Me.cpfRespField
        End Get
        Set
            Me.cpfRespField = value
        End Set
    End Property
    
    Public Property nmResp() As String
        Get
            Return Me.nmRespField
        End Get
        Set
            Me.nmRespField = value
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
