Imports System.Xml.Serialization

Namespace ns_evtTSVTermino

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")> _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")>  _
    Public Enum EvtTSVTerminoInfoTSVTerminoMtvDesligTSV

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
        <System.Xml.Serialization.XmlEnumAttribute("99")>  _
        Item99
    End Enum
End Namespace
