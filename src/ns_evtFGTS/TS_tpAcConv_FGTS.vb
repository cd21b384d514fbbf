' Holds the E/H enum of ns_evtFGTS. It has the same members as the one in ns_evtBasesFGTS but is a
' distinct type tied to another XML namespace.
Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtFGTS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtFGTS/v_S_01_00_00")>  _
    Public Enum TS_tpAcConv_FGTS
		
		'''<remarks/>
		E
		
		'''<remarks/>
		H
	End Enum
	
End Namespace
