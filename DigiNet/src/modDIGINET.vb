''' <summary>
''' Shared helpers: the equipment code from the first command-line argument (Nothing if none), a
''' message box titled DigiNet, and centring a control within its parent.
''' </summary>
Module modDIGINET

    Public ReadOnly Property CodigoEquipamento() As String
        Get
            Return My.Application.CommandLineArgs.FirstOrDefault()
        End Get
    End Property

    Public Sub Mensagem(ByVal texto As String, ByVal estilo As MsgBoxStyle)
        MsgBox(texto, estilo, "DigiNet")
    End Sub

    Public Sub CentralizaObjeto(ByVal objeto As Control, ByVal pai As Control)
        objeto.Left = (pai.ClientSize.Width - objeto.Width) \ 2
        objeto.Top = (pai.ClientSize.Height - objeto.Height) \ 2
    End Sub

End Module
