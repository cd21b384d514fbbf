Imports System.Xml.Serialization

Namespace ns_evtAltCadastral
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtAltCadastral.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created along with the root, so a new eSocial already holds an event object that callers
        ''' can fill without a null check. When reading, XmlSerializer assigns the parsed child
        ''' through the setter, which replaces this instance.
        ''' </summary>
        Private evtAltCadastralField As New EvtAltCadastral()
        
        Public Property evtAltCadastral() As EvtAltCadastral
            Get
                Return Me.evtAltCadastralField
            End Get
            Set
                ' Assigning Nothing leaves the evtAltCadastral element out when the root is
                ' written.
                Me.evtAltCadastralField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Child elements are written in member declaration order, so ideEmpregador comes before
    ''' alteracao. Id goes out as an attribute on this same element, not as a child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
    Public Class EvtAltCadastral
        
        ''' <summary>
        ''' Both nested objects are created with the instance, so a freshly built event writes both
        ''' elements unless a caller sets one to Nothing.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador()
        
        Private alteracaoField As New EvtAltCadastralAlteracao()
        
        ''' <summary>
        ''' Starts as Nothing, and in that state the Id attribute is omitted.
        ''' </summary>
        Private idField As String
        
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property alteracao() As EvtAltCadastralAlteracao
            Get
                Return Me.alteracaoField
            End Get
            Set
                Me.alteracaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the evtAltCadastral element itself, mapped to the XML ID
        ''' type.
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
