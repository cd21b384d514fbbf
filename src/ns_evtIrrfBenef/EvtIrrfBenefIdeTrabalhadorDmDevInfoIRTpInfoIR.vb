' Declares a single anonymous-type enum that XmlSerializer uses to map a field of the evtIrrfBenef
' schema to one of a fixed set of numeric code strings. Each member's XmlEnum string is what
' appears in the XML, while the member's integer is only its position in the declaration. Code
' that reads or writes this field must go through the enum member and not treat the code text as a
' number, since the two do not agree. Option Strict Off still lets plain Integers be assigned to
' it without a cast, so a mismatch compiles silently.
Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtIrrfBenef
    ''' <summary>
    ''' There are 68 members, numbered 0 to 67 in declaration order, which is not numeric order:
    ''' "700" and "701" come before "79", and "9831" to "9834" sit before "9041". Tracing it, Item11
    ''' is 0, Item79 is 28, Item7950 is 30 and Item9083 is 67, so CInt(Item79) gives 28, not 79.
    ''' Sorting by the enum therefore follows declaration position. Codes between listed ones, such
    ''' as "13" or "7965", are rejected when reading. Assigning the Integer 79 compiles but yields
    ''' an undefined value above 67, and XmlSerializer throws when writing it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtIrrfBenef/v_S_01_00_00")>  _
    Public Enum EvtIrrfBenefIdeTrabalhadorDmDevInfoIRTpInfoIR
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("11")>  Item11
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("12")>  Item12
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("14")>  Item14
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("31")>  Item31
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("32")>  Item32
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("34")>  Item34
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("41")>  Item41
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("42")>  Item42
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("46")>  Item46
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("47")>  Item47
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("51")>  Item51
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("52")>  Item52
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("54")>  Item54
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("61")>  Item61
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("62")>  Item62
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("63")>  Item63
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("64")>  Item64
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("67")>  Item67
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("70")>  Item70
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("71")>  Item71
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("72")>  Item72
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("73")>  Item73
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("74")>  Item74
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("75")>  Item75
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("76")>  Item76
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("77")>  Item77
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("700")>  Item700
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("701")>  Item701
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("79")>  Item79
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7900")>  Item7900
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7950")>  Item7950
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7951")>  Item7951
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7952")>  Item7952
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7953")>  Item7953
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7954")>  Item7954
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7955")>  Item7955
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7956")>  Item7956
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7957")>  Item7957
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7958")>  Item7958
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7959")>  Item7959
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7960")>  Item7960
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7961")>  Item7961
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7962")>  Item7962
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7963")>  Item7963
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("7964")>  Item7964
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9011")>  Item9011
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9012")>  Item9012
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9014")>  Item9014
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9031")>  Item9031
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9032")>  Item9032
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9034")>  Item9034
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9831")>  Item9831
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9832")>  Item9832
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9834")>  Item9834
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9041")>  Item9041
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9042")>  Item9042
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9046")>  Item9046
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9047")>  Item9047
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9051")>  Item9051
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9052")>  Item9052
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9054")>  Item9054
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9061")>  Item9061
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9062")>  Item9062
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9063")>  Item9063
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9064")>  Item9064
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9067")>  Item9067
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9082")>  Item9082
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("9083")>  Item9083
		
	End Enum
	
End Namespace
