''' <summary>
''' Reads one equipment entry, its company and that company's employees from DigiNet.xml in the
''' application folder, then sends them to the DigiNet SOAP service. The constructor fills the
''' DadosConfig held in dados, and each Envia method reads only from it. Every Envia method treats
''' an empty service reply as success, returns the first non-empty reply as the error text, and
''' turns any exception into its message. EnviaFuncionarios raises Progresso after each employee and
''' checks, before each employee, the flag that CancelaExecucao sets.
''' </summary>
Public Class clsDIGIREP

    Public Class DadosConfig
        Public NOME_EMPRESA As String
        Public CEI As String
        Public CIDADE As String
        Public UF As String
        Public TIPO_IDENTIFICACAO As Integer
        Public IDENTIFICACAO As String
        Public NOME_EQUIPAMENTO As String
        Public IP As String
        Public NRP As String
        Public LOCAL As String
        Public VALIDACAO_BIOMETRICA As Integer
        ''' <summary>
        ''' Holds the FUNCIONARIO rows whose EMPRESA matches the equipment's EMPRESA. It starts
        ''' empty, so EnviaFuncionarios sends nothing when no row matches.
        ''' </summary>
        Public FUNCIONARIOS As New List(Of DataRow)
    End Class

    Public Event Progresso(ByVal xTotal As Integer, ByVal xPasso As Integer)

    Private dados As New DadosConfig
    ''' <summary>
    ''' Shared between CancelaExecucao and EnviaFuncionarios.
    ''' </summary>
    Private cancelar As Boolean

    ''' <summary>
    ''' If no EQUIPAMENTO row has this CODIGO, every field stays Nothing and the employee list stays
    ''' empty.
    ''' </summary>
    Public Sub New(ByVal codigo As String)
        Dim ds As New DataSet
        ds.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DigiNet.xml"))
        For Each equip As DataRow In ds.Tables("EQUIPAMENTO").Rows
            ' Appending "" turns a DBNull cell into an empty string. If several rows match, later
            ' rows overwrite the fields and add their employees again.
            If equip("CODIGO") & "" = codigo Then
                dados.NOME_EQUIPAMENTO = equip("NOME") & ""
                dados.IP = equip("IP") & ""
                dados.NRP = equip("NRP") & ""
                dados.LOCAL = equip("LOCAL") & ""
                ' Val gives 0 for an empty or non-numeric cell.
                dados.VALIDACAO_BIOMETRICA = Val(equip("VALIDACAO_BIOMETRICA") & "")
                For Each emp As DataRow In ds.Tables("EMPRESA").Rows
                    ' With no matching company, the company fields stay Nothing. With several
                    ' matches, the last one wins.
                    If emp("CODIGO") & "" = equip("EMPRESA") & "" Then
                        dados.NOME_EMPRESA = emp("NOME") & ""
                        dados.CEI = emp("CEI") & ""
                        dados.CIDADE = emp("CIDADE") & ""
                        dados.UF = emp("UF") & ""
                        dados.TIPO_IDENTIFICACAO = Val(emp("TIPO_IDENTIFICACAO") & "")
                        dados.IDENTIFICACAO = emp("IDENTIFICACAO") & ""
                    End If
                Next
                For Each func As DataRow In ds.Tables("FUNCIONARIO").Rows
                    If func("EMPRESA") & "" = equip("EMPRESA") & "" Then dados.FUNCIONARIOS.Add(func)
                Next
            End If
        Next
    End Sub

    Public Function EnviaEmpresaEquips() As String
        Try
            Dim ws As New wsvDIGINET.DigiNetWSService
            Dim str_resposta As String
            With dados
                ' The company is inserted when the lookup returns Nothing and updated otherwise.
                ' The device is handled the same way, looked up by NRP.
                If ws.obterEmpresa(.TIPO_IDENTIFICACAO, .IDENTIFICACAO, .CEI) Is Nothing Then
                    str_resposta = ws.insereEmpresa(.NOME_EMPRESA, .CEI, .CIDADE, .UF, .TIPO_IDENTIFICACAO, .IDENTIFICACAO)
                Else
                    str_resposta = ws.alteraEmpresa(.TIPO_IDENTIFICACAO, .IDENTIFICACAO, .NOME_EMPRESA, .CEI, .CIDADE, .UF)
                End If
                ' A failed company step returns before the device is touched.
                If str_resposta <> "" Then Return str_resposta
                If ws.obterDispositivo(.NRP) Is Nothing Then
                    str_resposta = ws.insereDispositivo(.NOME_EQUIPAMENTO, .IP, .NRP, .TIPO_IDENTIFICACAO, .IDENTIFICACAO, .LOCAL, .VALIDACAO_BIOMETRICA, .CEI)
                Else
                    str_resposta = ws.atualizaDispositivo(.NRP, .NOME_EQUIPAMENTO, .IP, .TIPO_IDENTIFICACAO, .IDENTIFICACAO, .LOCAL, .VALIDACAO_BIOMETRICA, .CEI)
                End If
            End With
            ' Appending "" turns a Nothing reply into an empty string.
            Return str_resposta & ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Public Function EnviaDataHora() As String
        Try
            Return New wsvDIGINET.DigiNetWSService().atualizaDataHora(dados.NRP) & ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' For each employee: look up by PIS, insert or alter, and link to the device only if that step
    ''' returned empty.
    ''' </summary>
    Public Function EnviaFuncionarios() As String
        ' Cleared at the start so an earlier cancel does not stop a new run.
        cancelar = False
        Try
            Dim ws As New wsvDIGINET.DigiNetWSService
            Dim str_resposta As String
            For i As Integer = 0 To dados.FUNCIONARIOS.Count - 1
                ' The flag is checked before each employee, so an employee already being sent
                ' finishes first.
                If cancelar Then Return "Envio de funcionários cancelado"
                Dim func As DataRow = dados.FUNCIONARIOS(i)
                Dim pis As String = func("PIS") & ""
                With dados
                    If ws.obterColaborador(pis) Is Nothing Then
                        str_resposta = ws.insereColaborador(func("NOME") & "", func("MATRICULA") & "", pis, func("MIFARE") & "", func("CODIGO_BARRAS") & "", func("RFID") & "", .TIPO_IDENTIFICACAO, .IDENTIFICACAO, func("SETOR") & "", Val(func("PERMITE_TECLADO") & ""), .CEI)
                    Else
                        str_resposta = ws.alteraColaborador(pis, func("NOME") & "", func("MATRICULA") & "", func("MIFARE") & "", func("CODIGO_BARRAS") & "", func("RFID") & "", .TIPO_IDENTIFICACAO, .IDENTIFICACAO, func("SETOR") & "", Val(func("PERMITE_TECLADO") & ""), .CEI)
                    End If
                    If str_resposta = "" Then str_resposta = ws.adicionaRelacionamentoColaboradorDispositivo(.NRP, pis)
                End With
                ' The run stops at the first failing employee. With 5 employees and a failure on
                ' the third, Progresso fires only for 1 and 2.
                If str_resposta <> "" Then Return "Funcionário " & func("NOME") & ": " & str_resposta
                ' Arguments are the total and the count done, e.g. (5, 1) through (5, 5).
                RaiseEvent Progresso(dados.FUNCIONARIOS.Count, i + 1)
            Next
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' This flag is read only by EnviaFuncionarios.
    ''' </summary>
    Public Sub CancelaExecucao()
        cancelar = True
    End Sub

End Class
