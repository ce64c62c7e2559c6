' Stand-in for the DigiNet web service, which can't be had: a SOAP 1.1 RPC/literal server on
' HttpListener that keeps companies, devices, employees and their links in memory and answers
' the operations that DigiNet's clsDIGIREP calls. Start: DigiNetWS.exe <port>
Imports System.Net
Imports System.Xml

''' <summary>
''' Each request is taken by Atender, which re-arms BeginGetContext before handling it so the
''' listener keeps accepting. Atender treats the first element under the SOAP Body as the operation
''' and that element's child elements as trimmed parameters keyed by local name. It runs Executar
''' while holding a lock on empresas, so the in-memory tables change one request at a time. Executar
''' answers with a record, with a return text that is empty on success or holds a message, or with
''' Nothing. The reply is wrapped as the operation name plus Response, and any exception instead
''' becomes a SOAP Fault with status 500. Each outcome is logged with the time to the writer given
''' to the constructor.
''' </summary>
Public Class srvDIGINETWS

    Private Const NS As String = "http://webservice.diginet.digicon.com.br/"
    Private Const NS_SOAP As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private ouvinte As New HttpListener
    Private saida As IO.TextWriter
    Private empresas As New Dictionary(Of String, Dictionary(Of String, String))
    Private dispositivos As New Dictionary(Of String, Dictionary(Of String, String))
    Private colaboradores As New Dictionary(Of String, Dictionary(Of String, String))
    Private ligacoes As New HashSet(Of String)

    Public Shared Sub Main(ByVal args() As String)
        Dim servidor As New srvDIGINETWS(CInt(args(0)), Console.Out)
        Console.WriteLine("DigiNetWS em http://localhost:" & args(0) & "/DigiNetWS/DigiNetWSService (Enter encerra)")
        Console.ReadLine()
        servidor.Parar()
    End Sub

    Public Sub New(ByVal porta As Integer, ByVal xSaida As IO.TextWriter)
        saida = xSaida
        ouvinte.Prefixes.Add("http://localhost:" & porta & "/")
        ouvinte.Start()
        ouvinte.BeginGetContext(AddressOf Atender, Nothing)
    End Sub

    Public Sub Parar()
        ouvinte.Close()
    End Sub

    Private Sub Atender(ByVal resultado As IAsyncResult)
        Dim contexto As HttpListenerContext
        Try
            contexto = ouvinte.EndGetContext(resultado)
            ouvinte.BeginGetContext(AddressOf Atender, Nothing)
        Catch ex As Exception
            Return
        End Try
        Dim resposta As String
        Dim status As Integer = 200
        Try
            Dim doc As New XmlDocument
            doc.Load(contexto.Request.InputStream)
            Dim mensagem As XmlElement = Nothing
            For Each no As XmlNode In doc.DocumentElement.Item("Body", NS_SOAP).ChildNodes
                If TypeOf no Is XmlElement Then mensagem = no : Exit For
            Next
            If mensagem.NamespaceURI <> NS Then Throw New ApplicationException("Operação desconhecida: {" & mensagem.NamespaceURI & "}" & mensagem.LocalName)
            Dim p As New Dictionary(Of String, String)
            For Each no As XmlNode In mensagem.ChildNodes
                If TypeOf no Is XmlElement Then p(no.LocalName) = no.InnerText.Trim()
            Next
            Dim retorno As XmlElement
            SyncLock empresas
                retorno = Executar(mensagem.LocalName, p, doc)
            End SyncLock
            Escrever(mensagem.LocalName & " " & String.Join(" ", p.Values) & " -> " & If(retorno Is Nothing, "(nada)", If(retorno.HasChildNodes AndAlso TypeOf retorno.FirstChild Is XmlElement, "(registro)", """" & retorno.InnerText & """")))
            resposta = "<ns2:" & mensagem.LocalName & "Response xmlns:ns2=""" & NS & """>" & If(retorno Is Nothing, "", retorno.OuterXml) & "</ns2:" & mensagem.LocalName & "Response>"
        Catch ex As Exception
            Escrever("falha: " & ex.Message)
            status = 500
            resposta = "<S:Fault><faultcode>S:Server</faultcode><faultstring>" & System.Security.SecurityElement.Escape(ex.Message) & "</faultstring></S:Fault>"
        End Try
        Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><S:Envelope xmlns:S=""" & NS_SOAP & """><S:Body>" & resposta & "</S:Body></S:Envelope>")
        contexto.Response.StatusCode = status
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        contexto.Response.OutputStream.Write(bytes, 0, bytes.Length)
        contexto.Response.Close()
    End Sub

    Private Sub Escrever(ByVal linha As String)
        SyncLock saida
            saida.WriteLine(Now.ToString("HH:mm:ss") & " " & linha)
            saida.Flush()
        End SyncLock
    End Sub

    Private Function Executar(ByVal operacao As String, ByVal p As Dictionary(Of String, String), ByVal doc As XmlDocument) As XmlElement
        Dim empresa As String = ""
        If p.ContainsKey("identificacaoEmpresa") Then empresa = p("tipoIdentificacaoEmpresa") & "/" & p("identificacaoEmpresa")
        Select Case operacao
            Case "obterEmpresa"
                Return Registro(empresas, empresa, doc)
            Case "obterDispositivo"
                Return Registro(dispositivos, p("nrp"), doc)
            Case "obterColaborador"
                Return Registro(colaboradores, p("pis"), doc)
            Case "insereEmpresa", "alteraEmpresa"
                If p("identificacaoEmpresa") = "" Then Return Texto("Identificação da empresa não informada", doc)
                If p("nome") = "" Then Return Texto("Nome da empresa não informado", doc)
                If operacao = "insereEmpresa" = empresas.ContainsKey(empresa) Then Return Texto(If(operacao = "insereEmpresa", "Empresa já cadastrada: ", "Empresa não cadastrada: ") & empresa, doc)
                empresas(empresa) = p
            Case "insereDispositivo", "atualizaDispositivo"
                If p("nrp") = "" Then Return Texto("NRP do dispositivo não informado", doc)
                If p("nome") = "" Then Return Texto("Nome do dispositivo não informado", doc)
                If operacao = "insereDispositivo" = dispositivos.ContainsKey(p("nrp")) Then Return Texto(If(operacao = "insereDispositivo", "Dispositivo já cadastrado: ", "Dispositivo não cadastrado: ") & p("nrp"), doc)
                If Not empresas.ContainsKey(empresa) Then Return Texto("Empresa não cadastrada: " & empresa, doc)
                dispositivos(p("nrp")) = p
            Case "insereColaborador", "alteraColaborador"
                If p("nome") = "" Then Return Texto("Nome do colaborador não informado", doc)
                If Not (p("pis") Like New String("#"c, 11)) Then Return Texto("PIS inválido: """ & p("pis") & """, são 11 dígitos", doc)
                If operacao = "insereColaborador" = colaboradores.ContainsKey(p("pis")) Then Return Texto(If(operacao = "insereColaborador", "Colaborador já cadastrado: ", "Colaborador não cadastrado: ") & p("pis"), doc)
                If Not empresas.ContainsKey(empresa) Then Return Texto("Empresa não cadastrada: " & empresa, doc)
                colaboradores(p("pis")) = p
            Case "adicionaRelacionamentoColaboradorDispositivo"
                If Not dispositivos.ContainsKey(p("nrp")) Then Return Texto("Dispositivo não cadastrado: " & p("nrp"), doc)
                If Not colaboradores.ContainsKey(p("pis")) Then Return Texto("Colaborador não cadastrado: " & p("pis"), doc)
                ligacoes.Add(p("nrp") & "/" & p("pis"))
            Case "atualizaDataHora"
                If Not dispositivos.ContainsKey(p("nrp")) Then Return Texto("Dispositivo não cadastrado: " & p("nrp"), doc)
            Case Else
                Throw New ApplicationException("Operação não atendida por este substituto: " & operacao)
        End Select
        Return Texto("", doc)
    End Function

    Private Function Texto(ByVal valor As String, ByVal doc As XmlDocument) As XmlElement
        Dim retorno As XmlElement = doc.CreateElement("return")
        retorno.InnerText = valor
        Return retorno
    End Function

    Private Function Registro(ByVal tabela As Dictionary(Of String, Dictionary(Of String, String)), ByVal chave As String, ByVal doc As XmlDocument) As XmlElement
        If Not tabela.ContainsKey(chave) Then Return Nothing
        Dim retorno As XmlElement = doc.CreateElement("return")
        For Each campo As KeyValuePair(Of String, String) In tabela(chave)
            retorno.AppendChild(doc.CreateElement(campo.Key)).InnerText = campo.Value
        Next
        Return retorno
    End Function

End Class
