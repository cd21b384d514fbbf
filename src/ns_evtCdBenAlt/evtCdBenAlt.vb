Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtCdBenAlt
    ''' <summary>
    ''' This local declaration shadows the imported ns_evtRemun TS_sim_nao, and its values serialize
    ''' by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Public Enum TS_sim_nao
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
	
    ''' <summary>
    ''' Only codes 01 and 99 are accepted. Item99 has integer value 1, so convert by the XML text,
    ''' never by the number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Public Enum EvtCdBenAltInfoBenAlteracaoDadosBeneficioSuspensaoMtvSuspensao
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("01")>  Item01
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("99")>  Item99
	End Enum
End Namespace
