Imports System.Xml.Serialization

Namespace ns_evtIrrfBenef
    
    ''' <summary>
    ''' Declares no members, so XmlSerializer writes it as an empty element in the evtIrrfBenef
    ''' event namespace and keeps nothing from its content when reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtIrrfBenef/v_S_01_00_00")>  _
    Public Class EvtIrrfBenefIdeTrabalhadorDmDevInfoIR
    End Class
End Namespace
