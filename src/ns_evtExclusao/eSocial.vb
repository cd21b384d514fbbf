Imports System.Xml.Serialization

Namespace ns_evtExclusao
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtExclusao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExclusao/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtExclusao/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The evtExclusao child exists as soon as the root is built; assigning Nothing omits it
        ''' from the output.
        ''' </summary>
        Private evtExclusaoField As New EvtExclusao()
        
        Public Property evtExclusao() As EvtExclusao
            Get
                Return Me.evtExclusaoField
            End Get
            Set
                Me.evtExclusaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Children are written in declaration order, ideEmpregador then infoExclusao, with Id as an
    ''' attribute of evtExclusao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExclusao/v_S_01_00_00")>  _
    Public Class EvtExclusao
        
        ''' <summary>
        ''' Uses T_ideEmpregador rather than the _cnpj variant. Starting as a new instance, it is
        ''' written as an empty element on an untouched event.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador()
        
        ''' <summary>
        ''' Eager default, so after deserialization a missing infoExclusao element is seen as an
        ''' empty object, not Nothing.
        ''' </summary>
        Private infoExclusaoField As New EvtExclusaoInfoExclusao()
        
        Private idField As String
        
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property infoExclusao() As EvtExclusaoInfoExclusao
            Get
                Return Me.infoExclusaoField
            End Get
            Set
                Me.infoExclusaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is an xs:ID and must therefore be an NCName; while it is Nothing the attribute
        ''' is left out.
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
    ''' Has no members, so it serializes as an empty element. Content found inside it when reading
    ''' is skipped as unknown nodes rather than failing the read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExclusao/v_S_01_00_00")>  _
    Public Class EvtExclusaoInfoExclusaoIdeFolhaPagto
    End Class
    
    ''' <summary>
    ''' Memberless too: it records only that the element was present, and any child data under it is
    ''' not kept after deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExclusao/v_S_01_00_00")>  _
    Public Class EvtExclusaoInfoExclusaoIdeTrabalhador
    End Class
End Namespace
