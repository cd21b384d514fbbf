' Declares the S/N enum of the evtRemun schema namespace. The other event namespaces shown import
' this namespace while still declaring their own TS_sim_nao.
Option Strict Off
Option Explicit On

Namespace ns_evtRemun
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Enum TS_sim_nao
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
End Namespace
