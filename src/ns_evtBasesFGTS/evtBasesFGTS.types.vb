Imports System.Xml.Serialization

Namespace ns_evtBasesFGTS
    
    ''' <summary>
    ''' Declares no members, so an instance carries no data and is written as an empty element. Any
    ''' content read into it is discarded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Public Class EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSProcCS
    End Class
    
    ''' <summary>
    ''' Also memberless, so reading an element into it keeps nothing beyond the object itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Public Class T_detRubrSuspIdeProcessoFGTS
    End Class
End Namespace
