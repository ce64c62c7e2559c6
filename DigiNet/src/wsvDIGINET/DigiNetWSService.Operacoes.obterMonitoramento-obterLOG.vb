' Client-side SOAP calls for a remote service. Each operation has a blocking function that sends
' its arguments through Invoke and casts the first returned object. Each also has Async subs that
' start the same request through InvokeAsync without blocking. The short Async overload forwards
' to the userState overload with Nothing. That overload creates and caches a completion delegate
' on first use, pointing at a private handler that unpacks InvokeCompletedEventArgs and raises the
' matching public Completed event. The operation-name string and the order of each argument array
' are part of the wire contract, because Invoke resolves the call by that name and serializes the
' array by position.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsvDIGINET
    
    Partial Public Class DigiNetWSService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub obterColaboradoresXMLAsync(ByVal nome As String, ByVal pis As String, ByVal inicio As Integer, ByVal fim As Integer, ByVal userState As Object)
            ' The completion delegate is built only on the first async call of this operation and
            ' kept in this field, so every later call reuses the same delegate instead of creating
            ' a new one.
            If (Me.obterColaboradoresXMLOperationCompleted Is Nothing) Then
                Me.obterColaboradoresXMLOperationCompleted = AddressOf Me.OnobterColaboradoresXMLOperationCompleted
            End If
            ' The four arguments are packed positionally as nome, pis, inicio, fim; inicio and fim
            ' are boxed Integers. userState is not sent to the server; it comes back unchanged in
            ' the completion args so concurrent calls can be told apart. A non-Nothing userState
            ' must differ from that of any call still pending on this proxy, or InvokeAsync
            ' rejects it.
            Me.InvokeAsync("obterColaboradoresXML", New Object() {nome, pis, inicio, fim}, Me.obterColaboradoresXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, through the context captured when the call started; arg
        ''' is the InvokeCompletedEventArgs built by the protocol base class.
        ''' </summary>
        Private Sub OnobterColaboradoresXMLOperationCompleted(ByVal arg As Object)
            ' In VB, obterColaboradoresXMLCompletedEvent is the hidden backing delegate of the
            ' event, so this test means no handler is attached. In that case the result, including
            ' any error, is dropped without notice.
            If (Not (Me.obterColaboradoresXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure arrives in invokeArgs.Error rather than being thrown, so subscribers
                ' must check Error and Cancelled before they read a result from the typed args.
                RaiseEvent obterColaboradoresXMLCompleted(Me, New obterColaboradoresXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterMonitoramento(ByVal nome As String, ByVal nrp As String, ByVal status As Integer, ByVal dataInicialInclusao As String, ByVal dataFinalInclusao As String, ByVal dataInicialExecucao As String, ByVal dataFinalExecucao As String) As <System.Xml.Serialization.XmlArrayAttribute("return"),System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> monitoringRemoteOut()
            ' Invoke serializes the seven arguments as an RPC-literal request in the namespace
            ' given by the attribute and blocks until the reply arrives. A SOAP fault or transport
            ' failure surfaces here as an exception. status is sent as a plain Integer, and the
            ' four date strings are sent exactly as written, with no format check on this side.
            Dim results() As Object = Me.Invoke("obterMonitoramento", New Object() {nome, nrp, status, dataInicialInclusao, dataFinalInclusao, dataInicialExecucao, dataFinalExecucao})
            ' results(0) holds the deserialized "return" element, and its unqualified "item"
            ' children become the monitoringRemoteOut entries. If results(0) is Nothing, CType
            ' yields Nothing rather than an empty array, so callers should test for it.
            Return CType(results(0),monitoringRemoteOut())
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterMonitoramentoAsync(ByVal nome As String, ByVal nrp As String, ByVal status As Integer, ByVal dataInicialInclusao As String, ByVal dataFinalInclusao As String, ByVal dataInicialExecucao As String, ByVal dataFinalExecucao As String)
            ' Passes Nothing as userState, so a handler cannot tell this call apart from other
            ' obterMonitoramento calls running at the same time.
            Me.obterMonitoramentoAsync(nome, nrp, status, dataInicialInclusao, dataFinalInclusao, dataInicialExecucao, dataFinalExecucao, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterMonitoramentoAsync(ByVal nome As String, ByVal nrp As String, ByVal status As Integer, ByVal dataInicialInclusao As String, ByVal dataFinalInclusao As String, ByVal dataInicialExecucao As String, ByVal dataFinalExecucao As String, ByVal userState As Object)
            ' Same lazy pattern as the other operations: the first async obterMonitoramento call
            ' creates the delegate, and every later one reuses it.
            If (Me.obterMonitoramentoOperationCompleted Is Nothing) Then
                Me.obterMonitoramentoOperationCompleted = AddressOf Me.OnobterMonitoramentoOperationCompleted
            End If
            ' The seven-item array must keep the same order as obterMonitoramento's parameter
            ' list. Reordering either one alone would send values under the wrong parameter names.
            Me.InvokeAsync("obterMonitoramento", New Object() {nome, nrp, status, dataInicialInclusao, dataFinalInclusao, dataInicialExecucao, dataFinalExecucao}, Me.obterMonitoramentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per finished obterMonitoramentoAsync request, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnobterMonitoramentoOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody has subscribed to obterMonitoramentoCompleted, so a
            ' caller that starts the call without a handler never sees its result.
            If (Not (Me.obterMonitoramentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on uncast; reading the monitoringRemoteOut array
                ' is left to the typed event args.
                RaiseEvent obterMonitoramentoCompleted(Me, New obterMonitoramentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterMonitoramentoXML(ByVal nome As String, ByVal nrp As String, ByVal status As Integer, ByVal dataInicialInclusao As String, ByVal dataFinalInclusao As String, ByVal dataInicialExecucao As String, ByVal dataFinalExecucao As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Takes the same seven filters as obterMonitoramento, but the reply is read as one
            ' "return" element of text instead of an item array.
            Dim results() As Object = Me.Invoke("obterMonitoramentoXML", New Object() {nome, nrp, status, dataInicialInclusao, dataFinalInclusao, dataInicialExecucao, dataFinalExecucao})
            ' The reply comes back as a single string, so parsing any structure inside it is left
            ' to the caller. A missing value comes back as Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterMonitoramentoXMLAsync(ByVal nome As String, ByVal nrp As String, ByVal status As Integer, ByVal dataInicialInclusao As String, ByVal dataFinalInclusao As String, ByVal dataInicialExecucao As String, ByVal dataFinalExecucao As String)
            ' Forwards with userState Nothing; use the longer overload when several of these
            ' requests may be in flight together.
            Me.obterMonitoramentoXMLAsync(nome, nrp, status, dataInicialInclusao, dataFinalInclusao, dataInicialExecucao, dataFinalExecucao, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterMonitoramentoXMLAsync(ByVal nome As String, ByVal nrp As String, ByVal status As Integer, ByVal dataInicialInclusao As String, ByVal dataFinalInclusao As String, ByVal dataInicialExecucao As String, ByVal dataFinalExecucao As String, ByVal userState As Object)
            ' Creates the delegate for obterMonitoramentoXML on first use only; it stays assigned
            ' for the life of the proxy.
            If (Me.obterMonitoramentoXMLOperationCompleted Is Nothing) Then
                Me.obterMonitoramentoXMLOperationCompleted = AddressOf Me.OnobterMonitoramentoXMLOperationCompleted
            End If
            ' The argument order matches obterMonitoramentoXML exactly; both async variants and
            ' the sync function send the same wire message.
            Me.InvokeAsync("obterMonitoramentoXML", New Object() {nome, nrp, status, dataInicialInclusao, dataFinalInclusao, dataInicialExecucao, dataFinalExecucao}, Me.obterMonitoramentoXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's untyped callback to the typed obterMonitoramentoXMLCompleted
        ''' event.
        ''' </summary>
        Private Sub OnobterMonitoramentoXMLOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event and no access to the result or error.
            If (Not (Me.obterMonitoramentoXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded unchanged, so an exception from the request is
                ' only seen by subscribers that check Error.
                RaiseEvent obterMonitoramentoXMLCompleted(Me, New obterMonitoramentoXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterColaboradorXMLByNrp(ByVal nrp As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The single nrp argument goes into a one-item array; Nothing is passed through as is,
            ' and any checking happens on the server.
            Dim results() As Object = Me.Invoke("obterColaboradorXMLByNrp", New Object() {nrp})
            ' The "return" element is read as a string and handed back unparsed.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterColaboradorXMLByNrpAsync(ByVal nrp As String)
            ' Short form without userState, for callers that never run two of these lookups at
            ' once.
            Me.obterColaboradorXMLByNrpAsync(nrp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterColaboradorXMLByNrpAsync(ByVal nrp As String, ByVal userState As Object)
            ' Lazily binds OnobterColaboradorXMLByNrpOperationCompleted so the base class can call
            ' back into this proxy.
            If (Me.obterColaboradorXMLByNrpOperationCompleted Is Nothing) Then
                Me.obterColaboradorXMLByNrpOperationCompleted = AddressOf Me.OnobterColaboradorXMLByNrpOperationCompleted
            End If
            ' The operation name must equal the sync function's name, because InvokeAsync looks up
            ' the same method metadata that Invoke uses.
            Me.InvokeAsync("obterColaboradorXMLByNrp", New Object() {nrp}, Me.obterColaboradorXMLByNrpOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for obterColaboradorXMLByNrpAsync; it only converts the args and
        ''' raises the event.
        ''' </summary>
        Private Sub OnobterColaboradorXMLByNrpOperationCompleted(ByVal arg As Object)
            ' Without a handler on obterColaboradorXMLByNrpCompleted the response is ignored.
            If (Not (Me.obterColaboradorXMLByNrpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is copied back so a handler can match this completion to the call that
                ' started it.
                RaiseEvent obterColaboradorXMLByNrpCompleted(Me, New obterColaboradorXMLByNrpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function ativaInativaColaborador(ByVal pis As String, ByVal status As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' pis and status are sent in that order; status is an Integer passed straight through,
            ' with no range check on this side, so the server alone decides which values it
            ' accepts.
            Dim results() As Object = Me.Invoke("ativaInativaColaborador", New Object() {pis, status})
            ' The server's reply text is returned as is; success or failure is only known by
            ' reading that string, unless a SOAP fault raises an exception.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ativaInativaColaboradorAsync(ByVal pis As String, ByVal status As Integer)
            ' Forwards with userState Nothing.
            Me.ativaInativaColaboradorAsync(pis, status, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ativaInativaColaboradorAsync(ByVal pis As String, ByVal status As Integer, ByVal userState As Object)
            ' The delegate is created on the first async call of ativaInativaColaborador and
            ' reused afterwards.
            If (Me.ativaInativaColaboradorOperationCompleted Is Nothing) Then
                Me.ativaInativaColaboradorOperationCompleted = AddressOf Me.OnativaInativaColaboradorOperationCompleted
            End If
            ' Same two-item array as the blocking version, kept in the same order.
            Me.InvokeAsync("ativaInativaColaborador", New Object() {pis, status}, Me.ativaInativaColaboradorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base-class completion into the ativaInativaColaboradorCompleted event.
        ''' </summary>
        Private Sub OnativaInativaColaboradorOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, so errors from such a call are lost.
            If (Not (Me.ativaInativaColaboradorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is carried inside the event args rather than thrown, matching every other
                ' handler in this class.
                RaiseEvent ativaInativaColaboradorCompleted(Me, New ativaInativaColaboradorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insereColaborador(ByVal nome As String, ByVal matricula As String, ByVal pis As String, ByVal mifare As String, ByVal codigoBarras As String, ByVal rfid As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal setor As String, ByVal permiteTeclado As Integer, ByVal cei As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Eleven arguments, starting with nome, matricula, pis; the two Integer fields are
            ' boxed in place. This order differs from alteraColaborador, which starts with pis, so
            ' code that builds both calls must not share one argument list.
            Dim results() As Object = Me.Invoke("insereColaborador", New Object() {nome, matricula, pis, mifare, codigoBarras, rfid, tipoIdentificacaoEmpresa, identificacaoEmpresa, setor, permiteTeclado, cei})
            ' The reply is a plain string from the "return" element; its meaning is set by the
            ' server, not checked here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insereColaboradorAsync(ByVal nome As String, ByVal matricula As String, ByVal pis As String, ByVal mifare As String, ByVal codigoBarras As String, ByVal rfid As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal setor As String, ByVal permiteTeclado As Integer, ByVal cei As String)
            ' Short overload that passes Nothing as the twelfth argument, userState.
            Me.insereColaboradorAsync(nome, matricula, pis, mifare, codigoBarras, rfid, tipoIdentificacaoEmpresa, identificacaoEmpresa, setor, permiteTeclado, cei, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insereColaboradorAsync(ByVal nome As String, ByVal matricula As String, ByVal pis As String, ByVal mifare As String, ByVal codigoBarras As String, ByVal rfid As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal setor As String, ByVal permiteTeclado As Integer, ByVal cei As String, ByVal userState As Object)
            ' Caches the insereColaborador completion delegate after the first async call.
            If (Me.insereColaboradorOperationCompleted Is Nothing) Then
                Me.insereColaboradorOperationCompleted = AddressOf Me.OninsereColaboradorOperationCompleted
            End If
            ' The same eleven values in the same order as insereColaborador; a mismatch would
            ' shift every later field into the wrong parameter.
            Me.InvokeAsync("insereColaborador", New Object() {nome, matricula, pis, mifare, codigoBarras, rfid, tipoIdentificacaoEmpresa, identificacaoEmpresa, setor, permiteTeclado, cei}, Me.insereColaboradorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for insereColaboradorAsync.
        ''' </summary>
        Private Sub OninsereColaboradorOperationCompleted(ByVal arg As Object)
            ' A call made with no subscriber runs on the server, but its outcome is never seen on
            ' this side.
            If (Not (Me.insereColaboradorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results together with Error, Cancelled and UserState for
                ' insereColaboradorCompleted subscribers.
                RaiseEvent insereColaboradorCompleted(Me, New insereColaboradorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getRegisterEvents(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal startDate As String, ByVal endDate As String) As <System.Xml.Serialization.XmlArrayAttribute("return"),System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> eventResponse()
            ' deviceExternalId and instanceId are Longs, boxed into the array; startDate and
            ' endDate are strings sent without parsing.
            Dim results() As Object = Me.Invoke("getRegisterEvents", New Object() {deviceExternalId, instanceId, startDate, endDate})
            ' The "return" array's "item" elements become eventResponse entries; if results(0) is
            ' Nothing, the cast gives Nothing rather than an empty array.
            Return CType(results(0),eventResponse())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRegisterEventsAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal startDate As String, ByVal endDate As String)
            ' Forwards with userState Nothing.
            Me.getRegisterEventsAsync(deviceExternalId, instanceId, startDate, endDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRegisterEventsAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal startDate As String, ByVal endDate As String, ByVal userState As Object)
            ' Lazily sets up the getRegisterEvents completion delegate.
            If (Me.getRegisterEventsOperationCompleted Is Nothing) Then
                Me.getRegisterEventsOperationCompleted = AddressOf Me.OngetRegisterEventsOperationCompleted
            End If
            ' Same four-item, two-Long-then-two-string array as the blocking call.
            Me.InvokeAsync("getRegisterEvents", New Object() {deviceExternalId, instanceId, startDate, endDate}, Me.getRegisterEventsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished getRegisterEventsAsync request and raises
        ''' getRegisterEventsCompleted.
        ''' </summary>
        Private Sub OngetRegisterEventsOperationCompleted(ByVal arg As Object)
            ' Returns without doing anything when no handler is attached.
            If (Not (Me.getRegisterEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed event args built from the base-class results; reading the eventResponse
                ' array is left to them.
                RaiseEvent getRegisterEventsCompleted(Me, New getRegisterEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function alteraColaborador(ByVal pis As String, ByVal nome As String, ByVal matricula As String, ByVal mifare As String, ByVal codigoBarras As String, ByVal rfid As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal setor As String, ByVal permiteTeclado As Integer, ByVal cei As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Eleven arguments like insereColaborador, but pis comes first and nome second; the
            ' values are positional, so swapping these two would change who gets updated.
            Dim results() As Object = Me.Invoke("alteraColaborador", New Object() {pis, nome, matricula, mifare, codigoBarras, rfid, tipoIdentificacaoEmpresa, identificacaoEmpresa, setor, permiteTeclado, cei})
            ' Returns the server's reply string unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub alteraColaboradorAsync(ByVal pis As String, ByVal nome As String, ByVal matricula As String, ByVal mifare As String, ByVal codigoBarras As String, ByVal rfid As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal setor As String, ByVal permiteTeclado As Integer, ByVal cei As String)
            ' Forwards with userState Nothing.
            Me.alteraColaboradorAsync(pis, nome, matricula, mifare, codigoBarras, rfid, tipoIdentificacaoEmpresa, identificacaoEmpresa, setor, permiteTeclado, cei, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub alteraColaboradorAsync(ByVal pis As String, ByVal nome As String, ByVal matricula As String, ByVal mifare As String, ByVal codigoBarras As String, ByVal rfid As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal setor As String, ByVal permiteTeclado As Integer, ByVal cei As String, ByVal userState As Object)
            ' Creates the alteraColaborador delegate once per proxy instance.
            If (Me.alteraColaboradorOperationCompleted Is Nothing) Then
                Me.alteraColaboradorOperationCompleted = AddressOf Me.OnalteraColaboradorOperationCompleted
            End If
            ' Must keep the pis-first order of alteraColaborador, not the nome-first order of
            ' insereColaborador.
            Me.InvokeAsync("alteraColaborador", New Object() {pis, nome, matricula, mifare, codigoBarras, rfid, tipoIdentificacaoEmpresa, identificacaoEmpresa, setor, permiteTeclado, cei}, Me.alteraColaboradorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for alteraColaboradorAsync.
        ''' </summary>
        Private Sub OnalteraColaboradorOperationCompleted(ByVal arg As Object)
            ' Skips event raising when there are no subscribers.
            If (Not (Me.alteraColaboradorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors reach subscribers only through the Error property of the args.
                RaiseEvent alteraColaboradorCompleted(Me, New alteraColaboradorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function InsertBiometricHex(ByVal pis As String, ByVal biometriaSagem1 As String, ByVal biometriaSagem2 As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' pis and the two biometric strings are sent exactly as given; no hex or length check
            ' is made here.
            Dim results() As Object = Me.Invoke("InsertBiometricHex", New Object() {pis, biometriaSagem1, biometriaSagem2})
            ' The reply string is returned without interpretation.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertBiometricHexAsync(ByVal pis As String, ByVal biometriaSagem1 As String, ByVal biometriaSagem2 As String)
            ' Forwards with userState Nothing.
            Me.InsertBiometricHexAsync(pis, biometriaSagem1, biometriaSagem2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertBiometricHexAsync(ByVal pis As String, ByVal biometriaSagem1 As String, ByVal biometriaSagem2 As String, ByVal userState As Object)
            ' Lazily binds the InsertBiometricHex completion delegate.
            If (Me.InsertBiometricHexOperationCompleted Is Nothing) Then
                Me.InsertBiometricHexOperationCompleted = AddressOf Me.OnInsertBiometricHexOperationCompleted
            End If
            ' Same three-item array and order as the blocking call.
            Me.InvokeAsync("InsertBiometricHex", New Object() {pis, biometriaSagem1, biometriaSagem2}, Me.InsertBiometricHexOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InsertBiometricHexCompleted when the async request ends.
        ''' </summary>
        Private Sub OnInsertBiometricHexOperationCompleted(ByVal arg As Object)
            ' Without subscribers the outcome of the async call is never seen.
            If (Not (Me.InsertBiometricHexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded unchanged for the subscriber to inspect.
                RaiseEvent InsertBiometricHexCompleted(Me, New InsertBiometricHexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function updateStatusEvent(ByVal eventId As Long, ByVal status As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' eventId is boxed as a Long and status as an Integer; no range check is made on this
            ' side.
            Dim results() As Object = Me.Invoke("updateStatusEvent", New Object() {eventId, status})
            ' The reply string is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateStatusEventAsync(ByVal eventId As Long, ByVal status As Integer)
            ' Forwards with userState Nothing.
            Me.updateStatusEventAsync(eventId, status, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateStatusEventAsync(ByVal eventId As Long, ByVal status As Integer, ByVal userState As Object)
            ' Creates the updateStatusEvent delegate on first use.
            If (Me.updateStatusEventOperationCompleted Is Nothing) Then
                Me.updateStatusEventOperationCompleted = AddressOf Me.OnupdateStatusEventOperationCompleted
            End If
            ' Same two-item array as the blocking call.
            Me.InvokeAsync("updateStatusEvent", New Object() {eventId, status}, Me.updateStatusEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for updateStatusEventAsync.
        ''' </summary>
        Private Sub OnupdateStatusEventOperationCompleted(ByVal arg As Object)
            ' Nothing happens when no handler is attached.
            If (Not (Me.updateStatusEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises updateStatusEventCompleted with the results and state of this call.
                RaiseEvent updateStatusEventCompleted(Me, New updateStatusEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendUpdateDatetime(ByVal deviceExternalId As Long, ByVal instanceId As Long) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The two Longs are boxed and sent in the order deviceExternalId, instanceId.
            Dim results() As Object = Me.Invoke("sendUpdateDatetime", New Object() {deviceExternalId, instanceId})
            ' The reply string is returned as is.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendUpdateDatetimeAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long)
            ' Forwards with userState Nothing.
            Me.sendUpdateDatetimeAsync(deviceExternalId, instanceId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendUpdateDatetimeAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal userState As Object)
            ' Caches the sendUpdateDatetime completion delegate.
            If (Me.sendUpdateDatetimeOperationCompleted Is Nothing) Then
                Me.sendUpdateDatetimeOperationCompleted = AddressOf Me.OnsendUpdateDatetimeOperationCompleted
            End If
            ' Same two-Long array as the blocking version.
            Me.InvokeAsync("sendUpdateDatetime", New Object() {deviceExternalId, instanceId}, Me.sendUpdateDatetimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sendUpdateDatetimeCompleted when the request finishes.
        ''' </summary>
        Private Sub OnsendUpdateDatetimeOperationCompleted(ByVal arg As Object)
            ' With no subscribers the result is dropped.
            If (Not (Me.sendUpdateDatetimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the results, the error and the caller's userState.
                RaiseEvent sendUpdateDatetimeCompleted(Me, New sendUpdateDatetimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterColaboradorXMLSemLigacao() As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' New Object(-1) {} is a zero-length array, since VB array bounds are inclusive and -1
            ' gives no elements, so the request carries no parameters.
            Dim results() As Object = Me.Invoke("obterColaboradorXMLSemLigacao", New Object(-1) {})
            ' Returns the "return" text, or Nothing if the reply held none.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterColaboradorXMLSemLigacaoAsync()
            ' The parameterless async form passes only Nothing as userState.
            Me.obterColaboradorXMLSemLigacaoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterColaboradorXMLSemLigacaoAsync(ByVal userState As Object)
            ' Lazily binds the obterColaboradorXMLSemLigacao completion delegate.
            If (Me.obterColaboradorXMLSemLigacaoOperationCompleted Is Nothing) Then
                Me.obterColaboradorXMLSemLigacaoOperationCompleted = AddressOf Me.OnobterColaboradorXMLSemLigacaoOperationCompleted
            End If
            ' Also sends an empty argument array; adding a parameter would mean changing both this
            ' and the blocking call.
            Me.InvokeAsync("obterColaboradorXMLSemLigacao", New Object(-1) {}, Me.obterColaboradorXMLSemLigacaoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for obterColaboradorXMLSemLigacaoAsync.
        ''' </summary>
        Private Sub OnobterColaboradorXMLSemLigacaoOperationCompleted(ByVal arg As Object)
            ' Raises nothing if no one listens.
            If (Not (Me.obterColaboradorXMLSemLigacaoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is surfaced through the args, not thrown.
                RaiseEvent obterColaboradorXMLSemLigacaoCompleted(Me, New obterColaboradorXMLSemLigacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function removeRelacionamentoColaboradorDispositivo(ByVal nrp As String, ByVal pis As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Sends nrp then pis; adicionaRelacionamentoColaboradorDispositivo takes the same two
            ' values in the same order.
            Dim results() As Object = Me.Invoke("removeRelacionamentoColaboradorDispositivo", New Object() {nrp, pis})
            ' Returns the reply string unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub removeRelacionamentoColaboradorDispositivoAsync(ByVal nrp As String, ByVal pis As String)
            ' Forwards with userState Nothing.
            Me.removeRelacionamentoColaboradorDispositivoAsync(nrp, pis, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub removeRelacionamentoColaboradorDispositivoAsync(ByVal nrp As String, ByVal pis As String, ByVal userState As Object)
            ' Creates the removal delegate once and reuses it.
            If (Me.removeRelacionamentoColaboradorDispositivoOperationCompleted Is Nothing) Then
                Me.removeRelacionamentoColaboradorDispositivoOperationCompleted = AddressOf Me.OnremoveRelacionamentoColaboradorDispositivoOperationCompleted
            End If
            ' Same nrp, pis order as the blocking call.
            Me.InvokeAsync("removeRelacionamentoColaboradorDispositivo", New Object() {nrp, pis}, Me.removeRelacionamentoColaboradorDispositivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the removal request.
        ''' </summary>
        Private Sub OnremoveRelacionamentoColaboradorDispositivoOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is discarded.
            If (Not (Me.removeRelacionamentoColaboradorDispositivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises removeRelacionamentoColaboradorDispositivoCompleted with the results and
                ' state of this call.
                RaiseEvent removeRelacionamentoColaboradorDispositivoCompleted(Me, New removeRelacionamentoColaboradorDispositivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function adicionaRelacionamentoColaboradorDispositivo(ByVal nrp As String, ByVal pis As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The arguments mirror the removal call, nrp then pis, but name a different remote
            ' operation.
            Dim results() As Object = Me.Invoke("adicionaRelacionamentoColaboradorDispositivo", New Object() {nrp, pis})
            ' Returns the reply string unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub adicionaRelacionamentoColaboradorDispositivoAsync(ByVal nrp As String, ByVal pis As String)
            ' Forwards with userState Nothing.
            Me.adicionaRelacionamentoColaboradorDispositivoAsync(nrp, pis, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub adicionaRelacionamentoColaboradorDispositivoAsync(ByVal nrp As String, ByVal pis As String, ByVal userState As Object)
            ' Lazily creates the delegate for the add-relationship call.
            If (Me.adicionaRelacionamentoColaboradorDispositivoOperationCompleted Is Nothing) Then
                Me.adicionaRelacionamentoColaboradorDispositivoOperationCompleted = AddressOf Me.OnadicionaRelacionamentoColaboradorDispositivoOperationCompleted
            End If
            ' Same two-item array as the blocking version.
            Me.InvokeAsync("adicionaRelacionamentoColaboradorDispositivo", New Object() {nrp, pis}, Me.adicionaRelacionamentoColaboradorDispositivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the add-relationship request.
        ''' </summary>
        Private Sub OnadicionaRelacionamentoColaboradorDispositivoOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.adicionaRelacionamentoColaboradorDispositivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive Error and Cancelled and must check them first.
                RaiseEvent adicionaRelacionamentoColaboradorDispositivoCompleted(Me, New adicionaRelacionamentoColaboradorDispositivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterLOG(ByVal nrp As String, ByVal dataInicial As String, ByVal dataFinal As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' nrp and the two date strings are sent exactly as given, with no date parsing on this
            ' side.
            Dim results() As Object = Me.Invoke("obterLOG", New Object() {nrp, dataInicial, dataFinal})
            ' The "return" text is returned as is, or Nothing if absent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterLOGAsync(ByVal nrp As String, ByVal dataInicial As String, ByVal dataFinal As String)
            ' Forwards with userState Nothing.
            Me.obterLOGAsync(nrp, dataInicial, dataFinal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterLOGAsync(ByVal nrp As String, ByVal dataInicial As String, ByVal dataFinal As String, ByVal userState As Object)
            ' Creates the obterLOG delegate on first use.
            If (Me.obterLOGOperationCompleted Is Nothing) Then
                Me.obterLOGOperationCompleted = AddressOf Me.OnobterLOGOperationCompleted
            End If
            ' Same three-item order as the blocking obterLOG.
            Me.InvokeAsync("obterLOG", New Object() {nrp, dataInicial, dataFinal}, Me.obterLOGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler in the class; it follows the same pattern as all the others.
        ''' </summary>
        Private Sub OnobterLOGOperationCompleted(ByVal arg As Object)
            ' When no handler is attached the log text is never delivered.
            If (Not (Me.obterLOGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises obterLOGCompleted with the results, error, cancel flag and userState.
                RaiseEvent obterLOGCompleted(Me, New obterLOGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
