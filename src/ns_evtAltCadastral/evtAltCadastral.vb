' Supplies the serializer's value lists for three evtAltCadastral fields. XmlType ties them to
' that schema namespace, so they are types apart from the same-named enums in ns_evtAdmissao even
' though the members match. A value moves between the two families only by conversion, which
' Option Strict Off performs implicitly by integer value.
Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtAltCadastral
    ''' <summary>
    ''' Declaration order fixes the integers: Item12 is 11 and is written as "12". Moving a member
    ''' changes its integer but not its XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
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
    ''' S is written as "S" and N as "N", with the integers 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
    Public Enum TS_defFisica
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
    ''' <summary>
    ''' Only M and F are accepted when reading; any other text makes deserialization fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
    Public Enum TS_sexoTrab
		
		'''<remarks/>
		M
		
		'''<remarks/>
		F
	End Enum
	
End Namespace
