Imports System.Xml.Serialization

Namespace ns_evtTabRubrica
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v_S_01_00_00")>  _
    Public Enum TS_sim_nao
        
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v_S_01_00_00")>  _
    Public Enum T_dadosRubricaCodIncCP
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("00")>  _
        Item00
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("01")>  _
        Item01
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11")>  _
        Item11
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("13")>  _
        Item13
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("14")>  _
        Item14
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("15")>  _
        Item15
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("16")>  _
        Item16
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("21")>  _
        Item21
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("22")>  _
        Item22
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("25")>  _
        Item25
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("26")>  _
        Item26
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("31")>  _
        Item31
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("32")>  _
        Item32
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("34")>  _
        Item34
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("35")>  _
        Item35
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("51")>  _
        Item51
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("91")>  _
        Item91
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("92")>  _
        Item92
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("93")>  _
        Item93
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("94")>  _
        Item94
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("95")>  _
        Item95
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("96")>  _
        Item96
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("97")>  _
        Item97
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("98")>  _
        Item98
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v_S_01_00_00")>  _
    Public Enum T_dadosRubricaCodIncCPRP
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("00")>  _
        Item00
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11")>  _
        Item11
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("31")>  _
        Item31
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("32")>  _
        Item32
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("91")>  _
        Item91
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v_S_01_00_00")>  _
    Public Enum T_dadosRubricaCodIncFGTS
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("00")>  _
        Item00
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11")>  _
        Item11
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("21")>  _
        Item21
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("91")>  _
        Item91
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("92")>  _
        Item92
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("93")>  _
        Item93
    End Enum
End Namespace
