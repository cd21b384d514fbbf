' Declares two serializer value lists for the evtBasesTrab schema. One is a plain S/N pair written
' by member name, and the other is a ten-entry list of six-digit codes written through XmlEnum
' strings.
Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtBasesTrab
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Public Enum TS_sim_nao
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
	
    ''' <summary>
    ''' Marked as an anonymous type, so it stands for an unnamed schema type inside an element. The
    ''' integers run 0 to 9 in order, so Item108221 is 4 while its XML text is "108221". Text not in
    ''' the list, such as "108205", fails to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Public Enum EvtBasesTrabInfoCpCalcTpCR
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("108201")>  Item108201
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("108202")>  Item108202
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("108203")>  Item108203
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("108204")>  Item108204
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("108221")>  Item108221
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("108222")>  Item108222
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("108223")>  Item108223
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("108224")>  Item108224
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("109901")>  Item109901
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("109902")>  Item109902
	End Enum
End Namespace
