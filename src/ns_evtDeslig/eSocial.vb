Imports System.Xml.Serialization

Namespace ns_evtDeslig
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtDeslig.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The single event child is created with the root. Assigning Nothing is the only way to
        ''' drop evtDeslig from the output.
        ''' </summary>
        Private evtDesligField As New EvtDeslig()
        
        Public Property evtDeslig() As EvtDeslig
            Get
                Return Me.evtDesligField
            End Get
            Set
                Me.evtDesligField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Four child elements are written in declaration order: ideEvento, ideEmpregador, ideVinculo,
    ''' infoDeslig. The Id property is written as an attribute of evtDeslig, so changing the
    ''' property order changes the element order in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class EvtDeslig
        
        ''' <summary>
        ''' Every child block starts as a new instance. Serializing a fresh event therefore writes
        ''' four empty elements, and after reading, an element absent from the input still appears
        ''' as an empty object rather than Nothing.
        ''' </summary>
        Private ideEventoField As New T_ideEvento_trab_indGuia()
        
        Private ideEmpregadorField As New T_ideEmpregador()
        
        ''' <summary>
        ''' Shares the T_ideVinculo type used by the other events in this document that carry
        ''' ideVinculo, though each namespace declares its own copy of the type.
        ''' </summary>
        Private ideVinculoField As New T_ideVinculo()
        
        Private infoDesligField As New EvtDesligInfoDeslig()
        
        Private idField As String
        
        Public Property ideEvento() As T_ideEvento_trab_indGuia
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
        
        Public Property ideVinculo() As T_ideVinculo
            Get
                Return Me.ideVinculoField
            End Get
            Set
                Me.ideVinculoField = value
            End Set
        End Property
        
        Public Property infoDeslig() As EvtDesligInfoDeslig
            Get
                Return Me.infoDesligField
            End Get
            Set
                Me.infoDesligField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:ID attribute, so only NCName text is valid, such as a value starting
        ''' with a letter. A Nothing value omits the attribute.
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
    ''' Declares no members, so it serializes as an empty element. When it is read, any child
    ''' content is skipped as unknown nodes instead of raising an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class EvtDesligInfoDesligConsigFGTS
    End Class
    
    ''' <summary>
    ''' Memberless like the type above: the element it maps to is written empty, and anything inside
    ''' it on input is discarded during deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class EvtDesligInfoDesligMudancaCPF
    End Class
    
    ''' <summary>
    ''' Carries no properties, so an instance only marks that the element is present and can hold no
    ''' text or children of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class EvtDesligInfoDesligObservacoes
    End Class
    
    ''' <summary>
    ''' Empty type: an instance produces an empty element, and incoming child content is ignored by
    ''' XmlSerializer through its unknown-node events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class EvtDesligInfoDesligQuarentena
    End Class
    
    ''' <summary>
    ''' No members, so reading a document fills nothing here beyond creating the object when the
    ''' element appears.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class EvtDesligInfoDesligSucessaoVinc
    End Class
    
    ''' <summary>
    ''' Likewise memberless; its element is written empty and its content is not preserved on a
    ''' round trip through XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class EvtDesligInfoDesligVerbasRescProcCS
    End Class
    
    ''' <summary>
    ''' Despite the T_ prefix, this is an anonymous type like the event classes. It holds no data,
    ''' so any input content under its element is dropped when read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class T_ideEstabLotInfoAgNocivo
    End Class
    
    ''' <summary>
    ''' Declared as a named type (no AnonymousType), so it maps to the schema type T_infoInterm in
    ''' the event namespace. With no members, it serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class T_infoInterm
    End Class
    
    ''' <summary>
    ''' Also a named, memberless type: instances write empty elements, and nothing inside such an
    ''' element survives deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
    Public Class T_infoSimples
    End Class
End Namespace
