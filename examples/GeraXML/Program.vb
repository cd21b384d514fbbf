Imports System.IO
Imports System.Xml
Imports ZalteNix

''' <summary>
''' A caller of ZalteNix, as a COM client would be: GeraXML &lt;folder&gt; &lt;event Id&gt; &lt;protocol id&gt;
''' writes an S-1000 event file, then sends that event in a batch, printing each return code.
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        Dim gerador As Object = CreateObject("ZalteNix.ClsGeraXML")
        gerador.CaminhoArquivo = args(0)
        ' The writers need the folder to exist.
        Directory.CreateDirectory(args(0))

        Dim evento As New ns_evtInfoEmpregador.eSocial
        evento.evtInfoEmpregador.Id = args(1)
        Console.WriteLine(gerador.GerarArquivo(ClsGeraXML.hTipoArquivoXSD.EvtInfoEmpregador, evento))

        Dim arquivo As New XmlDocument
        arquivo.Load(Path.Combine(args(0), "S1000_" & args(1).ToUpper & ".xml"))
        Dim lote As New NS_EnvioLoteEventos.eSocial
        lote.envioLoteEventos.eventos = {New NS_EnvioLoteEventos.TArquivoEsocial With {.Id = args(1), .Any = arquivo.DocumentElement}}
        Console.WriteLine(gerador.GerarLote(ClsGeraXML.hTipoArquivoXSD.ComEnvioLoteEventos, lote, args(2)))
    End Sub
End Module
