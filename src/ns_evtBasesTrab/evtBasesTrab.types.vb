Imports System.Xml.Serialization

Namespace ns_evtBasesTrab
    
    ''' <summary>
    ''' Declares no members, so nothing from a parsed element survives in it. Written out, an
    ''' instance is an empty element in the evtBasesTrab namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Public Class EvtBasesTrabIdeEstabLotInfoCategIncidCalcTerc
    End Class
    
    ''' <summary>
    ''' Likewise memberless. XmlSerializer still uses the implicit public parameterless constructor
    ''' to create the instance when it reads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Public Class EvtBasesTrabIdeEstabLotInfoCategIncidInfoBaseCS
    End Class
    
    ''' <summary>
    ''' As an anonymous type it has no schema type name of its own, so it is matched only by the
    ''' element name its referencing member gives it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Public Class EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRefDetInfoPerRef
    End Class
    
    ''' <summary>
    ''' Empty, so child elements and attributes found under it on read are ignored without an
    ''' exception, and no data reaches the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Public Class EvtBasesTrabIdeTrabalhadorInfoComplInfoInterm
    End Class
    
    ''' <summary>
    ''' Serializable concerns runtime serialization and plays no part in the XML mapping. Only the
    ''' XmlType attribute shapes this type's output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Public Class EvtBasesTrabIdeTrabalhadorProcJudTrab
    End Class
    
    ''' <summary>
    ''' With no members, this class maps to an empty element in both directions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Public Class EvtBasesTrabInfoCpCalc
    End Class
End Namespace
