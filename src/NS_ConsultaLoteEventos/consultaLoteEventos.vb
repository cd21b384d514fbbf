Imports System.Xml.Serialization

Namespace NS_ConsultaLoteEventos
    
    ''' <summary>
    ''' The query for a batch's processing result, by the protocol id that its sending got.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/consulta/retornoProcessamento/v1_0_0")>  _
    Public Class eSocialConsultaLoteEventos
        
        ''' <summary>
        ''' Backing field for the protocol id. It stays Nothing until set, and XmlSerializer then
        ''' writes no protocoloEnvio element, because the string is not nillable.
        ''' </summary>
        Private protocoloEnvioField As String
        
        ''' <summary>
        ''' Written as a protocoloEnvio child element in the query namespace given on the class. The
        ''' value passes through as given, with no format check.
        ''' </summary>
        Public Property protocoloEnvio() As String
            Get
                Return Me.protocoloEnvioField
            End Get
            Set
                Me.protocoloEnvioField = value
            End Set
        End Property
    End Class
End Namespace
