Imports System.Net
Imports System.Net.Sockets
Imports DigiNet
Imports DigiNetWS

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for each test, so each test gets its own service on its own port and
''' a fresh log, and Dispose stops that service. Tests run one at a time because they all rewrite
''' the same My.Settings URL.
''' </summary>
Public Class clsDIGIREPTests
    Implements IDisposable

    ''' <summary>
    ''' The local service writes one line per web call here, and Chamadas counts those lines to
    ''' check which operations clsDIGIREP invoked.
    ''' </summary>
    Private ReadOnly log As New IO.StringWriter
    Private ReadOnly servico As srvDIGINETWS

    Public Sub New()
        Dim porta As Integer = PortaLivre()
        servico = New srvDIGINETWS(porta, log)
        ' Points the DigiNet web service client at the local service. This must be set before a
        ' clsDIGIREP is created.
        Global.DigiNet.My.MySettings.Default("DigiNet_wsvDIGINET_DigiNetWSService") = "http://localhost:" & porta & "/DigiNetWS/DigiNetWSService"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        servico.Parar()
    End Sub

    ''' <summary>
    ''' Binds port 0 so the OS hands out a free port, then releases it. Test 139 uses it to get an
    ''' address where nothing is listening.
    ''' </summary>
    Private Shared Function PortaLivre() As Integer
        Dim ouvinte As New TcpListener(IPAddress.Loopback, 0)
        ouvinte.Start()
        PortaLivre = CType(ouvinte.LocalEndpoint, IPEndPoint).Port
        ouvinte.Stop()
    End Function

    Private Function Chamadas(ByVal operacao As String) As Integer
        ' Splits the log on line feeds and counts the lines holding the operation name with a
        ' space on each side. For example, "alteraEmpresa" does not count as "insereEmpresa".
        Return log.ToString().Split({vbLf}, StringSplitOptions.None).Count(Function(linha) linha.Contains(" " & operacao & " "))
    End Function

    <Fact>
    Public Sub Envia_empresa_e_equipamento_e_depois_os_altera()
        Dim digirep As New clsDIGIREP("1")
        ' An empty string is the success result, and any other text is an error message.
        Assert.Equal("", digirep.EnviaEmpresaEquips())
        Assert.Equal(1, Chamadas("insereEmpresa"))
        Assert.Equal(1, Chamadas("insereDispositivo"))
        ' After the first send, the company and device already exist, so the update operations are
        ' called and the insert count stays at 1.
        Assert.Equal("", digirep.EnviaEmpresaEquips())
        Assert.Equal(1, Chamadas("alteraEmpresa"))
        Assert.Equal(1, Chamadas("atualizaDispositivo"))
        Assert.Equal(1, Chamadas("insereEmpresa"))
    End Sub

    <Fact>
    Public Sub Data_e_hora_so_para_equipamento_enviado()
        Dim digirep As New clsDIGIREP("1")
        ' Before EnviaEmpresaEquips registers the device, the service rejects the date and time
        ' call.
        Assert.Contains("Dispositivo não cadastrado", digirep.EnviaDataHora())
        digirep.EnviaEmpresaEquips()
        Assert.Equal("", digirep.EnviaDataHora())
    End Sub

    <Fact>
    Public Sub Envia_funcionarios_com_progresso_e_ligacoes()
        Dim digirep As New clsDIGIREP("1")
        Dim passos As New List(Of String)
        ' Records each Progresso event as step/total. The fixture data has three employees, which
        ' gives 1/3, 2/3 and 3/3.
        AddHandler digirep.Progresso, Sub(xTotal, xPasso) passos.Add(xPasso & "/" & xTotal)
        digirep.EnviaEmpresaEquips()
        Assert.Equal("", digirep.EnviaFuncionarios())
        Assert.Equal({"1/3", "2/3", "3/3"}, passos)
        Assert.Equal(3, Chamadas("insereColaborador"))
        Assert.Equal(3, Chamadas("adicionaRelacionamentoColaboradorDispositivo"))
        ' The log line shows the employee and PIS arguments and the returned value, an empty
        ' string written as doubled quotes.
        Assert.Contains("adicionaRelacionamentoColaboradorDispositivo 00001000000000001 12099001122 -> """"", log.ToString())
        Assert.Equal("", digirep.EnviaFuncionarios())
        Assert.Equal(3, Chamadas("alteraColaborador"))
    End Sub

    <Fact>
    Public Sub Cancelamento_para_antes_do_proximo_funcionario()
        Dim digirep As New clsDIGIREP("1")
        ' Cancels on the first progress event, so only the first employee gets linked before
        ' EnviaFuncionarios returns the cancellation message.
        AddHandler digirep.Progresso, Sub(xTotal, xPasso) digirep.CancelaExecucao()
        digirep.EnviaEmpresaEquips()
        Assert.Contains("cancelado", digirep.EnviaFuncionarios())
        Assert.Equal(1, Chamadas("adicionaRelacionamentoColaboradorDispositivo"))
    End Sub

    <Fact>
    Public Sub Funcionario_recusado_para_o_envio_e_e_nomeado()
        ' Blanks one employee's PIS in the DigiNet.xml file beside the test binaries. The Finally
        ' block writes the original back so later tests read unchanged data.
        Dim arquivo As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DigiNet.xml")
        Dim original As String = IO.File.ReadAllText(arquivo)
        Try
            IO.File.WriteAllText(arquivo, original.Replace("<PIS>12055667788</PIS>", "<PIS></PIS>"))
            Dim digirep As New clsDIGIREP("1")
            digirep.EnviaEmpresaEquips()
            Dim mensagem As String = digirep.EnviaFuncionarios()
            Assert.Contains("Bruno Lima", mensagem)
            Assert.Contains("PIS", mensagem)
            ' Only one link is made before sending stops at the employee with no PIS.
            Assert.Equal(1, Chamadas("adicionaRelacionamentoColaboradorDispositivo"))
        Finally
            IO.File.WriteAllText(arquivo, original)
        End Try
    End Sub

    <Fact>
    Public Sub Servico_fora_do_ar_da_a_mensagem_da_conexao()
        ' Stops the service and points the client at a fresh free port where nothing listens, so
        ' each call fails with a connection error message.
        servico.Parar()
        Global.DigiNet.My.MySettings.Default("DigiNet_wsvDIGINET_DigiNetWSService") = "http://localhost:" & PortaLivre() & "/DigiNetWS/DigiNetWSService"
        Dim digirep As New clsDIGIREP("1")
        Assert.NotEqual("", digirep.EnviaEmpresaEquips())
        Assert.NotEqual("", digirep.EnviaFuncionarios())
    End Sub

    <Fact>
    Public Sub Chamada_Async_dispara_o_evento_Completed_com_o_resultado()
        ' The generated proxy takes its URL from the setting written in the constructor.
        Dim ws As New wsvDIGINET.DigiNetWSService()
        Dim resultado As New Threading.ManualResetEventSlim
        Dim recebido As String = Nothing
        AddHandler ws.atualizaDataHoraCompleted, Sub(sender, e)
                                                     recebido = e.Result
                                                     resultado.Set()
                                                 End Sub
        ws.atualizaDataHoraAsync("999")
        ' Waits up to 10 seconds for the Completed event raised after the asynchronous call
        ' returns.
        Assert.True(resultado.Wait(10000))
        Assert.Equal("Dispositivo não cadastrado: 999", recebido)
    End Sub

End Class
