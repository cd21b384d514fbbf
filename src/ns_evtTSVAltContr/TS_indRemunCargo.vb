Imports System.Xml.Serialization

Namespace ns_evtTSVAltContr
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVAltContr/v_S_01_00_00")>  _
    Public Enum TS_indRemunCargo

        '''<remarks/>
        S

        '''<remarks/>
        N
    End Enum
End Namespace
