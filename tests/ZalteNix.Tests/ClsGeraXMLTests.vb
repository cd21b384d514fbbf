Imports System.IO
Imports System.Xml
Imports Xunit
Imports Tipo = ZalteNix.ClsGeraXML.hTipoArquivoXSD

''' <summary>
''' ClsGeraXML as a caller uses it, each test writing into a folder of its own. The tests that read
''' the log run in this one class, so that no two of them write C:\logHgera.txt at once.
''' </summary>
Public Class ClsGeraXMLTests
    Implements IDisposable

    ''' <summary>
    ''' Batch-envelope namespace, bound to prefix l by Nomes, so XPath can reach elements of a
    ''' sending batch.
    ''' </summary>
    Private Const NsLote As String = "http://www.esocial.gov.br/schema/lote/eventos/envio/v1_1_1"
    ''' <summary>
    ''' Guid format N gives 32 hex digits without hyphens. Each instance therefore gets a temp
    ''' folder no other test shares.
    ''' </summary>
    Private ReadOnly mPasta As String = Path.Combine(Path.GetTempPath(), "zaltenix-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' xUnit builds a new class instance for every test, so each test gets a fresh generator and a
    ''' fresh folder.
    ''' </summary>
    Private ReadOnly mGerador As New ClsGeraXML

    Public Sub New()
        Directory.CreateDirectory(mPasta)
        ' Recreates the folder the log file sits in. SemPastaDoLogOArquivoAindaEGravado removes
        ' it, and later tests read the log there.
        Directory.CreateDirectory("C:")
        ' Set without a trailing backslash; CaminhoArquivoTerminaComUmaBarra shows the property
        ' appends one.
        mGerador.CaminhoArquivo = mPasta
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Recursive, so every file a test wrote goes with the folder.
        Directory.Delete(mPasta, True)
    End Sub

    ''' <summary>
    ''' Returns bare file names, so assertions compare against names like S2200_ID9.xml rather than
    ''' full paths.
    ''' </summary>
    Private Function Arquivos() As String()
        Return Directory.GetFiles(mPasta).Select(Function(f) Path.GetFileName(f)).ToArray()
    End Function

    Private Function Carrega(ByVal nome As String) As XmlDocument
        Dim doc As New XmlDocument
        doc.Load(Path.Combine(mPasta, nome))
        Return doc
    End Function

    ''' <summary>
    ''' Unprefixed XPath names match only elements in no namespace. Prefix e is therefore bound to
    ''' whatever namespace the loaded root uses, so one query fits any event, and l is bound to the
    ''' batch namespace.
    ''' </summary>
    Private Function Nomes(ByVal doc As XmlDocument) As XmlNamespaceManager
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("e", doc.DocumentElement.NamespaceURI)
        ns.AddNamespace("l", NsLote)
        Return ns
    End Function

    ''' <summary>
    ''' Each row pairs a file type with the event code expected as the file-name prefix and the root
    ''' class it serializes.
    ''' </summary>
    <Theory>
    <InlineData(Tipo.EvtAdmissao, "S2200", GetType(ns_evtAdmissao.eSocial))>
    <InlineData(Tipo.EvtAdmPrelim, "S2190", GetType(ns_evtAdmPrelim.eSocial))>
    <InlineData(Tipo.EvtAfastTemp, "S2230", GetType(ns_evtAfastTemp.eSocial))>
    <InlineData(Tipo.EvtAltCadastral, "S2205", GetType(ns_evtAltCadastral.eSocial))>
    <InlineData(Tipo.EvtAltContratual, "S2206", GetType(ns_evtAltContratual.eSocial))>
    <InlineData(Tipo.EvtCAT, "S2210", GetType(ns_evtCAT.eSocial))>
    <InlineData(Tipo.EvtComProd, "S1260", GetType(ns_evtComProd.eSocial))>
    <InlineData(Tipo.EvtContratAvNP, "S1270", GetType(ns_evtContratAvNP.eSocial))>
    <InlineData(Tipo.EvtDeslig, "S2299", GetType(ns_evtDeslig.eSocial))>
    <InlineData(Tipo.EvtExclusao, "S3000", GetType(ns_evtExclusao.eSocial))>
    <InlineData(Tipo.EvtExpRisco, "S2240", GetType(ns_evtExpRisco.eSocial))>
    <InlineData(Tipo.EvtFechaEvPer, "S1299", GetType(ns_evtFechaEvPer.eSocial))>
    <InlineData(Tipo.EvtInfoComplPer, "S1280", GetType(ns_evtInfoComplPer.eSocial))>
    <InlineData(Tipo.EvtInfoEmpregador, "S1000", GetType(ns_evtInfoEmpregador.eSocial))>
    <InlineData(Tipo.EvtMonit, "S2220", GetType(ns_evtMonit.eSocial))>
    <InlineData(Tipo.EvtPgtos, "S1210", GetType(ns_evtPgtos.eSocial))>
    <InlineData(Tipo.EvtReabreEvPer, "S1298", GetType(ns_evtReabreEvPer.eSocial))>
    <InlineData(Tipo.EvtReintegr, "S2298", GetType(ns_evtReintegr.eSocial))>
    <InlineData(Tipo.EvtRemun, "S1200", GetType(ns_evtRemun.eSocial))>
    <InlineData(Tipo.EvtRmnRPPS, "S1202", GetType(ns_evtRmnRPPS.eSocial))>
    <InlineData(Tipo.EvtTabEstab, "S1005", GetType(ns_evtTabEstab.eSocial))>
    <InlineData(Tipo.EvtTabLotacao, "S1020", GetType(ns_evtTabLotacao.eSocial))>
    <InlineData(Tipo.EvtTabProcesso, "S1070", GetType(ns_evtTabProcesso.eSocial))>
    <InlineData(Tipo.EvtTabRubrica, "S1010", GetType(ns_evtTabRubrica.eSocial))>
    <InlineData(Tipo.EvtTSVAltContr, "S2306", GetType(ns_evtTSVAltContr.eSocial))>
    <InlineData(Tipo.EvtTSVInicio, "S2300", GetType(ns_evtTSVInicio.eSocial))>
    <InlineData(Tipo.EvtTSVTermino, "S2399", GetType(ns_evtTSVTermino.eSocial))>
    <InlineData(Tipo.EvtBenPrRP, "S1207", GetType(ns_evtBenPrRP.eSocial))>
    <InlineData(Tipo.EvtCdBenefIn, "S2400", GetType(ns_evtCdBenefIn.eSocial))>
    <InlineData(Tipo.EvtCdBenefAlt, "S2405", GetType(ns_evtCdBenefAlt.eSocial))>
    <InlineData(Tipo.EvtCdBenIn, "S2410", GetType(ns_evtCdBenIn.eSocial))>
    <InlineData(Tipo.EvtCdBenAlt, "S2416", GetType(ns_evtCdBenAlt.eSocial))>
    <InlineData(Tipo.EvtCdBenterm, "S2420", GetType(ns_evtCdBenTerm.eSocial))>
    <InlineData(Tipo.EvtReativBen, "S2418", GetType(ns_evtReativBen.eSocial))>
    <InlineData(Tipo.EvtCessao, "S2231", GetType(ns_evtCessao.eSocial))>
    Public Sub CadaEventoGravaSeuArquivoPeloId(ByVal tipo As Tipo, ByVal codigo As String, ByVal raiz As Type)
        ' Strips the ZalteNix.ns_ prefix from the type's namespace. For example
        ' ns_evtTabLotacao.eSocial yields evtTabLotacao, which is both the root's property name
        ' and the child element's local name.
        Dim nomeEvento As String = raiz.Namespace.Substring("ZalteNix.ns_".Length)
        Dim evento As Object = Activator.CreateInstance(raiz)
        ' Late-bound lookup of the event property by name, then of its Id. This lets one test body
        ' set the Id on every root type.
        CallByName(evento, nomeEvento, CallType.Get).Id = "idA1"
        ' The expected name is the code, an underscore and the Id upper-cased: S1020 with idA1
        ' gives S1020_IDA1.xml.
        Dim nome As String = codigo & "_IDA1.xml"

        ' Zero is the success result; the folder must then hold exactly this one file.
        Assert.Equal(0, mGerador.GerarArquivo(tipo, evento))
        Assert.Equal({nome}, Arquivos())
        Dim doc As XmlDocument = Carrega(nome)
        Assert.Equal("eSocial", doc.DocumentElement.LocalName)
        ' Every event root lives in a namespace built from the event name and v_S_01_00_00.
        Assert.Equal("http://www.esocial.gov.br/schema/evt/" & nomeEvento & "/v_S_01_00_00", doc.DocumentElement.NamespaceURI)
        Assert.Equal("idA1", doc.DocumentElement(nomeEvento, doc.DocumentElement.NamespaceURI).GetAttribute("Id"))

        ' Keeps the first output, then deletes the file. The test then requires GerarLote on an
        ' event type to write the same name and identical text, with protocol P1 playing no part.
        Dim primeiro As String = File.ReadAllText(Path.Combine(mPasta, nome))
        File.Delete(Path.Combine(mPasta, nome))
        Assert.Equal(0, mGerador.GerarLote(tipo, evento, "P1"))
        Assert.Equal({nome}, Arquivos())
        Assert.Equal(primeiro, File.ReadAllText(Path.Combine(mPasta, nome)))
    End Sub

    <Fact>
    Public Sub RemuneracaoNaoGravaBlocosOpcionaisNaoPreenchidos()
        Dim evento As New ns_evtRemun.eSocial
        evento.evtRemun.Id = "ID4"
        ' Only matricula is filled at both the current-period and prior-period levels. Every other
        ' optional block is left as each class creates it.
        Dim atual As New ns_evtRemun.EvtRemunDmDevIdeEstabLot With {.remunPerApur = {New ns_evtRemun.EvtRemunDmDevIdeEstabLotRemunPerApur With {.matricula = "M1"}}}
        Dim anterior As New ns_evtRemun.EvtRemunDmDevIdeADCIdePeriodoIdeEstabLot With {.remunPerAnt = {New ns_evtRemun.EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAnt With {.matricula = "M1"}}}
        evento.evtRemun.dmDev = {New ns_evtRemun.EvtRemunDmDev With {.ideDmDev = "D1", .infoPerApur = {atual},
            .infoPerAnt = {New ns_evtRemun.EvtRemunDmDevIdeADC With {.idePeriodo = {New ns_evtRemun.EvtRemunDmDevIdeADCIdePeriodo With {.ideEstabLot = {anterior}}}}}}}

        Assert.Equal(0, mGerador.GerarArquivo(Tipo.EvtRemun, evento))
        Dim doc As XmlDocument = Carrega("S1200_ID4.xml")
        Dim ns As XmlNamespaceManager = Nomes(doc)
        ' One matricula from each level: infoPerApur and infoPerAnt both reach the file.
        Assert.Equal(2, doc.SelectNodes("//e:matricula", ns).Count)
        ' Blocks never filled must be absent, not written as empty elements.
        Assert.Null(doc.SelectSingleNode("//e:infoComplCont", ns))
        Assert.Null(doc.SelectSingleNode("//e:infoAgNocivo", ns))
    End Sub

    <Fact>
    Public Sub CriadoComoComGravaPelaInterface()
        ' Created through its ProgID, as a COM client would, and then used only through
        ' IClsGeraXML.
        Dim objeto As Object = CreateObject("ZalteNix.ClsGeraXML")
        objeto.CaminhoArquivo = mPasta
        Dim gerador As IClsGeraXML = objeto
        Dim evento As New ns_evtAdmissao.eSocial
        evento.evtAdmissao.Id = "ID9"

        Assert.Equal(0, gerador.GerarArquivo(Tipo.EvtAdmissao, evento))
        Assert.Equal({"S2200_ID9.xml"}, Arquivos())
    End Sub

    <Fact>
    Public Sub DesligamentoLevaOEmpregadorAoArquivoEGravaOCodigoNoLog()
        Dim evento As New ns_evtDeslig.eSocial
        evento.evtDeslig.Id = "ID2"
        ' Assigned straight through ideEmpregador, so that group already exists on a new event.
        evento.evtDeslig.ideEmpregador.nrInsc = "12345678"

        Assert.Equal(0, mGerador.GerarArquivo(Tipo.EvtDeslig, evento))
        Dim doc As XmlDocument = Carrega("S2299_ID2.xml")
        Assert.Equal("12345678", doc.SelectSingleNode("/e:eSocial/e:evtDeslig/e:ideEmpregador/e:nrInsc", Nomes(doc)).InnerText)
        ' Each log line is a bracketed yyyy/MM/dd HH:mm:ss stamp, a colon, then the event code and
        ' a line break.
        Assert.Matches("\[\d{4}/\d{2}/\d{2} \d{2}:\d{2}:\d{2}\]: S2299\r?\n", File.ReadAllText("C:\logHgera.txt"))
    End Sub

    <Fact>
    Public Sub SemPastaDoLogOArquivoAindaEGravado()
        ' With the log's folder gone, the event file must still be written and the result must
        ' still be zero.
        Directory.Delete("C:", True)
        Dim evento As New ns_evtDeslig.eSocial
        evento.evtDeslig.Id = "ID2"

        Assert.Equal(0, mGerador.GerarArquivo(Tipo.EvtDeslig, evento))
        Assert.Equal({"S2299_ID2.xml"}, Arquivos())
    End Sub

    <Fact>
    Public Sub LoteDeEnvioLevaOEventoEGravaOProtocoloNoLog()
        Dim evento As New ns_evtInfoEmpregador.eSocial
        evento.evtInfoEmpregador.Id = "ID3"
        mGerador.GerarArquivo(Tipo.EvtInfoEmpregador, evento)
        Dim lote As New NS_EnvioLoteEventos.eSocial
        ' The S1000 document is wrapped as the Any content of a batch evento carrying the same Id.
        lote.envioLoteEventos.eventos = {New NS_EnvioLoteEventos.TArquivoEsocial With {.Id = "ID3", .Any = Carrega("S1000_ID3.xml").DocumentElement}}
        ' Removed so that afterwards the folder holds only the batch file.
        File.Delete(Path.Combine(mPasta, "S1000_ID3.xml"))

        ' Sending batches are named by the protocol in upper case: abc123 becomes ABC123.xml, and
        ' ABC123 is what the log records.
        Assert.Equal(0, mGerador.GerarLote(Tipo.ComEnvioLoteEventos, lote, "abc123"))
        Assert.Equal({"ABC123.xml"}, Arquivos())
        Dim doc As XmlDocument = Carrega("ABC123.xml")
        Dim ns As XmlNamespaceManager = Nomes(doc)
        ns.AddNamespace("s1000", "http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")
        ' The path crosses from the batch namespace into the event's own namespace inside evento,
        ' so the event element survives intact.
        Assert.NotNull(doc.SelectSingleNode("/l:eSocial/l:envioLoteEventos/l:eventos/l:evento[@Id='ID3']/s1000:eSocial/s1000:evtInfoEmpregador[@Id='ID3']", ns))
        Assert.Contains("]: ABC123" & vbNewLine, File.ReadAllText("C:\logHgera.txt"))
    End Sub

    <Fact>
    Public Sub ConsultaDeLoteGravaOProtocoloComoVeio()
        Dim consulta As New NS_ConsultaLoteEventos.eSocialConsultaLoteEventos With {.protocoloEnvio = "p123"}

        ' Unlike a sending batch, a query keeps the protocol's case: p123 stays p123.xml.
        Assert.Equal(0, mGerador.GerarLote(Tipo.ComConsultaLoteEventos, consulta, "p123"))
        Assert.Equal({"p123.xml"}, Arquivos())
        Dim doc As XmlDocument = Carrega("p123.xml")
        Dim ns As XmlNamespaceManager = Nomes(doc)
        ns.AddNamespace("c", "http://www.esocial.gov.br/schema/lote/eventos/envio/consulta/retornoProcessamento/v1_0_0")
        ' The query root is in no namespace, while protocoloEnvio is in the query namespace.
        Assert.Equal("p123", doc.SelectSingleNode("/eSocialConsultaLoteEventos/c:protocoloEnvio", ns).InnerText)
    End Sub

    <Fact>
    Public Sub SemEventoSemProtocoloOuSemEscritorNadaEGravado()
        ' A Nothing event returns 1. A blank or whitespace-only protocol returns -1 for both batch
        ' types. EvtCS returns 0 yet writes nothing.
        Assert.Equal(1, mGerador.GerarArquivo(Tipo.EvtAdmissao, Nothing))
        Assert.Equal(-1, mGerador.GerarLote(Tipo.ComEnvioLoteEventos, New NS_EnvioLoteEventos.eSocial, " "))
        Assert.Equal(-1, mGerador.GerarLote(Tipo.ComConsultaLoteEventos, New NS_ConsultaLoteEventos.eSocialConsultaLoteEventos, ""))
        Assert.Equal(0, mGerador.GerarArquivo(Tipo.EvtCS, New Object))
        Assert.Empty(Arquivos())
    End Sub

    <Fact>
    Public Sub LoteDeEnvioSemPastaDevolveONumeroDoErro()
        mGerador.CaminhoArquivo = Path.Combine(mPasta, "falta")

        ' A missing target folder returns 76, the Visual Basic "path not found" error number,
        ' instead of throwing.
        Assert.Equal(76, mGerador.GerarLote(Tipo.ComEnvioLoteEventos, New NS_EnvioLoteEventos.eSocial, "p1"))
    End Sub

    <Fact>
    Public Sub EventoDeOutroTipoLancaInvalidCast()
        ' A root that does not match the chosen type throws InvalidCastException rather than
        ' returning a code.
        Assert.Throws(Of InvalidCastException)(Function() mGerador.GerarArquivo(Tipo.EvtAdmissao, New ns_evtDeslig.eSocial))
        Assert.Throws(Of InvalidCastException)(Function() mGerador.GerarArquivo(Tipo.EvtTabEstab, New ns_evtDeslig.eSocial))
    End Sub

    <Fact>
    Public Sub CaminhoArquivoTerminaComUmaBarra()
        mGerador.CaminhoArquivo = "D:\out"
        Assert.Equal("D:\out\", mGerador.CaminhoArquivo)
        ' A path already ending in a backslash is left alone, not doubled.
        mGerador.CaminhoArquivo = "x\"
        Assert.Equal("x\", mGerador.CaminhoArquivo)
    End Sub
End Class
