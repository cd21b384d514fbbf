Imports System.Xml.Serialization

Namespace ns_evtCS
    
    ''' <summary>
    ''' Has no members, so an instance serializes as an empty element. When such an element is read,
    ''' any child content is dropped, because XmlSerializer skips nodes it has no member for.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCSIdeEstabIdeLotacaoInfoSubstPatrOpPort
    End Class
    
    ''' <summary>
    ''' Also memberless, so the only thing it can express is whether its element is present, that
    ''' is, whether an instance is supplied at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCSIdeEstabIdeLotacaoInfoTercSusp
    End Class
    
    ''' <summary>
    ''' A memberless type, so serializing it writes an empty element in the evtCS namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCSIdeEstabInfoEstabInfoComplObra
    End Class
    
    ''' <summary>
    ''' Memberless. AnonymousType means the serializer emits no named schema type for it, only the
    ''' element that holds it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCSInfoCPSeg
    End Class
    
    ''' <summary>
    ''' Memberless like the four classes above, so any child elements read into it are discarded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCSInfoContribInfoPJInfoAtConc
    End Class
End Namespace
