Imports System.Xml.Serialization

Namespace ns_evtCAT
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtCAT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created eagerly as in the other event roots, so the evtCAT child exists as soon as the
        ''' document object does.
        ''' </summary>
        Private evtCATField As New EvtCAT()
        
        Public Property evtCAT() As EvtCAT
            Get
                Return Me.evtCATField
            End Get
            Set
                ' Assigning Nothing omits evtCAT from the written root.
                Me.evtCATField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Members are written in declaration order, ideEmpregador then ideVinculo then cat, with Id as
    ''' an attribute. Reordering the properties changes the element order in the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")>  _
    Public Class EvtCAT
        
        ''' <summary>
        ''' All three children are created with the instance, so a new EvtCAT writes all three
        ''' elements until a caller sets one to Nothing.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador()
        
        Private ideVinculoField As New T_ideVinculo_sst()
        
        Private catField As New EvtCATCat()
        
        ''' <summary>
        ''' Left as Nothing until assigned, and while Nothing no Id attribute is written.
        ''' </summary>
        Private idField As String
        
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                ' Nothing here removes ideEmpregador from the output.
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property ideVinculo() As T_ideVinculo_sst
            Get
                Return Me.ideVinculoField
            End Get
            Set
                ' Nothing here removes ideVinculo from the output.
                Me.ideVinculoField = value
            End Set
        End Property
        
        Public Property cat() As EvtCATCat
            Get
                Return Me.catField
            End Get
            Set
                ' Nothing here removes cat from the output.
                Me.catField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute on evtCAT, mapped to the XML ID type.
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
    ''' Holds no data. An instance writes an empty element, and reading keeps nothing of that
    ''' element's content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")>  _
    Public Class EvtCATCatAgenteCausador
    End Class
    
    ''' <summary>
    ''' No member maps to any child element or attribute, so content under it is skipped on read
    ''' without an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")>  _
    Public Class EvtCATCatCatOrigem
    End Class
    
    ''' <summary>
    ''' An anonymous type with no members, so it serializes as an empty element in the evtCAT
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")>  _
    Public Class EvtCATCatLocalAcidenteIdeLocalAcid
    End Class
    
    ''' <summary>
    ''' Likewise empty, so any content under its element is discarded on read and never written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")>  _
    Public Class EvtCATCatParteAtingida
    End Class
End Namespace
