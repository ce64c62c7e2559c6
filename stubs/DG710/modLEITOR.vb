' Stand-in for the DG 710 reader, a device: listens on the port given on the command line and
' sends each line typed on its input to the connected agent as a reading, ended by CR LF.
' Start: DG710Leitor.exe <port>
Imports System.Net
Imports System.Net.Sockets

Module modLEITOR

    Private agente As TcpClient

    Sub Main(ByVal args() As String)
        Dim ouvinte As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        ouvinte.Start()
        Console.WriteLine("Leitor DG 710 na porta " & args(0) & ": cada linha digitada é enviada ao agente como leitura")
        Dim t As New Threading.Thread(Sub() Atender(ouvinte))
        t.IsBackground = True
        t.Start()
        Dim linha As String = Console.ReadLine()
        Do While linha IsNot Nothing
            Try
                Dim bytes() As Byte = Text.Encoding.ASCII.GetBytes(linha & vbCrLf)
                agente.GetStream().Write(bytes, 0, bytes.Length)
            Catch ex As Exception
                Console.WriteLine("Nenhum agente conectado")
            End Try
            linha = Console.ReadLine()
        Loop
    End Sub

    Private Sub Atender(ByVal ouvinte As TcpListener)
        Dim buffer(255) As Byte
        Do
            agente = ouvinte.AcceptTcpClient()
            Console.WriteLine("Agente conectado")
            Try
                Do While agente.GetStream().Read(buffer, 0, buffer.Length) > 0
                Loop
            Catch ex As IO.IOException
            End Try
            agente.Close()
            Console.WriteLine("Agente desconectado")
        Loop
    End Sub

End Module
