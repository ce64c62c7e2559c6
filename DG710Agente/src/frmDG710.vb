' Runs a tray-resident form that starts a DG710 reader on a background thread and reacts to its
' events. Each number read is shown in txtNUMERO and typed digit by digit into whichever window
' has keyboard focus, and status changes update lblStatus. Both handlers marshal to the UI thread
' and send exceptions to GravaErro, which appends them to a log file beside the executable.
Imports DG710_Agente.DG710
Imports System.Threading
Imports System.Text
Imports System.IO

Public Class frmDG710

    ''' <summary>
    ''' Stays Nothing until the background thread's constructor succeeds, so any code using it (as
    ''' FormClosing does) must check for Nothing first.
    ''' </summary>
    WithEvents leitorDG710 As DG710
    Private Sub frmDG710_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If another copy is already running, the message is shown and End stops this process
        ' before any reader is created.
        If Not VerificarProgramaAberto() Then
            MsgBox("Este programa já está aberto neste computador", MsgBoxStyle.Critical)
            End
        End If


        ' configura componentes
        Dim t As New Thread(Sub()
                                Try
                                    leitorDG710 = New DG710()
                                Catch ex As DG710Exception
                                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                                End Try
                            End Sub)

        t.Start()
        mNotifyIcon.Icon = Me.Icon
        mNotifyIcon.Text = Me.Text
    End Sub

    Private Sub mNotifyIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles mNotifyIcon.MouseDoubleClick
        Me.Visible = True
        Me.WindowState = FormWindowState.Normal
        Me.Focus()
    End Sub

    Private Sub frmDG710_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If leitorDG710 IsNot Nothing Then
            leitorDG710.Cancelar()
        End If
    End Sub

    Private Sub frmDG710_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            ' Once hidden, the form is reachable only through the tray icon, whose double-click
            ' handler restores it.
            Me.Visible = False
        End If
    End Sub

    Private Function VerificarProgramaAberto() As Boolean
        ' The count includes the current process, so a value above 1 means another instance
        ' exists.
        If Process.GetProcessesByName("DG710_Agente").Length > 1 Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub dg710_LerNumero(numero As Long) Handles leitorDG710.LerNumero
        ' For a Long, Nothing equals 0, so a reading of 0 is ignored.
        If numero = Nothing Then Exit Sub
        ' Invoke runs the block on the UI thread and waits, so the raising thread is held until
        ' all digits have been typed.
        Me.Invoke(Sub()
                      Try
                          txtNUMERO.Text = numero.ToString()
                          EscreverNumero(numero.ToString())
                      Catch ex As Exception
                          GravaErro(ex)
                      End Try
                  End Sub)
    End Sub

    Private Sub dg710_MudouEstadoOnline(conectado As Byte) Handles leitorDG710.MudouEstadoOnline
        Me.Invoke(Sub()
                      Try
                          ' Any byte other than Online, including unknown values, shows
                          ' Desconectado.
                          If conectado = DG710.TipoStatus.Online Then
                              lblStatus.Text = "Conectado"
                          Else
                              lblStatus.Text = "Desconectado"
                          End If
                      Catch ex As Exception
                          GravaErro(ex)
                      End Try
                  End Sub)
    End Sub

    Private Sub EscreverNumero(ByVal numero As String)
        ' Keys go to the focused window one at a time with 50 ms pauses, so "123" takes about 150
        ' ms.
        For Each digito As Char In numero
            SendKeys.SendWait(digito.ToString())
            Thread.Sleep(50)
            SendKeys.Flush()
        Next
    End Sub

    Public Sub GravaErro(ByVal e As Exception)
        Dim sbErro As New StringBuilder()

        sbErro.AppendLine(StrDup(30, "-"c))
        sbErro.AppendLine(Now.ToString())
        sbErro.AppendLine(e.[GetType]().Name)
        sbErro.AppendLine(e.Message)
        If IsNothing(e.InnerException) Then
            sbErro.AppendLine("")
        Else
            sbErro.AppendLine(e.InnerException.ToString())
        End If
        sbErro.AppendLine(e.Source)
        sbErro.AppendLine(e.StackTrace)

        ' Up to 10 attempts 500 ms apart cover a briefly locked log file; if all fail, the entry
        ' is lost silently.
        For x As Integer = 1 To 10
            Try
                Dim erroTXT As New StreamWriter(My.Application.Info.DirectoryPath & "\Log-Erros.txt", True)
                erroTXT.WriteLine(sbErro)
                erroTXT.Close()
                erroTXT.Dispose()
                Exit For
            Catch ex As Exception
                Thread.Sleep(500)
            End Try
        Next
    End Sub
End Class
