Imports System.Xml.Serialization

Namespace ns_evtContratAvNP
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtContratAvNP.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The event is created with the root, so evtContratAvNP is always written unless the
        ''' property is set to Nothing.
        ''' </summary>
        Private evtContratAvNPField As New EvtContratAvNP()
        
        Public Property evtContratAvNP() As EvtContratAvNP
            Get
                Return Me.evtContratAvNPField
            End Get
            Set
                Me.evtContratAvNPField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Elements come out as ideEvento, ideEmpregador, then every remunAvNP entry, in that order,
    ''' with Id as an attribute of evtContratAvNP.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v_S_01_00_00")>  _
    Public Class EvtContratAvNP
        
        ''' <summary>
        ''' Both identification blocks start as new objects. Deserializing a document that lacks one
        ''' of them therefore still yields an empty object here, not Nothing.
        ''' </summary>
        Private ideEventoField As New T_ideEvento_folha_mensal()
        
        Private ideEmpregadorField As New T_ideEmpregador()
        
        ''' <summary>
        ''' Unlike the other children, this array starts as Nothing. Zero remunAvNP elements are
        ''' written until an array is assigned.
        ''' </summary>
        Private remunAvNPField() As EvtContratAvNPRemunAvNP
        
        Private idField As String
        
        Public Property ideEvento() As T_ideEvento_folha_mensal
            Get
                Return Me.ideEventoField
            End Get
            Set
                Me.ideEventoField = value
            End Set
        End Property
        
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array property makes the entries unwrapped. For example, an array of
        ''' three items yields three sibling remunAvNP elements directly inside evtContratAvNP, with
        ''' no enclosing list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("remunAvNP")>  _
        Public Property remunAvNP() As EvtContratAvNPRemunAvNP()
            Get
                Return Me.remunAvNPField
            End Get
            Set
                Me.remunAvNPField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed xs:ID, so the text must be a valid NCName. When it is Nothing no attribute is
        ''' written.
        ''' </summary>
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
