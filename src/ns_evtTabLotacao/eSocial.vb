Imports System.Xml.Serialization

Namespace ns_evtTabLotacao
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtTabLotacao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created with the root, so a new eSocial always serializes an evtTabLotacao child. Set it
        ''' to Nothing through the property to omit it.
        ''' </summary>
        Private evtTabLotacaoField As New EvtTabLotacao()
        
        Public Property evtTabLotacao() As EvtTabLotacao
            Get
                Return Me.evtTabLotacaoField
            End Get
            Set
                Me.evtTabLotacaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The event element carries a single child, infoLotacao, plus the Id attribute. No other
    ''' elements are declared for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")>  _
    Public Class EvtTabLotacao
        
        ''' <summary>
        ''' Begins as a container whose Item is Nothing, so the output holds an empty infoLotacao
        ''' until an inclusion or change object is assigned.
        ''' </summary>
        Private infoLotacaoField As New EvtTabLotacaoInfoLotacao()
        
        ''' <summary>
        ''' Nothing by default, and in that case the Id attribute is omitted from evtTabLotacao.
        ''' </summary>
        Private idField As String
        
        Public Property infoLotacao() As EvtTabLotacaoInfoLotacao
            Get
                Return Me.infoLotacaoField
            End Get
            Set
                Me.infoLotacaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mapped to an attribute typed xs:ID, not to a child element.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")>  _
    Public Class EvtTabLotacaoInfoLotacao
        
        ''' <summary>
        ''' Holds the one operation the event carries, and its runtime type decides which element
        ''' name is written.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Only two types are mapped. An EvtTabLotacaoInfoLotacaoInclusao writes inclusao and an
        ''' EvtTabLotacaoInfoLotacaoAlteracao writes alteracao. Nothing writes neither, and any
        ''' other type makes serialization fail. On reading, Item receives an instance of whichever
        ''' of the two matched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("alteracao", GetType(EvtTabLotacaoInfoLotacaoAlteracao)), System.Xml.Serialization.XmlElementAttribute("inclusao", GetType(EvtTabLotacaoInfoLotacaoInclusao))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An inclusion wraps only dadosLotacao and carries no novaValidade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")>  _
    Public Class EvtTabLotacaoInfoLotacaoInclusao
        
        ''' <summary>
        ''' Created up front, so an inclusion always contains a dadosLotacao element even when
        ''' nothing in it was filled.
        ''' </summary>
        Private dadosLotacaoField As New T_dadosLotacao()
        
        Public Property dadosLotacao() As T_dadosLotacao
            Get
                Return Me.dadosLotacaoField
            End Get
            Set
                Me.dadosLotacaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A change writes dadosLotacao followed by novaValidade, which is the order the fields are
    ''' declared in. Keep that order when editing, because the serializer follows it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")>  _
    Public Class EvtTabLotacaoInfoLotacaoAlteracao
        
        Private dadosLotacaoField As New T_dadosLotacao()
        
        ''' <summary>
        ''' Also created by default, so every change carries a novaValidade element unless this is
        ''' set to Nothing.
        ''' </summary>
        Private novaValidadeField As New T_novaValidade()
        
        Public Property dadosLotacao() As T_dadosLotacao
            Get
                Return Me.dadosLotacaoField
            End Get
            Set
                Me.dadosLotacaoField = value
            End Set
        End Property
        
        Public Property novaValidade() As T_novaValidade
            Get
                ' Returns the held instance itself, so callers can fill its members in place
                ' without assigning a new object.
                Return Me.novaValidadeField
            End Get
            Set
                Me.novaValidadeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has no members, so any instance of it serializes as an element with no content.
    ''' AnonymousType marks it as inline content of the element that uses it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")>  _
    Public Class T_dadosLotacaoDadosOpPort
    End Class
End Namespace
