Imports System.Xml.Serialization

Namespace NS_RetornoProcessamentoLoteEventos_1_1_0
    
    ''' <summary>
    ''' Document root of the batch-processing return, in the return namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0", IsNullable:=false)>  _
    Public Class eSocial
        Implements IeSocial
        
        ''' <summary>
        ''' Created with the instance. If a read document lacks retornoProcessamentoLoteEventos,
        ''' this empty object stays, so reading its members returns defaults instead of failing on
        ''' Nothing.
        ''' </summary>
        Private retornoProcessamentoLoteEventosField As New eSocialRetornoProcessamentoLoteEventos()
        
        ''' <summary>
        ''' Implements maps this property onto IeSocial, so code holding the interface reads and
        ''' writes this same field.
        ''' </summary>
        Public Property retornoProcessamentoLoteEventos() As eSocialRetornoProcessamentoLoteEventos Implements IeSocial.retornoProcessamentoLoteEventos
            Get
                Return Me.retornoProcessamentoLoteEventosField
            End Get
            Set
                Me.retornoProcessamentoLoteEventosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Each of the six children below starts as an empty object. When writing, all six elements
    ''' therefore appear unless one is set to Nothing. After reading a document that lacks one, the
    ''' property still returns an object holding default values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0")>  _
    Public Class eSocialRetornoProcessamentoLoteEventos
        Implements IeSocialRetornoProcessamentoLoteEventos
        
        ''' <summary>
        ''' The return's own employer block, a separate type from the one in the send batch
        ''' namespace.
        ''' </summary>
        Private ideEmpregadorField As New TIdeEmpregador()
        
        Private ideTransmissorField As New TIdeTransmissor()
        
        ''' <summary>
        ''' status carries the response code, its description and the ocorrencias list, all defined
        ''' in TStatus below.
        ''' </summary>
        Private statusField As New TStatus()
        
        ''' <summary>
        ''' dadosRecepcaoLote holds the receipt time, the receiving application's version and a
        ''' protocoloEnvio string. A fresh instance has dhRecepcao at Date.MinValue.
        ''' </summary>
        Private dadosRecepcaoLoteField As New TDadosRecepcao()
        
        ''' <summary>
        ''' Holds only the processing application's version, which is Nothing on a fresh instance.
        ''' </summary>
        Private dadosProcessamentoLoteField As New TDadosProcessamento()
        
        ''' <summary>
        ''' Its evento array starts as Nothing, so a new return writes an empty retornoEventos
        ''' element.
        ''' </summary>
        Private retornoEventosField As New eSocialRetornoProcessamentoLoteEventosRetornoEventos()
        
        ''' <summary>
        ''' Like every property here, its Implements clause routes the interface member to this
        ''' class's field. Setting it through either path changes the same object.
        ''' </summary>
        Public Property ideEmpregador() As TIdeEmpregador Implements IeSocialRetornoProcessamentoLoteEventos.ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property ideTransmissor() As TIdeTransmissor Implements IeSocialRetornoProcessamentoLoteEventos.ideTransmissor
            Get
                Return Me.ideTransmissorField
            End Get
            Set
                Me.ideTransmissorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing status with Nothing omits the status element when writing.
        ''' </summary>
        Public Property status() As TStatus Implements IeSocialRetornoProcessamentoLoteEventos.status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property dadosRecepcaoLote() As TDadosRecepcao Implements IeSocialRetornoProcessamentoLoteEventos.dadosRecepcaoLote
            Get
                Return Me.dadosRecepcaoLoteField
            End Get
            Set
                Me.dadosRecepcaoLoteField = value
            End Set
        End Property
        
        Public Property dadosProcessamentoLote() As TDadosProcessamento Implements IeSocialRetornoProcessamentoLoteEventos.dadosProcessamentoLote
            Get
                Return Me.dadosProcessamentoLoteField
            End Get
            Set
                Me.dadosProcessamentoLoteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gives access to the per-event entries. Its evento array can be Nothing, so check it
        ''' before looping.
        ''' </summary>
        Public Property retornoEventos() As eSocialRetornoProcessamentoLoteEventosRetornoEventos Implements IeSocialRetornoProcessamentoLoteEventos.retornoEventos
            Get
                Return Me.retornoEventosField
            End Get
            Set
                Me.retornoEventosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike eventos in the send batch, evento here is unwrapped, because XmlElement puts each
    ''' item directly under retornoEventos. Worked example: three items give retornoEventos with
    ''' three evento children and no extra wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0")>  _
    Public Class eSocialRetornoProcessamentoLoteEventosRetornoEventos
        Implements IeSocialRetornoProcessamentoLoteEventosRetornoEventos
        
        ''' <summary>
        ''' Nothing on a new object, and then no evento element is written.
        ''' </summary>
        Private eventoField() As TArquivoEsocial
        
        <System.Xml.Serialization.XmlElementAttribute("evento")>  _
        Public Property evento() As TArquivoEsocial() Implements IeSocialRetornoProcessamentoLoteEventosRetornoEventos.evento
            Get
                Return Me.eventoField
            End Get
            Set
                Me.eventoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the send-side TArquivoEsocial, but bound to the return namespace and
    ''' implementing ITArquivoEsocial. The two are separate types and do not convert into each
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0")>  _
    Public Class TArquivoEsocial
        Implements ITArquivoEsocial
        
        Private anyField As System.Xml.XmlElement
        
        Private idField As String
        
        ''' <summary>
        ''' On reading, the returned event's XML element, whatever its namespace, is kept here as an
        ''' XmlElement for the caller to inspect.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyElementAttribute()>  _
        Public Property Any() As System.Xml.XmlElement Implements ITArquivoEsocial.Any
            Get
                Return Me.anyField
            End Get
            Set
                Me.anyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as a plain string. A missing attribute leaves Nothing, and a Nothing value writes
        ''' no attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Id() As String Implements ITArquivoEsocial.Id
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0")>  _
    Public Class TDadosProcessamento
        Implements ITDadosProcessamento
        
        ''' <summary>
        ''' A Nothing value omits the versaoAplicativoProcessamentoLote element.
        ''' </summary>
        Private versaoAplicativoProcessamentoLoteField As String
        
        Public Property versaoAplicativoProcessamentoLote() As String Implements ITDadosProcessamento.versaoAplicativoProcessamentoLote
            Get
                Return Me.versaoAplicativoProcessamentoLoteField
            End Get
            Set
                Me.versaoAplicativoProcessamentoLoteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0")>  _
    Public Class TDadosRecepcao
        Implements ITDadosRecepcao
        
        ''' <summary>
        ''' Date is a value type, so dhRecepcao is always written, as xs:dateTime. It holds
        ''' Date.MinValue until set or read.
        ''' </summary>
        Private dhRecepcaoField As Date
        
        Private versaoAplicativoRecepcaoField As String
        
        ''' <summary>
        ''' Plain string, written as given. A Nothing value omits the element.
        ''' </summary>
        Private protocoloEnvioField As String
        
        Public Property dhRecepcao() As Date Implements ITDadosRecepcao.dhRecepcao
            Get
                Return Me.dhRecepcaoField
            End Get
            Set
                Me.dhRecepcaoField = value
            End Set
        End Property
        
        Public Property versaoAplicativoRecepcao() As String Implements ITDadosRecepcao.versaoAplicativoRecepcao
            Get
                Return Me.versaoAplicativoRecepcaoField
            End Get
            Set
                Me.versaoAplicativoRecepcaoField = value
            End Set
        End Property
        
        Public Property protocoloEnvio() As String Implements ITDadosRecepcao.protocoloEnvio
            Get
                Return Me.protocoloEnvioField
            End Get
            Set
                Me.protocoloEnvioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mirror of the send batch's employer block, in the return namespace. tpInsc is always
    ''' written, and nrInsc is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0")>  _
    Public Class TIdeEmpregador
        Implements ITIdeEmpregador
        
        Private tpInscField As Integer
        
        Private nrInscField As String
        
        Public Property tpInsc() As Integer Implements ITIdeEmpregador.tpInsc
            Get
                Return Me.tpInscField
            End Get
            Set
                Me.tpInscField = value
            End Set
        End Property
        
        Public Property nrInsc() As String Implements ITIdeEmpregador.nrInsc
            Get
                Return Me.nrInscField
            End Get
            Set
                Me.nrInscField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Transmitter block of the return. It follows the same rules as TIdeEmpregador above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0")>  _
    Public Class TIdeTransmissor
        Implements ITIdeTransmissor
        
        Private tpInscField As Integer
        
        Private nrInscField As String
        
        Public Property tpInsc() As Integer Implements ITIdeTransmissor.tpInsc
            Get
                Return Me.tpInscField
            End Get
            Set
                Me.tpInscField = value
            End Set
        End Property
        
        Public Property nrInsc() As String Implements ITIdeTransmissor.nrInsc
            Get
                Return Me.nrInscField
            End Get
            Set
                Me.nrInscField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One item of TStatus.ocorrencias. codigo and tipo are value types, so a read document that
    ''' lacks them leaves 0, which cannot be told apart from an explicit 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0")>  _
    Public Class TOcorrenciasOcorrencia
        Implements ITOcorrenciasOcorrencia
        
        Private codigoField As Integer
        
        Private descricaoField As String
        
        ''' <summary>
        ''' A Short maps to xs:short, so a value outside the Short range in read XML makes
        ''' deserialization fail.
        ''' </summary>
        Private tipoField As Short
        
        ''' <summary>
        ''' localizacao and descricao are plain strings, left Nothing when absent.
        ''' </summary>
        Private localizacaoField As String
        
        Public Property codigo() As Integer Implements ITOcorrenciasOcorrencia.codigo
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        Public Property descricao() As String Implements ITOcorrenciasOcorrencia.descricao
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
            End Set
        End Property
        
        Public Property tipo() As Short Implements ITOcorrenciasOcorrencia.tipo
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        Public Property localizacao() As String Implements ITOcorrenciasOcorrencia.localizacao
            Get
                Return Me.localizacaoField
            End Get
            Set
                Me.localizacaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ocorrencias is written wrapped: one ocorrencias element holding an ocorrencia per item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0")>  _
    Public Class TStatus
        Implements ITStatus
        
        ''' <summary>
        ''' Always written, as 0 when unset, because unlike tempoEstimadoConclusao it has no
        ''' Specified companion.
        ''' </summary>
        Private cdRespostaField As Integer
        
        Private descRespostaField As String
        
        ''' <summary>
        ''' Paired with tempoEstimadoConclusaoSpecified. XmlSerializer writes this element only
        ''' while that flag is True, and sets the flag to True when it reads the element.
        ''' </summary>
        Private tempoEstimadoConclusaoField As Integer
        
        ''' <summary>
        ''' Defaults to False, so a TStatus built in code leaves tempoEstimadoConclusao out until
        ''' the flag is set. After reading, False means the element was absent, not that its value
        ''' was 0.
        ''' </summary>
        Private tempoEstimadoConclusaoSpecifiedField As Boolean
        
        Private ocorrenciasField() As TOcorrenciasOcorrencia
        
        Public Property cdResposta() As Integer Implements ITStatus.cdResposta
            Get
                Return Me.cdRespostaField
            End Get
            Set
                Me.cdRespostaField = value
            End Set
        End Property
        
        Public Property descResposta() As String Implements ITStatus.descResposta
            Get
                Return Me.descRespostaField
            End Get
            Set
                Me.descRespostaField = value
            End Set
        End Property
        
        Public Property tempoEstimadoConclusao() As Integer Implements ITStatus.tempoEstimadoConclusao
            Get
                Return Me.tempoEstimadoConclusaoField
            End Get
            Set
                Me.tempoEstimadoConclusaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. Its name is what ties it to
        ''' tempoEstimadoConclusao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tempoEstimadoConclusaoSpecified() As Boolean Implements ITStatus.tempoEstimadoConclusaoSpecified
            Get
                Return Me.tempoEstimadoConclusaoSpecifiedField
            End Get
            Set
                Me.tempoEstimadoConclusaoSpecifiedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: two entries write ocorrencias with two ocorrencia children. A Nothing
        ''' array omits the ocorrencias element, and a Nothing item never gets an xsi:nil
        ''' placeholder.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ocorrencia", IsNullable:=false)>  _
        Public Property ocorrencias() As TOcorrenciasOcorrencia() Implements ITStatus.ocorrencias
            Get
                Return Me.ocorrenciasField
            End Get
            Set
                Me.ocorrenciasField = value
            End Set
        End Property
    End Class
End Namespace
