Imports System.Xml.Serialization

Namespace ns_evtCdBenefAlt
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtCdBenefAlt.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The root's only child is created with the object, so a new eSocial already holds an
        ''' EvtCdBenefAlt, and serializing it right away writes an empty evtCdBenefAlt element.
        ''' XmlSerializer leaves out the element only when the property is set to Nothing.
        ''' </summary>
        Private evtCdBenefAltField As New EvtCdBenefAlt()
        
        Public Property evtCdBenefAlt() As EvtCdBenefAlt
            Get
                Return Me.evtCdBenefAltField
            End Get
            Set
                Me.evtCdBenefAltField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlSerializer writes this element's children in the order the properties are declared:
    ''' ideEmpregador, then alteracao. Id goes out as an attribute on the element itself, so
    ''' reordering the properties changes the element order of the document produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00")>  _
    Public Class EvtCdBenefAlt
        
        ''' <summary>
        ''' Both children start as fresh instances, so nested values can be set through the getters
        ''' without a null check. After deserializing, a child element absent from the input still
        ''' shows up as this default object, not Nothing, so a null test cannot detect that it was
        ''' absent.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador_cnpj()
        
        Private alteracaoField As New EvtCdBenefAltAlteracao()
        
        Private idField As String
        
        Public Property ideEmpregador() As T_ideEmpregador_cnpj
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property alteracao() As EvtCdBenefAltAlteracao
            Get
                Return Me.alteracaoField
            End Get
            Set
                Me.alteracaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType ID maps to xs:ID, which must be an NCName. A value that starts with a digit or
        ''' contains a colon or space is therefore not valid, and while the value is Nothing the
        ''' attribute is not written.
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
