' Defines three enums that XmlSerializer maps to fixed texts in the evtAdmissao schema namespace.
' Each member is written as its XmlEnum string where one is given, and as its member name
' otherwise. With Option Strict Off an Integer can be assigned to these enums without a cast, so a
' bad value shows up only when the serializer runs.
Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtAdmissao
    ''' <summary>
    ''' Item01 through Item12 hold the integers 0 through 11, while the XML holds "01" through "12".
    ''' So Item05 is 4 in code but "05" in the document. A field that is never assigned is 0 and is
    ''' written as "01", and reading "13" fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v_S_01_00_00")>  _
    Public Enum TS_grauInstr
	
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("01")>  Item01
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("02")>  Item02
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("03")>  Item03
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("04")>  Item04
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("05")>  Item05
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("06")>  Item06
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("07")>  Item07
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("08")>  Item08
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("09")>  Item09
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("10")>  Item10
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("11")>  Item11
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("12")>  Item12
		
	End Enum
	
    ''' <summary>
    ''' S and N have no XmlEnum attribute, so their names are the XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v_S_01_00_00")>  _
    Public Enum TS_defFisica
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v_S_01_00_00")>  _
    Public Enum TS_sexoTrab
		
		'''<remarks/>
		M
		
		'''<remarks/>
		F
	End Enum
	
End Namespace
