Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' Holds one TCP connection to the reader at the configured address and port. The constructor opens
''' it, and a background thread then reads from it and reconnects when it drops.
''' </summary>
Public Class DG710

    Public Enum TipoStatus As Byte
        Offline = 0
        Online = 1
    End Enum

    Public Class DG710Exception
        Inherits Exception

        Public Sub New(ByVal mensagem As String, ByVal interna As Exception)
            MyBase.New(mensagem, interna)
        End Sub
    End Class

    Public Event LerNumero(ByVal numero As Long)
    ''' <summary>
    ''' Receives a TipoStatus value as a Byte: 0 offline, 1 online.
    ''' </summary>
    Public Event MudouEstadoOnline(ByVal conectado As Byte)

    Private cliente As TcpClient
    Private cancelado As Boolean

    ''' <summary>
    ''' If the first connection fails, this throws DG710Exception and no thread is started.
    ''' </summary>
    Public Sub New()
        Try
            Conectar()
        Catch ex As SocketException
            Throw New DG710Exception("Não foi possível conectar ao leitor DG 710 em " & My.MySettings.Default.EnderecoDG710 & ":" & My.MySettings.Default.PortaDG710 & " (" & ex.Message & ")", ex)
        End Try
        Dim t As New Thread(AddressOf Executar)
        t.IsBackground = True
        t.Start()
    End Sub

    ''' <summary>
    ''' Setting the flag before closing stops the loop from reconnecting after the close.
    ''' </summary>
    Public Sub Cancelar()
        cancelado = True
        Desconectar()
    End Sub

    Private Sub Conectar()
        cliente = New TcpClient(My.MySettings.Default.EnderecoDG710, My.MySettings.Default.PortaDG710)
    End Sub

    Private Sub Desconectar()
        ' The field is cleared before closing, so the reader thread sees either Nothing or a
        ' closed client and treats the connection as offline.
        Dim conexao As TcpClient = cliente
        cliente = Nothing
        If conexao IsNot Nothing Then conexao.Close()
    End Sub

    ''' <summary>
    ''' Reads the reader's lines and watches the connection until Cancelar. A state is only
    ''' raised once MudouEstadoOnline has a handler, that is after the constructor has returned.
    ''' </summary>
    Private Sub Executar()
        ' -1 matches neither state, so the first check always raises.
        Dim estadoAvisado As Integer = -1
        Dim linha As String = ""
        Dim buffer(1023) As Byte
        Do Until cancelado
            Dim conexao As TcpClient = cliente
            Dim soquete As Socket = If(conexao Is Nothing, Nothing, conexao.Client)
            Dim estado As TipoStatus = If(soquete Is Nothing, TipoStatus.Offline, TipoStatus.Online)
            ' No state is raised after Cancelar.
            If estado <> estadoAvisado AndAlso Not cancelado AndAlso MudouEstadoOnlineEvent IsNot Nothing Then
                estadoAvisado = estado
                RaiseEvent MudouEstadoOnline(estado)
            End If
            Try
                If soquete Is Nothing Then
                    ' Retries once a second. A failed Conectar throws a SocketException, which the
                    ' Catch handles, and the loop tries again.
                    Thread.Sleep(1000)
                    If Not cancelado Then Conectar()
                ElseIf soquete.Poll(200000, SelectMode.SelectRead) Then
                    Dim lidos As Integer = soquete.Receive(buffer)
                    ' Receive returns 0 when the peer closes the connection. This is treated as a
                    ' reset so that the Catch reconnects.
                    If lidos = 0 Then Throw New SocketException(SocketError.ConnectionReset)
                    linha &= Text.Encoding.ASCII.GetString(buffer, 0, lidos)
                    ' For "123" & vbCrLf & "45", 123 is raised and "45" is kept for the next read.
                    Dim fim As Integer = linha.IndexOf(vbCrLf)
                    Do While fim >= 0
                        Dim numero As Long
                        ' Lines that do not parse as a Long are dropped without a notice.
                        If Long.TryParse(linha.Substring(0, fim), numero) AndAlso Not cancelado Then RaiseEvent LerNumero(numero)
                        linha = linha.Substring(fim + 2)
                        fim = linha.IndexOf(vbCrLf)
                    Loop
                End If
            Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
                Desconectar()
                ' A partial line from the old connection is discarded so it is not joined to data
                ' from the new one.
                linha = ""
            End Try
        Loop
        Desconectar()
    End Sub

End Class
