Imports System.IO
Imports System.Xml.Serialization
Imports Xunit
Imports ZalteNix.NS_RetornoProcessamentoLoteEventos_1_1_0

''' <summary>
''' A batch-processing return, as eSocial sends it back, read through the namespace's interfaces.
''' </summary>
Public Class RetornoProcessamentoLoteEventosTests
    ''' <summary>
    ''' The STATUS marker is replaced in each test by optional status children. The two evento
    ''' entries carry content in a foreign namespace, which lands in Any.
    ''' </summary>
    Private Const Retorno As String = "<eSocial xmlns=""http://www.esocial.gov.br/schema/lote/eventos/envio/retornoProcessamento/v1_1_0"">
  <retornoProcessamentoLoteEventos>
    <ideEmpregador><tpInsc>1</tpInsc><nrInsc>01234567</nrInsc></ideEmpregador>
    <ideTransmissor><tpInsc>2</tpInsc><nrInsc>00987654321</nrInsc></ideTransmissor>
    <status>
      <cdResposta>201</cdResposta>
      <descResposta>Lote processado</descResposta>
      STATUS
    </status>
    <dadosRecepcaoLote>
      <dhRecepcao>2026-12-15T10:30:00</dhRecepcao>
      <versaoAplicativoRecepcao>1.0</versaoAplicativoRecepcao>
      <protocoloEnvio>1.2.202612.0000001</protocoloEnvio>
    </dadosRecepcaoLote>
    <dadosProcessamentoLote><versaoAplicativoProcessamentoLote>2.0</versaoAplicativoProcessamentoLote></dadosProcessamentoLote>
    <retornoEventos>
      <evento Id=""ID1""><retornoEvento xmlns=""urn:evento"">um</retornoEvento></evento>
      <evento Id=""ID2""><eSocial xmlns=""urn:evento""><recibo>dois</recibo></eSocial></evento>
    </retornoEventos>
  </retornoProcessamentoLoteEventos>
</eSocial>"

    Private Function Le(ByVal status As String) As IeSocialRetornoProcessamentoLoteEventos
        ' Deserialized as the concrete eSocial class but held as IeSocial, so the tests touch only
        ' the interfaces.
        Dim raiz As IeSocial = New XmlSerializer(GetType(eSocial)).Deserialize(New StringReader(Retorno.Replace("STATUS", status)))
        Return raiz.retornoProcessamentoLoteEventos
    End Function

    <Fact>
    Public Sub RetornoLidoPelasInterfaces()
        Dim lote As IeSocialRetornoProcessamentoLoteEventos = Le("<ocorrencias>
        <ocorrencia><codigo>101</codigo><descricao>Primeira</descricao><tipo>1</tipo><localizacao>/a</localizacao></ocorrencia>
        <ocorrencia><codigo>102</codigo><descricao>Segunda</descricao><tipo>2</tipo><localizacao>/b</localizacao></ocorrencia>
      </ocorrencias>")

        Dim empregador As ITIdeEmpregador = lote.ideEmpregador
        Dim transmissor As ITIdeTransmissor = lote.ideTransmissor
        ' Both tpInsc values are read as numbers, so the leading zeros in nrInsc matter only
        ' because nrInsc is a string.
        Assert.Equal({1, 2}, {empregador.tpInsc, transmissor.tpInsc})
        Assert.Equal({"01234567", "00987654321"}, {empregador.nrInsc, transmissor.nrInsc})

        Dim status As ITStatus = lote.status
        Assert.Equal(201, status.cdResposta)
        Assert.Equal("Lote processado", status.descResposta)
        ' With no tempoEstimadoConclusao element, its Specified flag stays False.
        Assert.False(status.tempoEstimadoConclusaoSpecified)
        Dim ocorrencias As ITOcorrenciasOcorrencia() = status.ocorrencias
        Assert.Equal({101, 102}, ocorrencias.Select(Function(o) o.codigo))
        Assert.Equal({"Primeira", "Segunda"}, ocorrencias.Select(Function(o) o.descricao))
        ' tipo is a Short, hence the S suffixes.
        Assert.Equal({1S, 2S}, ocorrencias.Select(Function(o) o.tipo))
        Assert.Equal({"/a", "/b"}, ocorrencias.Select(Function(o) o.localizacao))

        Dim recepcao As ITDadosRecepcao = lote.dadosRecepcaoLote
        ' dhRecepcao carries no offset and is read as a plain DateTime.
        Assert.Equal(New DateTime(2026, 12, 15, 10, 30, 0), recepcao.dhRecepcao)
        Assert.Equal("1.0", recepcao.versaoAplicativoRecepcao)
        Assert.Equal("1.2.202612.0000001", recepcao.protocoloEnvio)
        Dim processamento As ITDadosProcessamento = lote.dadosProcessamentoLote
        Assert.Equal("2.0", processamento.versaoAplicativoProcessamentoLote)

        Dim eventos As ITArquivoEsocial() = lote.retornoEventos.evento
        Assert.Equal({"ID1", "ID2"}, eventos.Select(Function(e) e.Id))
        ' Any holds each evento's first child element, whatever its name or namespace.
        Assert.Equal({"retornoEvento", "eSocial"}, eventos.Select(Function(e) e.Any.LocalName))
        Assert.Equal({"um", "dois"}, eventos.Select(Function(e) e.Any.InnerText))
    End Sub

    <Fact>
    Public Sub TempoEstimadoLidoSoQuandoVem()
        ' Only tempoEstimadoConclusao is supplied here. It sets the Specified flag, while the
        ' absent ocorrencias stays Nothing rather than an empty array.
        Dim status As ITStatus = Le("<tempoEstimadoConclusao>15</tempoEstimadoConclusao>").status

        Assert.True(status.tempoEstimadoConclusaoSpecified)
        Assert.Equal(15, status.tempoEstimadoConclusao)
        Assert.Null(status.ocorrencias)
    End Sub
End Class
