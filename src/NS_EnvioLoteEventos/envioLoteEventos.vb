Imports System.Xml.Serialization

Namespace NS_EnvioLoteEventos
    
    ''' <summary>
    ''' Document root of a send batch, in the batch namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created along with the root, so the getter never returns Nothing on a new object. That
        ''' is why the example program can assign lote.envioLoteEventos.eventos straight after New
        ''' eSocial. It also means a new batch always writes an envioLoteEventos element, even when
        ''' that element is empty.
        ''' </summary>
        Private envioLoteEventosField As New eSocialEnvioLoteEventos()
        
        ''' <summary>
        ''' Setting this to Nothing drops the envioLoteEventos element from the output and leaves an
        ''' empty root.
        ''' </summary>
        Public Property envioLoteEventos() As eSocialEnvioLoteEventos
            Get
                Return Me.envioLoteEventosField
            End Get
            Set
                Me.envioLoteEventosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' eventos is written wrapped: one eventos element holding an evento per item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1")>  _
    Public Class eSocialEnvioLoteEventos
        
        ''' <summary>
        ''' Starts as an empty object, so ideEmpregador is always written. Its tpInsc shows 0 until
        ''' a value is set.
        ''' </summary>
        Private ideEmpregadorField As New TIdeEmpregador()
        
        ''' <summary>
        ''' Same as ideEmpregador: the ideTransmissor element is always written unless the property
        ''' is set to Nothing.
        ''' </summary>
        Private ideTransmissorField As New TIdeTransmissor()
        
        ''' <summary>
        ''' Starts as Nothing. With no array assigned, the eventos wrapper is left out entirely,
        ''' while an empty array writes an empty eventos element.
        ''' </summary>
        Private eventosField() As TArquivoEsocial
        
        ''' <summary>
        ''' An Integer with no matching Specified member, so the grupo attribute is always written,
        ''' as 0 when never set.
        ''' </summary>
        Private grupoField As Integer
        
        Public Property ideEmpregador() As TIdeEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property ideTransmissor() As TIdeTransmissor
            Get
                Return Me.ideTransmissorField
            End Get
            Set
                Me.ideTransmissorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: an array of two items writes one eventos element holding two evento
        ''' elements, each with its own Id attribute and Any content. IsNullable False means a
        ''' Nothing item never gets an xsi:nil placeholder.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("evento", IsNullable:=false)>  _
        Public Property eventos() As TArquivoEsocial()
            Get
                Return Me.eventosField
            End Get
            Set
                Me.eventosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on envioLoteEventos, not as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property grupo() As Integer
            Get
                Return Me.grupoField
            End Get
            Set
                Me.grupoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Employer identification block in the batch namespace. It is a separate type from the
    ''' TIdeEmpregador of the return namespace, so an instance of one cannot be assigned to a
    ''' property of the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1")>  _
    Public Class TIdeEmpregador
        
        ''' <summary>
        ''' A value type, so tpInsc is always written. Nothing here limits it to particular codes.
        ''' </summary>
        Private tpInscField As Integer
        
        ''' <summary>
        ''' A Nothing nrInsc omits the element. Otherwise the string is written as given, with no
        ''' padding or digit check.
        ''' </summary>
        Private nrInscField As String
        
        Public Property tpInsc() As Integer
            Get
                Return Me.tpInscField
            End Get
            Set
                Me.tpInscField = value
            End Set
        End Property
        
        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set
                Me.nrInscField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as TIdeEmpregador but serialized under ideTransmissor. tpInsc is always written,
    ''' and a Nothing nrInsc is left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1")>  _
    Public Class TIdeTransmissor
        
        Private tpInscField As Integer
        
        Private nrInscField As String
        
        Public Property tpInsc() As Integer
            Get
                Return Me.tpInscField
            End Get
            Set
                Me.tpInscField = value
            End Set
        End Property
        
        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set
                Me.nrInscField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One event of the batch: Any holds the event's own eSocial element, written as it is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1")>  _
    Public Class TArquivoEsocial
        
        ''' <summary>
        ''' Holds XML that is already built. The example program loads the event file it just wrote
        ''' and passes that file's DocumentElement here.
        ''' </summary>
        Private anyField As System.Xml.XmlElement
        
        Private idField As String
        
        ''' <summary>
        ''' XmlAnyElement writes the XmlElement unchanged as the content of evento, keeping its own
        ''' namespace. When it is Nothing, evento has no child. On reading, an unmatched child
        ''' element of evento is captured here.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyElementAttribute()>  _
        Public Property Any() As System.Xml.XmlElement
            Get
                Return Me.anyField
            End Get
            Set
                Me.anyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute of evento. The example sets it from the same argument it used for the wrapped
        ''' event's Id. A Nothing Id writes no attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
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
