' Supplies XmlSerializer with the two value lists of the evtCdBenefIn schema. They mirror those in
' ns_evtCdBenefAlt but are bound to a different XML namespace.
Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtCdBenefIn
    ''' <summary>
    ''' Reading any text other than M or F fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00")>  _
    Public Enum TS_sexo
		
		'''<remarks/>
		M
		
		'''<remarks/>
		F
	End Enum
	
    ''' <summary>
    ''' S is 0 and N is 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00")>  _
    Public Enum TS_incFisMen
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
End Namespace
