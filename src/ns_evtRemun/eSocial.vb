Imports System.Xml.Serialization

Namespace ns_evtRemun
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtRemun.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Eagerly created event object; the evtRemun element is present in output unless the
        ''' property is set to Nothing.
        ''' </summary>
        Private evtRemunField As New EvtRemun()
        
        ''' <summary>
        ''' Stores the reference given, with no copy.
        ''' </summary>
        Public Property evtRemun() As EvtRemun
            Get
                Return Me.evtRemunField
            End Get
            Set
                Me.evtRemunField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike most classes in this document, XmlType here omits AnonymousType, so this is a named
    ''' schema type whose name defaults to the class name T_infoAgNocivo; it has no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class T_infoAgNocivo
    End Class
    
    ''' <summary>
    ''' Also a named type, T_infoInterm, with no members, so it serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class T_infoInterm
    End Class
End Namespace
