Imports System.Xml.Serialization

Namespace ns_evtInfoComplPer
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtInfoComplPer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The initializer creates the event object up front, so the getter returns a usable
        ''' instance on a fresh root, and after deserialization it still holds that instance when no
        ''' evtInfoComplPer element was read.
        ''' </summary>
        Private evtInfoComplPerField As New EvtInfoComplPer()
        
        ''' <summary>
        ''' Assignment replaces the whole event object by reference; a Nothing value suppresses the
        ''' element when the root is written.
        ''' </summary>
        Public Property evtInfoComplPer() As EvtInfoComplPer
            Get
                Return Me.evtInfoComplPerField
            End Get
            Set
                Me.evtInfoComplPerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Declares no members, so XmlSerializer writes an instance as an empty element and, when
    ''' reading, keeps none of that element's children or attributes on the object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v_S_01_00_00")>  _
    Public Class EvtInfoComplPerInfoAtivConcom
    End Class
    
    ''' <summary>
    ''' Same shape as the class above: an empty element on output, with any content under it not
    ''' kept when read back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v_S_01_00_00")>  _
    Public Class EvtInfoComplPerInfoSubstPatr
    End Class
    
    ''' <summary>
    ''' Also memberless; because it is anonymous in the schema sense, its XML type name is not taken
    ''' from this class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoComplPer/v_S_01_00_00")>  _
    Public Class EvtInfoComplPerInfoSubstPatrOpPort
    End Class
End Namespace
