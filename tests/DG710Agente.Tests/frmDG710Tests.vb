Imports System.Net
Imports System.Net.Sockets
Imports DG710_Agente

Public Class frmDG710Tests

    <Fact>
    Public Sub Formulario_abre_com_o_icone_na_bandeja_e_mostra_Conectado()
        Dim ouvinte As New TcpListener(IPAddress.Loopback, 0)
        ouvinte.Start()
        Global.DG710_Agente.My.MySettings.Default("PortaDG710") = CType(ouvinte.LocalEndpoint, IPEndPoint).Port
        Using form As New frmDG710()
            form.Show()
            Assert.NotNull(form.Icon)
            Assert.Same(form.Icon, form.mNotifyIcon.Icon)
            Assert.Equal("Agente DG 710", form.mNotifyIcon.Text)
            ' AcceptTcpClient blocks until the form dials the port, so the test hangs here if the
            ' form never opens its connection.
            ouvinte.AcceptTcpClient()
            ' Waits up to 5 seconds for the status to change, pumping the message loop with
            ' DoEvents so that updates queued to the UI thread can run before each check.
            Dim limite As Date = Now.AddSeconds(5)
            Do While form.lblStatus.Text <> "Conectado" AndAlso Now < limite
                Windows.Forms.Application.DoEvents()
            Loop
            Assert.Equal("Conectado", form.lblStatus.Text)
            form.Close()
        End Using
        ouvinte.Stop()
    End Sub

    <Fact>
    Public Sub GravaErro_acrescenta_a_entrada_no_Log_Erros()
        ' A fresh GUID makes the entry unique, so the assertion matches only this run's text even
        ' if the log file already holds earlier errors.
        Dim marca As String = Guid.NewGuid().ToString()
        Dim arquivo As String = IO.Path.Combine(Global.DG710_Agente.My.MyProject.Application.Info.DirectoryPath, "Log-Erros.txt")
        Using form As New frmDG710()
            form.GravaErro(New InvalidOperationException("falha de teste " & marca))
        End Using
        Assert.Contains("falha de teste " & marca, IO.File.ReadAllText(arquivo))
    End Sub

End Class
