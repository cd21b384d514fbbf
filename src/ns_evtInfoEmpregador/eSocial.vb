Imports System.Xml.Serialization

Namespace ns_evtInfoEmpregador
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtInfoEmpregador.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Initialized eagerly, so evtInfoEmpregador is never Nothing unless a caller assigns
        ''' Nothing, which then drops the element from serialized output.
        ''' </summary>
        Private evtInfoEmpregadorField As New EvtInfoEmpregador()
        
        Public Property evtInfoEmpregador() As EvtInfoEmpregador
            Get
                Return Me.evtInfoEmpregadorField
            End Get
            Set
                Me.evtInfoEmpregadorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event body with one child element, infoEmpregador, and the Id attribute; the members set no
    ''' Namespace of their own, so the child element is qualified with this type's event namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")>  _
    Public Class EvtInfoEmpregador
        
        ''' <summary>
        ''' Pre-built so callers can fill infoEmpregador directly; XmlSerializer needs the implicit
        ''' parameterless constructor that runs this initializer, so adding only a parameterized
        ''' constructor would stop the class from being serializable.
        ''' </summary>
        Private infoEmpregadorField As New EvtInfoEmpregadorInfoEmpregador()
        
        ''' <summary>
        ''' No initializer: Nothing until set, and while Nothing the Id attribute is not written.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' The setter swaps the nested object as a unit; changes made through a reference taken
        ''' earlier from the getter no longer reach this event afterwards.
        ''' </summary>
        Public Property infoEmpregador() As EvtInfoEmpregadorInfoEmpregador
            Get
                Return Me.infoEmpregadorField
            End Get
            Set
                Me.infoEmpregadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' xs:ID typing marks this as the element's identifier attribute; the property name Id is
        ''' also the attribute name.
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
    
    ''' <summary>
    ''' Has no members; it serializes as an empty element and drops any nested content on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")>  _
    Public Class EvtInfoEmpregadorInfoEmpregadorExclusao
    End Class
    
    ''' <summary>
    ''' Memberless as well, so it round-trips only as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")>  _
    Public Class EvtInfoEmpregadorInfoEmpregadorInclusao
    End Class
    
    ''' <summary>
    ''' Although its name carries a T_ prefix, AnonymousType is set, so XmlSerializer treats it as
    ''' an anonymous type rather than a named one; it has no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")>  _
    Public Class T_infoCadastroInfoOrgInternacional
    End Class
End Namespace
