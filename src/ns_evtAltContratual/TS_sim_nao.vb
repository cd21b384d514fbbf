' Declares the S/N enum of evtAltContratual. Inside this namespace the bare name TS_sim_nao
' resolves to this enum, not to the imported ns_evtRemun enum of that name.
Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtAltContratual
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v_S_01_00_00")>  _
    Public Enum TS_sim_nao
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
End Namespace
