''' <summary>
''' Windows form that sends company and equipment data, employees, and date and time through a
''' clsDIGIREP instance created on load. Each link handler shows the progress panel, runs the send
''' on a worker thread, and keeps the form responsive by sleeping and calling DoEvents until that
''' thread ends. During the employee send, the Progresso event stores the step counts in fields, and
''' the polling loop copies them onto ProgressBar1.
''' </summary>
Public Class frmENVIO

    Private dados_config As New clsDIGIREP.DadosConfig
    ''' <summary>
    ''' Written by the Progresso handler and read by the employee polling loop, together with total.
    ''' </summary>
    Private passo As Integer
    Private total As Integer
    Private WithEvents cDigirep As clsDIGIREP
    Private t As Threading.Thread
    ''' <summary>
    ''' Set on the worker thread by EnviaDataHora and read only after that thread has ended.
    ''' </summary>
    Private str_resposta As String ' mensagem retorno nas threads

    Private Sub btnFECHAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFECHAR.Click
        End
    End Sub

    Private Sub lnkEMPRESA_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEMPRESA.LinkClicked
        ' A visible panel means a send is running; without this check, a click handled during
        ' DoEvents would start a second send.
        If pnlPROGRESSO.Visible Then Exit Sub
        btnCANCEL.Visible = False
        ProgressBar1.Style = ProgressBarStyle.Marquee
        pnlPROGRESSO.Visible = True
        ' This local t hides the field, so the cancel handler cannot reach this thread, which is
        ' why btnCANCEL is hidden.
        Dim t As New Threading.Thread(AddressOf EnviaEmpresaEquips)
        t.Start()
        While t.IsAlive
            Threading.Thread.Sleep(50)
            Application.DoEvents()
        End While
        btnCANCEL.Visible = True
        pnlPROGRESSO.Visible = False
    End Sub

    Private Sub EnviaEmpresaEquips()
        Dim str_mensagem As String = cDigirep.EnviaEmpresaEquips
        ' An empty string means success; any other text is the error to show.
        If str_mensagem <> "" Then
            Mensagem(str_mensagem, vbCritical)
        Else
            Mensagem("Envio de Empresa e Equipamento concluído", vbInformation)
        End If
    End Sub

    Private Sub lnkFUNCIONARIOS_Click(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFUNCIONARIOS.LinkClicked
        If pnlPROGRESSO.Visible Then Exit Sub
        pnlPROGRESSO.Visible = True
        ProgressBar1.Style = ProgressBarStyle.Blocks
        ProgressBar1.Value = 0
        passo = 0
        total = 0
        t = New Threading.Thread(AddressOf EnviaFuncionarios)
        t.Start()
        While t.IsAlive
            ' Reading each field once keeps Maximum and Value from the same pair, even if
            ' Progresso fires mid-iteration: for example, total 200 and passo 150 give Maximum 200
            ' and Value 150.
            Dim xTotal As Integer = total, xPasso As Integer = passo
            ProgressBar1.Maximum = xTotal
            ' Value outside 0..Maximum makes ProgressBar throw, so it is only set when it fits the
            ' total just given to Maximum.
            If xPasso <= xTotal Then
                ProgressBar1.Value = xPasso
            End If
            Threading.Thread.Sleep(50)
            Application.DoEvents()
        End While
        ProgressBar1.Style = ProgressBarStyle.Marquee
        pnlPROGRESSO.Visible = False
    End Sub

    Private Sub EnviaFuncionarios()
        Dim str_mensagem As String = cDigirep.EnviaFuncionarios
        If str_mensagem = "" Then
            Mensagem("Funcionários enviados com êxito", vbInformation)
        Else
            Mensagem(str_mensagem, vbCritical)
        End If
    End Sub

    Private Sub btnCANCELA_EXEC(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' t is the field, which only the employee handler assigns.
        If t.IsAlive Then
            cDigirep.CancelaExecucao()
        End If
    End Sub

    Private Sub cDigirep_Progresso(ByVal xTotal As Integer, ByVal xPasso As Integer) Handles cDigirep.Progresso
        ' Only stores the numbers; no control is touched here.
        total = xTotal
        passo = xPasso
    End Sub

    Private Sub lnkDATAHORA_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDATAHORA.LinkClicked
        If pnlPROGRESSO.Visible Then Exit Sub
        ProgressBar1.Style = ProgressBarStyle.Marquee
        btnCANCEL.Visible = False
        pnlPROGRESSO.Visible = True
        ' Lets the panel paint before the worker starts.
        Application.DoEvents()
        Dim t As New Threading.Thread(AddressOf EnviaDataHora)
        t.Start()
        While t.IsAlive
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
        ' Unlike the other sends, the result is shown here after the worker ends.
        If str_resposta <> "" Then
            Mensagem(str_resposta, vbCritical)
        Else
            Mensagem("Data e Hora enviados com êxito", vbInformation)
        End If
        btnCANCEL.Visible = True
        pnlPROGRESSO.Visible = False
    End Sub

    Private Sub EnviaDataHora()
        str_resposta = cDigirep.EnviaDataHora
    End Sub

    Private Sub frmENVIO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' cDigirep must exist before any link or cancel click uses it.
        cDigirep = New clsDIGIREP(CodigoEquipamento)
        CentralizaObjeto(pnlPROGRESSO, Me)
    End Sub
End Class
