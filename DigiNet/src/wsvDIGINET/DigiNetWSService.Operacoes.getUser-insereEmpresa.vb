' Client-side SOAP proxy operations for a remote service, each exposed both as a blocking call and
' as an event-based asynchronous call. A blocking method packs its arguments positionally into an
' object array, hands them with the operation name to Invoke, and casts the first returned element
' to the declared result type. Each asynchronous pair funnels into one overload that lazily
' creates a shared completion delegate, starts InvokeAsync, and later turns the raw completion
' data into a typed event. The operation name strings must match the method names here, because
' the base protocol looks up the SOAP metadata by that name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsvDIGINET
    
    Partial Public Class DigiNetWSService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event sendUpdateDatetimeCompleted As sendUpdateDatetimeCompletedEventHandler
        
        '''<remarks/>
        Public Event obterColaboradorXMLSemLigacaoCompleted As obterColaboradorXMLSemLigacaoCompletedEventHandler
        
        '''<remarks/>
        Public Event removeRelacionamentoColaboradorDispositivoCompleted As removeRelacionamentoColaboradorDispositivoCompletedEventHandler
        
        '''<remarks/>
        Public Event adicionaRelacionamentoColaboradorDispositivoCompleted As adicionaRelacionamentoColaboradorDispositivoCompletedEventHandler
        
        '''<remarks/>
        Public Event obterLOGCompleted As obterLOGCompletedEventHandler
        
        '''<remarks/>
        Public Event obterAFDCompleted As obterAFDCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getUser(ByVal login As String) As <System.Xml.Serialization.XmlElementAttribute("return")> userResponse
            ' Invoke blocks until the HTTP response arrives; a SOAP fault surfaces as a
            ' SoapException and transport failures as WebException, so no result is returned on
            ' failure.
            Dim results() As Object = Me.Invoke("getUser", New Object() {login})
            ' Invoke returns the return value first, followed by any out parameters; this
            ' operation has none, so only index zero matters.
            Return CType(results(0),userResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUserAsync(ByVal login As String)
            ' Passing Nothing as userState means completion cannot be told apart from other
            ' concurrent getUser calls by state, so callers issuing several at once should use the
            ' other overload.
            Me.getUserAsync(login, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUserAsync(ByVal login As String, ByVal userState As Object)
            ' The completion delegate is created on first use and then reused by every later
            ' getUser call; concurrent calls share it and are distinguished only by their
            ' userState.
            If (Me.getUserOperationCompleted Is Nothing) Then
                Me.getUserOperationCompleted = AddressOf Me.OngetUserOperationCompleted
            End If
            ' InvokeAsync returns at once; the callback runs on the synchronization context
            ' captured here, so a call started on a UI thread reports back on that thread.
            Me.InvokeAsync("getUser", New Object() {login}, Me.getUserOperationCompleted, userState)
        End Sub
        
        Private Sub OngetUserOperationCompleted(ByVal arg As Object)
            ' Checks the compiler-generated backing field for getUserCompleted; with no handler
            ' attached the result, including any error, is dropped silently.
            If (Not (Me.getUserCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes its completion data as InvokeCompletedEventArgs, so
                ' this cast holds for callbacks registered by getUserAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged; subscribers
                ' must check Error and Cancelled before reading the result.
                RaiseEvent getUserCompleted(Me, New getUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDevice(ByVal deviceExternalId As Long, ByVal instanceId As Long) As <System.Xml.Serialization.XmlElementAttribute("return")> deviceResponse
            ' The two Long values are boxed into the array in declaration order; swapping
            ' deviceExternalId and instanceId would still serialize without error but query a
            ' different device.
            Dim results() As Object = Me.Invoke("getDevice", New Object() {deviceExternalId, instanceId})
            ' If the deserializer yields Nothing for the return element, CType passes Nothing
            ' through, so callers should expect a missing deviceResponse rather than an exception.
            Return CType(results(0),deviceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDeviceAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long)
            ' Delegates to the stateful overload with Nothing, keeping a single code path that
            ' starts the request.
            Me.getDeviceAsync(deviceExternalId, instanceId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDeviceAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal userState As Object)
            If (Me.getDeviceOperationCompleted Is Nothing) Then
                Me.getDeviceOperationCompleted = AddressOf Me.OngetDeviceOperationCompleted
            End If
            ' The parameter array here must mirror the one used by getDevice, since both map
            ' positions to the same SOAP parts.
            Me.InvokeAsync("getDevice", New Object() {deviceExternalId, instanceId}, Me.getDeviceOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDeviceOperationCompleted(ByVal arg As Object)
            ' No subscriber to getDeviceCompleted means the outcome is discarded.
            If (Not (Me.getDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results in getDeviceCompletedEventArgs so handlers get the typed
                ' result for this operation.
                RaiseEvent getDeviceCompleted(Me, New getDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function alteraSetor(ByVal nome As String, ByVal novoNome As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Order matters: the current name goes first and the new name second, so
            ' alteraSetor("A", "B") renames A to B while reversed arguments would target B.
            Dim results() As Object = Me.Invoke("alteraSetor", New Object() {nome, novoNome})
            ' The operation reports back as a plain string; any success or error meaning inside
            ' that text is left to the caller to interpret.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub alteraSetorAsync(ByVal nome As String, ByVal novoNome As String)
            Me.alteraSetorAsync(nome, novoNome, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub alteraSetorAsync(ByVal nome As String, ByVal novoNome As String, ByVal userState As Object)
            ' Same lazy delegate creation as the other operations; the field stays assigned for
            ' the life of this proxy instance.
            If (Me.alteraSetorOperationCompleted Is Nothing) Then
                Me.alteraSetorOperationCompleted = AddressOf Me.OnalteraSetorOperationCompleted
            End If
            ' The array passed here must match alteraSetor's so both calls send identical SOAP
            ' bodies.
            Me.InvokeAsync("alteraSetor", New Object() {nome, novoNome}, Me.alteraSetorOperationCompleted, userState)
        End Sub
        
        Private Sub OnalteraSetorOperationCompleted(ByVal arg As Object)
            If (Not (Me.alteraSetorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled becomes true when the call was cancelled through the base class by its
                ' userState.
                RaiseEvent alteraSetorCompleted(Me, New alteraSetorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insereLocal(ByVal nome As String, ByVal utilizaHorarioVerao As Integer, ByVal idFusoHorario As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' utilizaHorarioVerao and idFusoHorario are sent as integers with no client-side range
            ' check; whatever values are given reach the server unchanged.
            Dim results() As Object = Me.Invoke("insereLocal", New Object() {nome, utilizaHorarioVerao, idFusoHorario})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insereLocalAsync(ByVal nome As String, ByVal utilizaHorarioVerao As Integer, ByVal idFusoHorario As Integer)
            ' Forwards with Nothing state to the four-argument overload.
            Me.insereLocalAsync(nome, utilizaHorarioVerao, idFusoHorario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insereLocalAsync(ByVal nome As String, ByVal utilizaHorarioVerao As Integer, ByVal idFusoHorario As Integer, ByVal userState As Object)
            If (Me.insereLocalOperationCompleted Is Nothing) Then
                Me.insereLocalOperationCompleted = AddressOf Me.OninsereLocalOperationCompleted
            End If
            ' Argument order nome, utilizaHorarioVerao, idFusoHorario must stay aligned with the
            ' synchronous insereLocal call.
            Me.InvokeAsync("insereLocal", New Object() {nome, utilizaHorarioVerao, idFusoHorario}, Me.insereLocalOperationCompleted, userState)
        End Sub
        
        Private Sub OninsereLocalOperationCompleted(ByVal arg As Object)
            If (Not (Me.insereLocalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when insereLocalCompleted has at least one handler.
                RaiseEvent insereLocalCompleted(Me, New insereLocalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterDispositivo(ByVal nrp As String) As <System.Xml.Serialization.XmlElementAttribute("return")> dispositivoRemoteOut
            ' The single string argument nrp is the only lookup key sent; the returned
            ' dispositivoRemoteOut comes from the response element named "return".
            Dim results() As Object = Me.Invoke("obterDispositivo", New Object() {nrp})
            Return CType(results(0),dispositivoRemoteOut)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterDispositivoAsync(ByVal nrp As String)
            Me.obterDispositivoAsync(nrp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterDispositivoAsync(ByVal nrp As String, ByVal userState As Object)
            ' The delegate is shared by all obterDispositivoAsync calls on this instance, so
            ' handler logic should rely on UserState to match replies to requests.
            If (Me.obterDispositivoOperationCompleted Is Nothing) Then
                Me.obterDispositivoOperationCompleted = AddressOf Me.OnobterDispositivoOperationCompleted
            End If
            ' The request starts immediately and this method returns before any reply.
            Me.InvokeAsync("obterDispositivo", New Object() {nrp}, Me.obterDispositivoOperationCompleted, userState)
        End Sub
        
        Private Sub OnobterDispositivoOperationCompleted(ByVal arg As Object)
            If (Not (Me.obterDispositivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args let handlers read the dispositivoRemoteOut without casting the raw
                ' results themselves.
                RaiseEvent obterDispositivoCompleted(Me, New obterDispositivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function excluiLocal(ByVal nome As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Deletion is requested by nome alone; the returned string carries whatever the server
            ' reports.
            Dim results() As Object = Me.Invoke("excluiLocal", New Object() {nome})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub excluiLocalAsync(ByVal nome As String)
            Me.excluiLocalAsync(nome, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub excluiLocalAsync(ByVal nome As String, ByVal userState As Object)
            ' Lazy assignment avoids building a fresh delegate on each excluiLocalAsync call.
            If (Me.excluiLocalOperationCompleted Is Nothing) Then
                Me.excluiLocalOperationCompleted = AddressOf Me.OnexcluiLocalOperationCompleted
            End If
            Me.InvokeAsync("excluiLocal", New Object() {nome}, Me.excluiLocalOperationCompleted, userState)
        End Sub
        
        Private Sub OnexcluiLocalOperationCompleted(ByVal arg As Object)
            ' Without subscribers to excluiLocalCompleted, a failed delete produces no visible
            ' error.
            If (Not (Me.excluiLocalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent excluiLocalCompleted(Me, New excluiLocalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insereSetor(ByVal nome As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Sends just the sector name; an empty or Nothing nome is passed through without any
            ' check here.
            Dim results() As Object = Me.Invoke("insereSetor", New Object() {nome})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insereSetorAsync(ByVal nome As String)
            Me.insereSetorAsync(nome, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insereSetorAsync(ByVal nome As String, ByVal userState As Object)
            If (Me.insereSetorOperationCompleted Is Nothing) Then
                Me.insereSetorOperationCompleted = AddressOf Me.OninsereSetorOperationCompleted
            End If
            ' The single-element array must match insereSetor's so the request body has the same
            ' shape.
            Me.InvokeAsync("insereSetor", New Object() {nome}, Me.insereSetorOperationCompleted, userState)
        End Sub
        
        Private Sub OninsereSetorOperationCompleted(ByVal arg As Object)
            If (Not (Me.insereSetorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded instead of thrown, so an insert failure only reaches code
                ' that inspects it in the handler.
                RaiseEvent insereSetorCompleted(Me, New insereSetorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function alteraLocal(ByVal nome As String, ByVal utilizaHorarioVerao As Integer, ByVal idFusoHorario As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Sends the same three parts as insereLocal but under the alteraLocal operation name,
            ' so the name string, not the arguments, picks which server action runs.
            Dim results() As Object = Me.Invoke("alteraLocal", New Object() {nome, utilizaHorarioVerao, idFusoHorario})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub alteraLocalAsync(ByVal nome As String, ByVal utilizaHorarioVerao As Integer, ByVal idFusoHorario As Integer)
            Me.alteraLocalAsync(nome, utilizaHorarioVerao, idFusoHorario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub alteraLocalAsync(ByVal nome As String, ByVal utilizaHorarioVerao As Integer, ByVal idFusoHorario As Integer, ByVal userState As Object)
            ' Reuses the cached completion delegate after the first asynchronous alteraLocal call.
            If (Me.alteraLocalOperationCompleted Is Nothing) Then
                Me.alteraLocalOperationCompleted = AddressOf Me.OnalteraLocalOperationCompleted
            End If
            Me.InvokeAsync("alteraLocal", New Object() {nome, utilizaHorarioVerao, idFusoHorario}, Me.alteraLocalOperationCompleted, userState)
        End Sub
        
        Private Sub OnalteraLocalOperationCompleted(ByVal arg As Object)
            If (Not (Me.alteraLocalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' State passed to alteraLocalAsync comes back in UserState so the caller can tell
                ' which update finished.
                RaiseEvent alteraLocalCompleted(Me, New alteraLocalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function excluiSetor(ByVal nome As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Removal is keyed only by nome, as with excluiLocal.
            Dim results() As Object = Me.Invoke("excluiSetor", New Object() {nome})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub excluiSetorAsync(ByVal nome As String)
            Me.excluiSetorAsync(nome, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub excluiSetorAsync(ByVal nome As String, ByVal userState As Object)
            If (Me.excluiSetorOperationCompleted Is Nothing) Then
                Me.excluiSetorOperationCompleted = AddressOf Me.OnexcluiSetorOperationCompleted
            End If
            ' Starts the asynchronous removal; the handler attached to excluiSetorCompleted
            ' receives the server string.
            Me.InvokeAsync("excluiSetor", New Object() {nome}, Me.excluiSetorOperationCompleted, userState)
        End Sub
        
        Private Sub OnexcluiSetorOperationCompleted(ByVal arg As Object)
            If (Not (Me.excluiSetorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent excluiSetorCompleted(Me, New excluiSetorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterColaborador(ByVal pis As String) As <System.Xml.Serialization.XmlElementAttribute("return")> colaboradorRemoteOut
            ' The pis string is sent unchanged as the lookup key, with no formatting or validation
            ' on the client.
            Dim results() As Object = Me.Invoke("obterColaborador", New Object() {pis})
            Return CType(results(0),colaboradorRemoteOut)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterColaboradorAsync(ByVal pis As String)
            ' Delegates with Nothing state; concurrent lookups through this overload cannot be
            ' matched to their replies by state.
            Me.obterColaboradorAsync(pis, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterColaboradorAsync(ByVal pis As String, ByVal userState As Object)
            If (Me.obterColaboradorOperationCompleted Is Nothing) Then
                Me.obterColaboradorOperationCompleted = AddressOf Me.OnobterColaboradorOperationCompleted
            End If
            ' Must use the same name and argument layout as obterColaborador for the response to
            ' deserialize to colaboradorRemoteOut.
            Me.InvokeAsync("obterColaborador", New Object() {pis}, Me.obterColaboradorOperationCompleted, userState)
        End Sub
        
        Private Sub OnobterColaboradorOperationCompleted(ByVal arg As Object)
            If (Not (Me.obterColaboradorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the raw results for this lookup along with the error and
                ' cancellation flags.
                RaiseEvent obterColaboradorCompleted(Me, New obterColaboradorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterBiometria(ByVal pis As String) As <System.Xml.Serialization.XmlElementAttribute("return")> biometriaRemoteOut
            ' Queries by the same pis key as obterColaborador but under a different operation, so
            ' the reply deserializes to biometriaRemoteOut.
            Dim results() As Object = Me.Invoke("obterBiometria", New Object() {pis})
            Return CType(results(0),biometriaRemoteOut)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterBiometriaAsync(ByVal pis As String)
            Me.obterBiometriaAsync(pis, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterBiometriaAsync(ByVal pis As String, ByVal userState As Object)
            ' The completion delegate for this operation is created once and then reused.
            If (Me.obterBiometriaOperationCompleted Is Nothing) Then
                Me.obterBiometriaOperationCompleted = AddressOf Me.OnobterBiometriaOperationCompleted
            End If
            Me.InvokeAsync("obterBiometria", New Object() {pis}, Me.obterBiometriaOperationCompleted, userState)
        End Sub
        
        Private Sub OnobterBiometriaOperationCompleted(ByVal arg As Object)
            If (Not (Me.obterBiometriaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error before touching the result, because a faulted call
                ' still raises this event.
                RaiseEvent obterBiometriaCompleted(Me, New obterBiometriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function gravarCartao(ByVal pis As String, ByVal tecnologia As Integer, ByVal cartao As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The three values go in the order pis, tecnologia, cartao; tecnologia is an integer
            ' passed through unchecked.
            Dim results() As Object = Me.Invoke("gravarCartao", New Object() {pis, tecnologia, cartao})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub gravarCartaoAsync(ByVal pis As String, ByVal tecnologia As Integer, ByVal cartao As String)
            ' Adds Nothing as state and forwards to the full overload.
            Me.gravarCartaoAsync(pis, tecnologia, cartao, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gravarCartaoAsync(ByVal pis As String, ByVal tecnologia As Integer, ByVal cartao As String, ByVal userState As Object)
            If (Me.gravarCartaoOperationCompleted Is Nothing) Then
                Me.gravarCartaoOperationCompleted = AddressOf Me.OngravarCartaoOperationCompleted
            End If
            ' Argument positions here must stay in step with gravarCartao so both send the same
            ' SOAP parts.
            Me.InvokeAsync("gravarCartao", New Object() {pis, tecnologia, cartao}, Me.gravarCartaoOperationCompleted, userState)
        End Sub
        
        Private Sub OngravarCartaoOperationCompleted(ByVal arg As Object)
            If (Not (Me.gravarCartaoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Turns the completion data into gravarCartaoCompletedEventArgs for subscribers.
                RaiseEvent gravarCartaoCompleted(Me, New gravarCartaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insereEmpresa(ByVal nome As String, ByVal cei As String, ByVal cidade As String, ByVal siglaEstado As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Six values are sent positionally; the two string identifiers cei and
            ' identificacaoEmpresa sit on either side of the integer tipoIdentificacaoEmpresa, so
            ' reordering them would still serialize but send wrong data.
            Dim results() As Object = Me.Invoke("insereEmpresa", New Object() {nome, cei, cidade, siglaEstado, tipoIdentificacaoEmpresa, identificacaoEmpresa})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insereEmpresaAsync(ByVal nome As String, ByVal cei As String, ByVal cidade As String, ByVal siglaEstado As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String)
            ' Forwards all six values plus Nothing as state to the seven-argument overload.
            Me.insereEmpresaAsync(nome, cei, cidade, siglaEstado, tipoIdentificacaoEmpresa, identificacaoEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insereEmpresaAsync(ByVal nome As String, ByVal cei As String, ByVal cidade As String, ByVal siglaEstado As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal userState As Object)
            ' The insereEmpresa completion delegate is created on the first asynchronous call and
            ' reused afterward.
            If (Me.insereEmpresaOperationCompleted Is Nothing) Then
                Me.insereEmpresaOperationCompleted = AddressOf Me.OninsereEmpresaOperationCompleted
            End If
            ' Uses the same six-element array layout as insereEmpresa; the result comes back
            ' through the registered completion delegate, not through a return value.
            Me.InvokeAsync("insereEmpresa", New Object() {nome, cei, cidade, siglaEstado, tipoIdentificacaoEmpresa, identificacaoEmpresa}, Me.insereEmpresaOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
