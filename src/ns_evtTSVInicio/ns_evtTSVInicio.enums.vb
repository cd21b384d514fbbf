Imports System.Xml.Serialization

Namespace ns_evtTSVInicio
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
    Public Enum TS_defFisica

        '''<remarks/>
        S

        '''<remarks/>
        N
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
    Public Enum TS_grauInstr

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("01")>  _
        Item01

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("02")>  _
        Item02

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("03")>  _
        Item03

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("04")>  _
        Item04

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("05")>  _
        Item05

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("06")>  _
        Item06

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("07")>  _
        Item07

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("08")>  _
        Item08

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("09")>  _
        Item09

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("10")>  _
        Item10

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11")>  _
        Item11

        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
    Public Enum TS_sexoTrab

        '''<remarks/>
        M

        '''<remarks/>
        F
    End Enum

End Namespace
