Imports System.Xml.Serialization

Namespace ns_evtRmnRPPS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Enum TS_sim_nao

        '''<remarks/>
        S

        '''<remarks/>
        N
    End Enum
End Namespace
