' Turns event objects of many eSocial classes into .xml files in one output folder and reports the
' outcome as an integer. Callers set CaminhoArquivo first. They then call GerarArquivo for a
' single event, or GerarLote for the lot send and query types. Both entry points go through
' fGerarArquivo, which rejects a lot type that has no protocol ID and then picks one writer per
' hTipoArquivoXSD value. Each event writer casts the object to its own eSocial class, returns 1
' for Nothing, and writes "<form code>_<upper-case Id>.xml"; the lot writers name the file after
' the protocol ID instead. Some writers also append a line to a log through gravaLog.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO


''' <summary>
''' With ClassInterfaceType.None, COM generates no class interface for this class, so COM callers
''' reach it through the IClsGeraXML interface it implements.
''' </summary>
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
Public Class ClsGeraXML
    Implements IClsGeraXML
    'Enumerações Públicas 
    Public Enum hTipoArquivoXSD
        EvtAdmissao = 0
        EvtAdmPrelim = 1
        EvtAfastTemp = 2
        EvtAltCadastral = 3
        EvtAltContratual = 4
        EvtAqProd = 5
        EvtAvPrevio = 6
        EvtBasesTrab = 7
        EvtCAT = 9
        EvtComProd = 10
        EvtContratAvNP = 11
        EvtContrSindPatr = 12
        EvtCS = 13
        EvtDeslig = 14
        EvtExclusao = 15
        EvtExpRisco = 16
        EvtFechaEvPer = 17
        EvtInfoComplPer = 18
        EvtInfoEmpregador = 19
        EvtInsApo = 20
        EvtIrrf = 21
        EvtIrrfBenef = 22
        EvtMonit = 23
        EvtPgtos = 24
        EvtReabreEvPer = 26
        EvtReintegr = 27
        EvtRemun = 28
        EvtRmnRPPS = 29
        EvtTabAmbiente = 31
        EvtTabCargo = 32
        EvtTabEstab = 33
        EvtTabFuncao = 34
        EvtTabHorTur = 35
        EvtTabLotacao = 36
        EvtTabOperPort = 37
        EvtTabProcesso = 38
        EvtTabRubrica = 39
        EvtTSVAltContr = 40
        EvtTSVInicio = 41
        EvtTSVTermino = 42
        EvtTabCarreira = 43
        EvtBenPrRP = 44
        EvtCdBenPrRP = 45
        EvtTotConting = 46
        EvtConvInterm = 47
        EvtCdBenefIn = 48
        EvtCdBenefAlt = 49
        EvtCdBenIn = 50
        EvtCdBenAlt = 51
        EvtCdBenterm = 52
        EvtReativBen = 53
        EvtCessao = 54



        ''' <summary>
        ''' These are the only two types that fGerarArquivo requires a non-blank protocol ID for.
        ''' They are also the only ones whose output file is named after that ID and not after the
        ''' event's Id.
        ''' </summary>
        ComEnvioLoteEventos = 100
        ComConsultaLoteEventos = 101
    End Enum






    ''' <summary>
    ''' Output folder, stored with a trailing backslash once it has been set through CaminhoArquivo.
    ''' Every writer prepends it to the file name unchanged. If it was never set, it is Nothing, VB
    ''' concatenation treats it as empty, and the file is created relative to the process's current
    ''' directory.
    ''' </summary>
    Private mCaminhoArquivo As String
    ''' <summary>
    ''' Must be set before any Gerar call, because the writers read the backing field directly and
    ''' never check it.
    ''' </summary>
    Public Property CaminhoArquivo() As String
        Get
            Return mCaminhoArquivo
        End Get
        Set(ByVal value As String)
            ' Ensures the folder ends with a separator, so the writers can append a file name
            ' directly. For example, "C:\saida" becomes "C:\saida\", while "C:\saida\" is stored
            ' as given.
            If Right(value, 1) <> "\" Then
                value = value & "\"
            End If
            mCaminhoArquivo = value
        End Set
    End Property




    'Gera arquivo de lote que será enviado
    Public Function GerarLote(ByVal pTipoEvento As hTipoArquivoXSD, ByVal pEvento As Object, ByVal pProtocoloID As String) As Integer Implements IClsGeraXML.GerarLote
        'Retorno: Caso severifique algum erro retorna <> 0
        'pEvento: É o componente XSD do evento que será gerado
        'pProtocoloID: É o protocoloID (aaaammddhhmmssnnnnnnn) - Coluna LgarqnomeEnvio da PAC082
        Return fGerarArquivo(pTipoEvento, pEvento, pProtocoloID)
    End Function



    'Gera arquivo que será enviado
    Public Function GerarArquivo(ByVal pTipoEvento As hTipoArquivoXSD, ByVal pEvento As Object) As Integer Implements IClsGeraXML.GerarArquivo
        'Retorno: Caso severifique algum erro retorna <> 0
        'pEvento: É o componente XSD do evento que será gerado
        Return fGerarArquivo(pTipoEvento, pEvento, "")
    End Function


    ''' <summary>
    ''' Shared body of GerarLote and GerarArquivo. It returns -1 when a lot type has a blank
    ''' protocol ID. Otherwise it returns whatever the chosen writer returns: 0 when the file was
    ''' written, 1 when pEvento is Nothing, or, for the lot send, Err.Number after a caught failure.
    ''' Exceptions from the other writers reach the caller.
    ''' </summary>
    Private Function fGerarArquivo(ByVal pTipoEvento As hTipoArquivoXSD, ByVal pEvento As Object, ByVal pProtocoloID As String) As Integer
        'Retorno: Caso severifique algum erro retorna <> 0
        'pEvento: É o componente XSD do evento que será gerado
        If (pTipoEvento = hTipoArquivoXSD.ComConsultaLoteEventos Or pTipoEvento = hTipoArquivoXSD.ComEnvioLoteEventos) AndAlso pProtocoloID.Trim = "" Then
            Return -1
        End If

        ' Each case hands pEvento to the writer for that type. The writer casts it to one specific
        ' eSocial class, so the enum value and the object's class must match, or the cast fails
        ' inside the writer.
        Select Case pTipoEvento
            Case hTipoArquivoXSD.EvtAdmissao : Return f001EvtAdmissao(pEvento)
            Case hTipoArquivoXSD.EvtAdmPrelim : Return f002EvtAdmPrelim(pEvento)
            Case hTipoArquivoXSD.EvtAfastTemp : Return f003EvtAfastTemp(pEvento)
            Case hTipoArquivoXSD.EvtAltCadastral : Return f004EvtAltCadastral(pEvento)
            Case hTipoArquivoXSD.EvtAltContratual : Return f005EvtAltContratual(pEvento)
            Case hTipoArquivoXSD.EvtCAT : Return f010EvtCAT(pEvento)
            Case hTipoArquivoXSD.EvtComProd : Return f011EvtComProd(pEvento)
            Case hTipoArquivoXSD.EvtContratAvNP : Return f012EvtContratAvNP(pEvento)
            Case hTipoArquivoXSD.EvtDeslig : Return f015EvtDeslig(pEvento)
            Case hTipoArquivoXSD.EvtExclusao : Return f016EvtExclusao(pEvento)
            Case hTipoArquivoXSD.EvtExpRisco : Return f017EvtExpRisco(pEvento)
            Case hTipoArquivoXSD.EvtFechaEvPer : Return f018EvtFechaEvPer(pEvento)
            Case hTipoArquivoXSD.EvtInfoComplPer : Return f019EvtInfoComplPer(pEvento)
            Case hTipoArquivoXSD.EvtInfoEmpregador : Return f020EvtInfoEmpregador(pEvento)
            Case hTipoArquivoXSD.EvtMonit : Return f024EvtMonit(pEvento)
            Case hTipoArquivoXSD.EvtPgtos : Return f025EvtPgtos(pEvento)
            Case hTipoArquivoXSD.EvtReabreEvPer : Return f027EvtReabreEvPer(pEvento)
            Case hTipoArquivoXSD.EvtReintegr : Return f028EvtReintegr(pEvento)
            Case hTipoArquivoXSD.EvtRemun : Return f029EvtRemun(pEvento)
            Case hTipoArquivoXSD.EvtRmnRPPS : Return f030EvtRmnRPPS(pEvento)
            Case hTipoArquivoXSD.EvtTabEstab : Return f034EvtTabEstab(pEvento)
            Case hTipoArquivoXSD.EvtTabLotacao : Return f037EvtTabLotacao(pEvento)
            Case hTipoArquivoXSD.EvtTabProcesso : Return f039EvtTabProcesso(pEvento)
            Case hTipoArquivoXSD.EvtTabRubrica : Return f040EvtTabRubrica(pEvento)
            Case hTipoArquivoXSD.EvtTSVAltContr : Return f041EvtTSVAltContr(pEvento)
            Case hTipoArquivoXSD.EvtTSVInicio : Return f042EvtTSVInicio(pEvento)
            Case hTipoArquivoXSD.EvtTSVTermino : Return f043EvtTSVTermino(pEvento)
            Case hTipoArquivoXSD.EvtBenPrRP : Return f045EvtBenPrRP(pEvento)
            Case hTipoArquivoXSD.EvtCdBenefIn : Return f048evtCdBenefIn(pEvento)
            Case hTipoArquivoXSD.EvtCdBenefAlt : Return f049evtCdBenefAlt(pEvento)
            Case hTipoArquivoXSD.EvtCdBenIn : Return f050evtCdBenIn(pEvento)
            Case hTipoArquivoXSD.EvtCdBenAlt : Return f051evtCdBenAlt(pEvento)
            Case hTipoArquivoXSD.EvtCdBenterm : Return f052evtCdBenterm(pEvento)
            Case hTipoArquivoXSD.EvtReativBen : Return f053evtReativBen(pEvento)
            Case hTipoArquivoXSD.EvtCessao : Return f054evtCessao(pEvento)

            ' Only the lot writers receive the protocol ID, because it becomes their file name.
            Case hTipoArquivoXSD.ComEnvioLoteEventos : Return fEnvioLoteEventos(pEvento, pProtocoloID)
            Case hTipoArquivoXSD.ComConsultaLoteEventos : Return fConsultaLoteEventos(pEvento, pProtocoloID)


            ' These cases and the ones below run no code. Control leaves the Select and the
            ' function ends without a Return, so the caller receives the Integer default of 0 and
            ' no file is created. An integer that matches no case at all ends the same way.
            Case hTipoArquivoXSD.EvtAqProd
            Case hTipoArquivoXSD.EvtAvPrevio
            Case hTipoArquivoXSD.EvtBasesTrab


            Case hTipoArquivoXSD.EvtContrSindPatr
            Case hTipoArquivoXSD.EvtCS
            Case hTipoArquivoXSD.EvtInsApo
            Case hTipoArquivoXSD.EvtIrrf
            Case hTipoArquivoXSD.EvtIrrfBenef

            Case hTipoArquivoXSD.EvtTabAmbiente
            Case hTipoArquivoXSD.EvtTabCargo

            Case hTipoArquivoXSD.EvtTabFuncao
            Case hTipoArquivoXSD.EvtTabHorTur
            Case hTipoArquivoXSD.EvtTabOperPort
            Case hTipoArquivoXSD.EvtTabCarreira

            Case hTipoArquivoXSD.EvtCdBenPrRP
            Case hTipoArquivoXSD.EvtTotConting
            Case hTipoArquivoXSD.EvtConvInterm
        End Select

    End Function
    ''' <summary>
    ''' Appends one timestamped line to a log file at a fixed path, independent of CaminhoArquivo.
    ''' Any exception, such as a denied write, is caught and discarded, so logging never changes a
    ''' writer's result.
    ''' </summary>
    Public Sub gravaLog(ByVal pS As String)
        Dim sr As StreamWriter
        Try
            ' The True argument opens the file in append mode, creating it if it is missing, so
            ' earlier lines are kept.
            sr = New StreamWriter("C:\logHgera.txt", True)
            ' "hh" is the 12-hour hour with no AM/PM marker, so an entry at 13:05:09 is written as
            ' "[2024/03/01 01:05:09]: S2299". The line ends with vbNewLine.
            sr.Write("[" & Now.ToString("yyyy/MM/dd hh:mm:ss") & "]: " & pS & vbNewLine)
            sr.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Template that every per-event writer below repeats with its own class and form code. The
    ''' steps are: cast the object, return 1 for Nothing, serialize to
    ''' "&lt;folder&gt;&lt;code&gt;_&lt;ID&gt;.xml", and return 0. Cast, file-open and serialization
    ''' exceptions are not caught here and propagate through GerarArquivo to the caller.
    ''' </summary>
    Private Function f001EvtAdmissao(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtAdmissao.eSocial

        ' Form code that becomes the file-name prefix. It is already upper case, so ToUpper leaves
        ' it unchanged.
        lType = "S2200"
        ' Implicit conversion from Object. If pEvento holds an object of another class, an
        ' InvalidCastException is raised here, before any file is touched.
        lEvento = pEvento

        ' A Nothing event returns 1 and creates no file.
        If lEvento Is Nothing Then
            Return 1
        Else
            ' The serializer is built from the runtime type of the object. A subclass instance is
            ' therefore serialized with its own members.
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            ' The evtAdmissao child and its Id must both be set, or a NullReferenceException is
            ' raised here. For example, Id "id123" in folder "C:\out\" gives
            ' "C:\out\S2200_ID123.xml". StreamWriter opens without append, so writing an event
            ' with the same Id replaces the earlier file.
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtAdmissao.Id.ToUpper & ".xml") 'precisa especificar o diretorio onde será gravado o arquivo, porém o diretório deve existir.
                ' The file is created before serialization starts. If Serialize throws, Using
                ' still closes the stream, and a truncated file stays on disk while the exception
                ' propagates.
                serializador.Serialize(sw, lEvento)
            End Using
            ' 0 signals that the file was written.
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao, using ns_evtAdmPrelim.eSocial and its evtAdmPrelim.Id. Id
    ''' "ab1" gives "S2190_AB1.xml".
    ''' </summary>
    Private Function f002EvtAdmPrelim(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtAdmPrelim.eSocial

        lType = "S2190"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtAdmPrelim.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtAfastTemp.eSocial. The name comes from
    ''' evtAfastTemp.Id, giving "S2230_&lt;ID&gt;.xml".
    ''' </summary>
    Private Function f003EvtAfastTemp(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtAfastTemp.eSocial

        lType = "S2230"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtAfastTemp.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtAltCadastral.eSocial. The file is
    ''' "S2205_&lt;evtAltCadastral.Id upper-cased&gt;.xml".
    ''' </summary>
    Private Function f004EvtAltCadastral(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtAltCadastral.eSocial

        lType = "S2205"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtAltCadastral.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtAltContratual.eSocial. It writes
    ''' "S2206_&lt;ID&gt;.xml" from evtAltContratual.Id.
    ''' </summary>
    Private Function f005EvtAltContratual(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtAltContratual.eSocial

        lType = "S2206"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtAltContratual.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtCAT.eSocial. It writes "S2210_&lt;ID&gt;.xml" from
    ''' evtCAT.Id.
    ''' </summary>
    Private Function f010EvtCAT(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtCAT.eSocial

        lType = "S2210"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtCAT.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtComProd.eSocial. It writes "S1260_&lt;ID&gt;.xml"
    ''' from evtComProd.Id.
    ''' </summary>
    Private Function f011EvtComProd(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtComProd.eSocial

        lType = "S1260"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtComProd.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtContratAvNP.eSocial. It writes
    ''' "S1270_&lt;ID&gt;.xml" from evtContratAvNP.Id.
    ''' </summary>
    Private Function f012EvtContratAvNP(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtContratAvNP.eSocial

        lType = "S1270"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtContratAvNP.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtDeslig.eSocial, writing "S2299_&lt;ID&gt;.xml".
    ''' Unlike the other event writers, it also records a log line after serializing.
    ''' </summary>
    Private Function f015EvtDeslig(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtDeslig.eSocial

        lType = "S2299"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtDeslig.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
                ' Logged while the file is still open, after serialization has finished. Only the
                ' form code is logged, not the Id, so separate writes of this type produce
                ' identical log text apart from the time.
                gravaLog(lType.ToUpper)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtExclusao.eSocial. It writes "S3000_&lt;ID&gt;.xml"
    ''' from evtExclusao.Id.
    ''' </summary>
    Private Function f016EvtExclusao(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtExclusao.eSocial

        lType = "S3000"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtExclusao.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtExpRisco.eSocial. It writes "S2240_&lt;ID&gt;.xml"
    ''' from evtExpRisco.Id.
    ''' </summary>
    Private Function f017EvtExpRisco(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtExpRisco.eSocial

        lType = "S2240"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtExpRisco.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtFechaEvPer.eSocial. It writes "S1299_&lt;ID&gt;.xml"
    ''' from evtFechaEvPer.Id.
    ''' </summary>
    Private Function f018EvtFechaEvPer(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtFechaEvPer.eSocial

        lType = "S1299"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtFechaEvPer.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtInfoComplPer.eSocial. It writes
    ''' "S1280_&lt;ID&gt;.xml" from evtInfoComplPer.Id.
    ''' </summary>
    Private Function f019EvtInfoComplPer(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtInfoComplPer.eSocial

        lType = "S1280"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtInfoComplPer.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtInfoEmpregador.eSocial. It writes
    ''' "S1000_&lt;ID&gt;.xml" from evtInfoEmpregador.Id.
    ''' </summary>
    Private Function f020EvtInfoEmpregador(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtInfoEmpregador.eSocial

        lType = "S1000"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtInfoEmpregador.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtMonit.eSocial. It writes "S2220_&lt;ID&gt;.xml" from
    ''' evtMonit.Id.
    ''' </summary>
    Private Function f024EvtMonit(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtMonit.eSocial

        lType = "S2220"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtMonit.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtPgtos.eSocial. It writes "S1210_&lt;ID&gt;.xml" from
    ''' evtPgtos.Id.
    ''' </summary>
    Private Function f025EvtPgtos(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtPgtos.eSocial

        lType = "S1210"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtPgtos.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtReabreEvPer.eSocial. It writes
    ''' "S1298_&lt;ID&gt;.xml" from evtReabreEvPer.Id.
    ''' </summary>
    Private Function f027EvtReabreEvPer(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtReabreEvPer.eSocial

        lType = "S1298"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtReabreEvPer.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtReintegr.eSocial. It writes "S2298_&lt;ID&gt;.xml"
    ''' from evtReintegr.Id.
    ''' </summary>
    Private Function f028EvtReintegr(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtReintegr.eSocial

        lType = "S2298"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtReintegr.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtRemun.eSocial. It writes "S1200_&lt;ID&gt;.xml" from
    ''' evtRemun.Id.
    ''' </summary>
    Private Function f029EvtRemun(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtRemun.eSocial

        lType = "S1200"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtRemun.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtRmnRPPS.eSocial. It writes "S1202_&lt;ID&gt;.xml"
    ''' from evtRmnRPPS.Id.
    ''' </summary>
    Private Function f030EvtRmnRPPS(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtRmnRPPS.eSocial

        lType = "S1202"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtRmnRPPS.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same result as the other event writers for ns_evtTabEstab.eSocial, writing
    ''' "S1005_&lt;ID&gt;.xml". The only difference is that its body is wrapped in a Try block.
    ''' </summary>
    Private Function f034EvtTabEstab(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtTabEstab.eSocial

        lType = "S1005"
        ' The cast, open and serialize steps sit inside Try, but the Catch only rethrows, so
        ' callers see the same exceptions as from the other writers.
        Try
            lEvento = pEvento

            If lEvento Is Nothing Then
                Return 1
            Else
                Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
                Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtTabEstab.Id.ToUpper & ".xml")
                    serializador.Serialize(sw, lEvento)
                End Using
            End If
        Catch ex As Exception
            ' A bare Throw re-raises the original exception with its stack trace intact.
            Throw
        End Try
        ' Reached only when the file was written, because the Nothing case has already returned 1.
        Return 0

    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtTabLotacao.eSocial. It writes "S1020_&lt;ID&gt;.xml"
    ''' from evtTabLotacao.Id.
    ''' </summary>
    Private Function f037EvtTabLotacao(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtTabLotacao.eSocial

        lType = "S1020"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtTabLotacao.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtTabProcesso.eSocial. It writes
    ''' "S1070_&lt;ID&gt;.xml" from evtTabProcesso.Id.
    ''' </summary>
    Private Function f039EvtTabProcesso(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtTabProcesso.eSocial

        lType = "S1070"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtTabProcesso.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtTabRubrica.eSocial. It writes "S1010_&lt;ID&gt;.xml"
    ''' from evtTabRubrica.Id.
    ''' </summary>
    Private Function f040EvtTabRubrica(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtTabRubrica.eSocial

        lType = "S1010"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtTabRubrica.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtTSVAltContr.eSocial. It writes
    ''' "S2306_&lt;ID&gt;.xml" from evtTSVAltContr.Id.
    ''' </summary>
    Private Function f041EvtTSVAltContr(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtTSVAltContr.eSocial

        lType = "S2306"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtTSVAltContr.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtTSVInicio.eSocial. It writes "S2300_&lt;ID&gt;.xml"
    ''' from evtTSVInicio.Id.
    ''' </summary>
    Private Function f042EvtTSVInicio(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtTSVInicio.eSocial

        lType = "S2300"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtTSVInicio.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtTSVTermino.eSocial. It writes "S2399_&lt;ID&gt;.xml"
    ''' from evtTSVTermino.Id.
    ''' </summary>
    Private Function f043EvtTSVTermino(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtTSVTermino.eSocial

        lType = "S2399"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtTSVTermino.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtBenPrRP.eSocial. It writes "S1207_&lt;ID&gt;.xml"
    ''' from evtBenPrRP.Id.
    ''' </summary>
    Private Function f045EvtBenPrRP(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtBenPrRP.eSocial

        lType = "S1207"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtBenPrRP.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtCdBenefIn.eSocial. It writes "S2400_&lt;ID&gt;.xml"
    ''' from evtCdBenefIn.Id.
    ''' </summary>
    Private Function f048evtCdBenefIn(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtCdBenefIn.eSocial

        lType = "S2400"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtCdBenefIn.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtCdBenefAlt.eSocial. It writes "S2405_&lt;ID&gt;.xml"
    ''' from evtCdBenefAlt.Id.
    ''' </summary>
    Private Function f049evtCdBenefAlt(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtCdBenefAlt.eSocial

        lType = "S2405"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtCdBenefAlt.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtCdBenIn.eSocial. It writes "S2410_&lt;ID&gt;.xml"
    ''' from evtCdBenIn.Id.
    ''' </summary>
    Private Function f050evtCdBenIn(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtCdBenIn.eSocial

        lType = "S2410"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtCdBenIn.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtCdBenAlt.eSocial. It writes "S2416_&lt;ID&gt;.xml"
    ''' from evtCdBenAlt.Id.
    ''' </summary>
    Private Function f051evtCdBenAlt(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtCdBenAlt.eSocial

        lType = "S2416"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtCdBenAlt.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtCdBenTerm.eSocial. It writes "S2420_&lt;ID&gt;.xml"
    ''' from evtCdBenTerm.Id. VB is case-insensitive, so the differing letter case in the names
    ''' refers to the same identifiers.
    ''' </summary>
    Private Function f052evtCdBenterm(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtCdBenTerm.eSocial

        lType = "S2420"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtCdBenTerm.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtReativBen.eSocial. It writes "S2418_&lt;ID&gt;.xml"
    ''' from evtReativBen.Id.
    ''' </summary>
    Private Function f053evtReativBen(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtReativBen.eSocial

        lType = "S2418"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtReativBen.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Same steps as f001EvtAdmissao for ns_evtCessao.eSocial. It writes "S2231_&lt;ID&gt;.xml"
    ''' from evtCessao.Id.
    ''' </summary>
    Private Function f054evtCessao(ByVal pEvento As Object) As Integer
        Dim lType As String
        Dim lEvento As ns_evtCessao.eSocial

        lType = "S2231"
        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & lType.ToUpper & "_" & lEvento.evtCessao.Id.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Not reached from fGerarArquivo. It serializes the lot into a string, loads that into an
    ''' XmlDocument and rearranges nodes before saving. Each child N of
    ''' DocumentElement.FirstChild.LastChild has its first child W replaced by W's first and last
    ''' children, moved to the end of N. For example, N = [W[a,b], c] becomes [c, a, b]. Any
    ''' children between W's first and last are discarded together with W.
    ''' </summary>
    Private Function fEnvioLoteEventos_old(ByVal pEvento As Object, ByVal pProtocoloID As String) As Integer
        Dim lEvento As New NS_EnvioLoteEventos.eSocial
        Dim lDoc As New XmlDocument
        Try
            ' Replaces the empty instance created at the declaration with the caller's object,
            ' converted to NS_EnvioLoteEventos.eSocial.
            lEvento = pEvento

            If lEvento Is Nothing Then
                Return 1
            Else
1050:           Dim x As Short = 0
1051:
1052:           Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
1053:
1054:           Dim stream = New StringWriter()
1055:           serializador.Serialize(stream, lEvento)
1056:
1057:           lDoc.LoadXml(stream.ToString)
1058:           While x < lDoc.DocumentElement.FirstChild.LastChild.ChildNodes.Count
1059:               lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).AppendChild(lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).FirstChild.FirstChild)
1060:               lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).AppendChild(lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).FirstChild.LastChild)
1061:               lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).RemoveChild(lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).FirstChild)
1062:               x += 1
                End While

                ' Saves under the protocol ID exactly as passed, without upper-casing it.
                lDoc.Save(Me.mCaminhoArquivo & pProtocoloID & ".xml")

                Return 0
            End If
        Catch ex As Exception
            ' Errors are shown in a message box with the Erl() value, not returned. The function
            ' then ends without a Return, so the caller receives 0.
            MsgBox(Erl() & " - " & ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Writes the batch to &lt;folder&gt;&lt;protocol id in upper case&gt;.xml, e.g. "abc123" gives
    ''' "ABC123.xml". Unlike the event writers, the name has no form-code prefix. A failed write
    ''' returns its Err.Number instead, e.g. 76 when the folder is missing.
    ''' </summary>
    Private Function fEnvioLoteEventos(ByVal pEvento As Object, ByVal pProtocoloID As String) As Integer
        ' Everything from the cast to the write is inside Try, so none of this method's failures
        ' reach the caller as exceptions. Only gravaLog's own failures, which gravaLog swallows,
        ' are excluded.
        Try


            ' The conversion happens inside Try. An object of the wrong class is therefore caught,
            ' and under VB's error-number mapping for InvalidCastException the method returns 13,
            ' not an exception.
            Dim lEvento As NS_EnvioLoteEventos.eSocial = pEvento

            If lEvento Is Nothing Then
                Return 1
            End If

            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)

            ' No form-code prefix is used. The file name is the upper-cased protocol ID, replacing
            ' any earlier file with that name.
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & pProtocoloID.ToUpper & ".xml")
                serializador.Serialize(sw, lEvento)
                ' Logs the upper-cased protocol ID once serialization has finished, while the file
                ' is still open.
                gravaLog(pProtocoloID.ToUpper)
            End Using

        Catch ex As Exception
            Return Err.Number
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Not reached from fGerarArquivo. It follows the same plan as fEnvioLoteEventos_old,
    ''' serializing through an XmlWriter with explicit settings, rearranging the same nodes and
    ''' saving under the unmodified protocol ID.
    ''' </summary>
    Private Function fEnvioLoteEventos_teste(ByVal pEvento As Object, ByVal pProtocoloID As String) As Integer
        Dim lDoc As XmlDocument
        Try
            Dim lEvento As New NS_EnvioLoteEventos.eSocial
            lDoc = New XmlDocument
            lEvento = pEvento

            If lEvento Is Nothing Then
                Return 1
            Else
                Dim x As Short = 0

                Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)


                Dim xmlSettings As New XmlWriterSettings
                ' UnicodeEncoding(False, False) is little-endian UTF-16 with no byte-order mark.
                xmlSettings.Encoding = New System.Text.UnicodeEncoding(False, False)
                xmlSettings.Indent = False
                ' Unindented output that keeps the XML declaration.
                xmlSettings.OmitXmlDeclaration = False

                Using stringWriter As StringWriter = New StringWriter()


                    Using xmlWriter As XmlWriter = XmlWriter.Create(stringWriter, xmlSettings)

                        serializador.Serialize(xmlWriter, lEvento)


                        lDoc.LoadXml(xmlWriter.ToString)

                        While x < lDoc.DocumentElement.FirstChild.LastChild.ChildNodes.Count
                            lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).AppendChild(lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).FirstChild.FirstChild)
                            lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).AppendChild(lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).FirstChild.LastChild)
                            lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).RemoveChild(lDoc.DocumentElement.FirstChild.LastChild.ChildNodes(x).FirstChild)
                            x += 1
                        End While
                        ' Saved while both writers are still open, using the protocol ID as
                        ' passed.
                        lDoc.Save(Me.mCaminhoArquivo & pProtocoloID & ".xml")

                    End Using
                End Using

                Return 0
            End If
        Catch ex As Exception
            ' As in fEnvioLoteEventos_old, the error goes to a message box and the caller receives
            ' 0.
            MsgBox(Erl() & " - " & ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Serializes a query object of class NS_ConsultaLoteEventos.eSocialConsultaLoteEventos. It
    ''' returns 1 for Nothing and 0 after writing. Cast, file and serialization exceptions
    ''' propagate, unlike in fEnvioLoteEventos.
    ''' </summary>
    Private Function fConsultaLoteEventos(ByVal pEvento As Object, ByVal pProtocoloID As String) As Integer
        Dim lEvento As NS_ConsultaLoteEventos.eSocialConsultaLoteEventos

        lEvento = pEvento

        If lEvento Is Nothing Then
            Return 1
        Else
            Dim serializador As XmlSerializer = New XmlSerializer(lEvento.GetType)
            ' The name is the protocol ID as passed, with no prefix and no upper-casing. "abc123"
            ' gives "abc123.xml", where the lot send would write "ABC123.xml".
            Using sw As StreamWriter = New StreamWriter(Me.mCaminhoArquivo & pProtocoloID & ".xml")
                serializador.Serialize(sw, lEvento)
            End Using

            Return 0
        End If
    End Function

End Class
