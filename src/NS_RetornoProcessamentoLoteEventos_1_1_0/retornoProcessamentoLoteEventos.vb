Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Xml


Namespace NS_RetornoProcessamentoLoteEventos_1_1_0
	
    '''<comentario>
    ''' <id value="evento"/>
    '''</comentario>
    Public Interface ITArquivoEsocial
        ''' <summary>
        ''' Holds the event content as a raw XML element, so the event's inner structure is not
        ''' typed by this interface.
        ''' </summary>
        Property Any() As System.Xml.XmlElement
        
        Property Id() As String
    End Interface
	
    '''<comentario>
    ''' <descricao value="Dados do processamento do evento" />
    '''</comentario>
    Public Interface ITDadosProcessamento
        Property versaoAplicativoProcessamentoLote() As String
    End Interface
	
    '''<comentario>
    ''' <descricao value="Dados da recepção do(s) evento(s)" />
    '''</comentario>
    Public Interface ITDadosRecepcao
        Property dhRecepcao() As DateTime

        Property versaoAplicativoRecepcao() As String

        Property protocoloEnvio() As String
    End Interface
	
    '''<comentario>
    ''' <descricao value="Identificação do empregador ao qual se destina o retorno" />
    '''</comentario>
    Public Interface ITIdeEmpregador
        Property tpInsc() As Integer

        ''' <summary>
        ''' Kept as text so that leading zeros in the registration number survive a round trip.
        ''' </summary>
        Property nrInsc() As String
    End Interface
    
    '''<comentario>
    ''' <descricao value="Identificação do transmissor do lote ao qual pertence o evento" />
    '''</comentario>
    Public Interface ITIdeTransmissor
        Property tpInsc() As Integer

        ''' <summary>
        ''' Kept as text so that leading zeros survive, as with the employer's number.
        ''' </summary>
        Property nrInsc() As String
    End Interface
    
    '''<comentario>
    ''' <descricao value="Dados do registro da ocorrência" />
    '''</comentario>
    Public Interface ITOcorrenciasOcorrencia
        Property codigo() As Integer

        Property descricao() As String

        Property tipo() As Short

        Property localizacao() As String
    End Interface
    
    '''<comentario>
    ''' <descricao value="Dados da(s) ocorrência(s) na recepção e validação" />
    '''</comentario>
    Public Interface ITStatus
        Property cdResposta() As Integer

        Property descResposta() As String

        ''' <comentario>
        '''<descricao value="Tempo estimado para disponibilização do retorno de processamento, em minutos"/>
        '''</comentario>
        Property tempoEstimadoConclusao() As Integer

        ''' <summary>
        ''' Under the XmlSerializer naming convention, an implementing class writes
        ''' tempoEstimadoConclusao only when this is True. Reading sets it True only if the element
        ''' was present, so a zero with this False means the estimate was absent.
        ''' </summary>
        Property tempoEstimadoConclusaoSpecified() As Boolean
        ''' <comentario>
        ''' <descricao value="Ocorrências e suas descrições na situação atual"/>
        ''' </comentario>
        Property ocorrencias() As TOcorrenciasOcorrencia()
    End Interface
	
    '''<comentario>
    ''' <descricao value="Retorno do processamento pelo eSocial" />
    '''</comentario>
    Public Interface IeSocial

        Property retornoProcessamentoLoteEventos() As eSocialRetornoProcessamentoLoteEventos
    End Interface
	
    '''<comentario>
    ''' <descricao value="Retorno de processamento do lote de eventos" />
    '''</comentario>
    Public Interface IeSocialRetornoProcessamentoLoteEventos
        ''' <summary>
        ''' These property types are the concrete classes, not their interfaces, so implementations
        ''' must use those classes.
        ''' </summary>
        Property ideEmpregador() As TIdeEmpregador

        Property ideTransmissor() As TIdeTransmissor

        Property status() As TStatus

        Property dadosRecepcaoLote() As TDadosRecepcao

        Property dadosProcessamentoLote() As TDadosProcessamento

        Property retornoEventos() As eSocialRetornoProcessamentoLoteEventosRetornoEventos
    End Interface
	
    '''<comentario>
    ''' <descricao value="Retorno do processamento do evento pelo eSocial" />
    '''</comentario>
    Public Interface IeSocialRetornoProcessamentoLoteEventosRetornoEventos
        ''' <summary>
        ''' May be Nothing rather than an empty array when no event element came back, so check for
        ''' both.
        ''' </summary>
        Property evento() As TArquivoEsocial()
    End Interface


End Namespace
