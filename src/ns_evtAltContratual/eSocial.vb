Imports System.Xml.Serialization

Namespace ns_evtAltContratual
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtAltContratual.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created with the root as in the other event roots, so a new document already contains an
        ''' event whose Id is still Nothing.
        ''' </summary>
        Private evtAltContratualField As New EvtAltContratual()
        
        Public Property evtAltContratual() As EvtAltContratual
            Get
                Return Me.evtAltContratualField
            End Get
            Set
                ' Assigning Nothing drops evtAltContratual from the written root.
                Me.evtAltContratualField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This type declares only the Id attribute, so on read any child elements under
    ''' evtAltContratual have no member to land in and are skipped rather than raising an error. On
    ''' write it produces an element that carries only Id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltContratual/v_S_01_00_00")>  _
    Public Class EvtAltContratual
        
        ''' <summary>
        ''' Nothing omits the attribute, and the event is then written as an element with no
        ''' attributes and no children.
        ''' </summary>
        Private idField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
End Namespace
