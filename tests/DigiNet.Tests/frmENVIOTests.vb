Imports DigiNet

Public Class frmENVIOTests

    <Fact>
    Public Sub Formulario_abre_com_icone_imagem_e_painel_centralizado()
        Using form As New frmENVIO()
            form.Show()
            Assert.NotNull(form.Icon)
            Assert.NotNull(form.PictureBox1.Image)
            ' The panel must be centred in the client area. For example, a width of 400 and a
            ' panel of 200 give Left = 200 \ 2 = 100, using integer division.
            Assert.Equal((form.ClientSize.Width - form.pnlPROGRESSO.Width) \ 2, form.pnlPROGRESSO.Left)
            Assert.Equal((form.ClientSize.Height - form.pnlPROGRESSO.Height) \ 2, form.pnlPROGRESSO.Top)
            form.Close()
        End Using
    End Sub

End Class
