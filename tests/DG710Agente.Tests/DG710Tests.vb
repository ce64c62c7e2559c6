Imports System.Collections.Concurrent
Imports System.Net
Imports System.Net.Sockets
Imports DG710_Agente

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class DG710Tests

    Private ReadOnly ouvinte As New TcpListener(IPAddress.Loopback, 0)
    Private ReadOnly eventos As New BlockingCollection(Of String)

    Public Sub New()
        ouvinte.Start()
        ' xUnit builds a new DG710Tests for each test, so each test gets its own listener and
        ' event queue. Port 0 lets the system pick a free port, and that port goes into the shared
        ' PortaDG710 setting before any DG710 is built, so the reader under test is pointed at
        ' this listener. The setting is global, which is why test parallelization is off.
        Global.DG710_Agente.My.MySettings.Default("PortaDG710") = CType(ouvinte.LocalEndpoint, IPEndPoint).Port
    End Sub

    Private Function NovoLeitor() As DG710
        Dim leitor As New DG710()
        AddHandler leitor.LerNumero, Sub(numero) eventos.Add("numero " & numero)
        AddHandler leitor.MudouEstadoOnline, Sub(conectado) eventos.Add(If(conectado = DG710.TipoStatus.Online, "Online", "Offline"))
        Return leitor
    End Function

    Private Function Proximo() As String
        Dim evento As String = Nothing
        ' Waits up to 5000 ms. On timeout evento stays Nothing, so the caller's Assert.Equal fails
        ' instead of hanging.
        eventos.TryTake(evento, 5000)
        Return evento
    End Function

    Private Sub Enviar(ByVal leitura As TcpClient, ByVal texto As String)
        Dim bytes() As Byte = Text.Encoding.ASCII.GetBytes(texto)
        leitura.GetStream().Write(bytes, 0, bytes.Length)
    End Sub

    <Fact>
    Public Sub Leitura_de_numero_da_LerNumero_e_linha_que_nao_e_numero_e_ignorada()
        Dim leitor As DG710 = NovoLeitor()
        Using leitura As TcpClient = ouvinte.AcceptTcpClient()
            Assert.Equal("Online", Proximo())
            ' "12A4" is not a number and must be dropped. "0045" must arrive as 45. "987" has no
            ' CR LF yet, so it must wait until the next write completes it as "987654321".
            Enviar(leitura, "12A4" & vbCrLf & "0045" & vbCrLf & "987")
            Enviar(leitura, "654321" & vbCrLf)
            Assert.Equal("numero 45", Proximo())
            Assert.Equal("numero 987654321", Proximo())
        End Using
        leitor.Cancelar()
    End Sub

    <Fact>
    Public Sub Conexao_caida_da_Offline_depois_Online_e_reconecta()
        Dim leitor As DG710 = NovoLeitor()
        Dim leitura As TcpClient = ouvinte.AcceptTcpClient()
        Assert.Equal("Online", Proximo())
        leitura.Close()
        Assert.Equal("Offline", Proximo())
        leitura = ouvinte.AcceptTcpClient()
        Assert.Equal("Online", Proximo())
        leitor.Cancelar()
        leitura.Close()
    End Sub

    <Fact>
    Public Sub Sem_leitor_o_construtor_lanca_DG710Exception()
        ' With the listener stopped, nothing can accept the connection, and the constructor is
        ' expected to throw.
        ouvinte.Stop()
        Dim ex As DG710.DG710Exception = Assert.Throws(Of DG710.DG710Exception)(Function() New DG710())
        Assert.Contains("DG 710", ex.Message)
    End Sub

    <Fact>
    Public Sub Depois_de_Cancelar_nenhum_evento_chega()
        Dim leitor As DG710 = NovoLeitor()
        Using leitura As TcpClient = ouvinte.AcceptTcpClient()
            Assert.Equal("Online", Proximo())
            leitor.Cancelar()
            Try
                ' After Cancelar the write may fail with IOException. Either outcome is fine,
                ' because the test checks only that no event arrives.
                Enviar(leitura, "123" & vbCrLf)
            Catch ex As IO.IOException
            End Try
            Dim evento As String = Nothing
            ' Gives 2000 ms for a stray event. If one arrives, its text becomes the failure
            ' message.
            Assert.False(eventos.TryTake(evento, 2000), evento)
        End Using
    End Sub

End Class
