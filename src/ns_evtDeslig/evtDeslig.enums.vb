' Two enums for the evtDeslig schema, both written by member name.
Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtDeslig
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Enum TS_sim_nao
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
	
    ''' <summary>
    ''' An anonymous-type list of letters with no F, so reading "F" fails. A is 0 through H as 6, so
    ''' converting by integer to ns_evtFGTS.TS_tpAcConv_FGTS turns E (4) into no defined member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Enum EvtDesligInfoDesligVerbasRescDmDevIdeADCTpAcConv
		
		'''<remarks/>
		A
		
		'''<remarks/>
		B
		
		'''<remarks/>
		C
		
		'''<remarks/>
		D
		
		'''<remarks/>
		E
		
		'''<remarks/>
		G
		
		'''<remarks/>
		H
	End Enum
	
End Namespace
