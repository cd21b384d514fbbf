Imports System.Xml.Serialization

Namespace ns_evtBenPrRP
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtBenPrRP.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created with the root, and EvtBenPrRP's own constructor in turn creates ideEvento,
        ''' ideEmpregador and ideBenef. One New eSocial therefore yields the whole fixed header
        ''' chain ready to fill.
        ''' </summary>
        Private evtBenPrRPField As New EvtBenPrRP()
        
        Public Property evtBenPrRP() As EvtBenPrRP
            Get
                Return Me.evtBenPrRPField
            End Get
            Set
                ' Assigning Nothing omits evtBenPrRP from the written root element.
                Me.evtBenPrRPField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has no members, so an ideBenef element read into it loses its content. EvtBenPrRP creates
    ''' one in its constructor, so ideBenef is written as an empty element unless it is replaced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtBenPrRP/v_S_01_00_00")>  _
    Public Class EvtBenPrRPIdeBenef
    End Class
End Namespace
