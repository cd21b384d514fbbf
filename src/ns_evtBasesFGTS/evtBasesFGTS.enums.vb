' Two short enums for the evtBasesFGTS schema, both written by XmlSerializer under their member
' names.
Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtBasesFGTS
    ''' <summary>
    ''' E is 0 and H is 1; only these two letters deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Public Enum TS_tpAcConv_FGTS
		
		'''<remarks/>
		E
		
		'''<remarks/>
		H
	End Enum
	
    ''' <summary>
    ''' Same S/N shape as ns_evtRemun.TS_sim_nao, but a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Public Enum TS_sim_nao
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
End Namespace
