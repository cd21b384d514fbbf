''' <summary>
''' The interface that COM clients reach ClsGeraXML through, since that class exposes no class
''' interface of its own. It holds the two writers and nothing else.
''' </summary>
Public Interface IClsGeraXML
    Function GerarLote(ByVal pTipoEvento As ClsGeraXML.hTipoArquivoXSD, ByVal pEvento As Object, ByVal pProtocoloID As String) As Integer

    Function GerarArquivo(ByVal pTipoEvento As ClsGeraXML.hTipoArquivoXSD, ByVal pEvento As Object) As Integer
End Interface
