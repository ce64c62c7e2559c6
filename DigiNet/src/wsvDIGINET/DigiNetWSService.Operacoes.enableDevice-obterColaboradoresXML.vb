' Client-side SOAP bindings for a remote service that manages devices and collaborators, with each
' remote operation exposed as a blocking function, two async overloads and, for most, a private
' completion handler. A blocking call passes the operation name and an ordered argument array to
' Invoke. Invoke serializes the request, waits for the response and returns the deserialized
' return values, of which only the first is used. An async call lazily stores a callback delegate
' in a per-operation field and starts InvokeAsync with it. That callback later raises the matching
' Completed event with the results, error, cancellation flag and caller's state, while URL,
' credentials and timeouts come from the inherited SoapHttpClientProtocol settings of the
' instance. Option Strict Off permits implicit narrowing and late binding here, yet every
' conversion in the file is an explicit CType.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsvDIGINET
    
    Partial Public Class DigiNetWSService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Private Sub OndeviceIsOnlineOperationCompleted(ByVal arg As Object)
            ' deviceIsOnlineCompletedEvent is the hidden delegate field that Visual Basic creates
            ' behind the deviceIsOnlineCompleted event. Testing it for Nothing skips building
            ' event arguments when no handler is attached, because nobody would receive them.
            If (Not (Me.deviceIsOnlineCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
                ' what arrives here. Results holds the deserialized return values on success. On a
                ' fault or a cancellation, Error or Cancelled carries the outcome instead.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts are forwarded unchanged. A subscriber matches this completion to
                ' its request through UserState and has to look at Error and Cancelled before
                ' trusting the result.
                RaiseEvent deviceIsOnlineCompleted(Me, New deviceIsOnlineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function enableDevice(ByVal deviceExternalId As Long, ByVal instanceId As Long) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Invoke looks up the method metadata by this name among the proxy's attributed
            ' methods, so the string has to equal the VB method name exactly. Each array element
            ' pairs with the parameter at the same position in the signature, here
            ' deviceExternalId then instanceId. The thread blocks until the response arrives, and
            ' a SOAP fault from the server surfaces as an exception instead of a return value.
            Dim results() As Object = Me.Invoke("enableDevice", New Object() {deviceExternalId, instanceId})
            ' results(0) is the value of the response element named return, as the attribute on
            ' the return type declares. If it is Nothing, CType gives Nothing, so callers can
            ' receive a null string without any exception.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub enableDeviceAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long)
            ' The short overload forwards Nothing as the caller's state, so the completed event
            ' reports UserState as Nothing and the caller cannot tell this call apart from others
            ' by its state.
            Me.enableDeviceAsync(deviceExternalId, instanceId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub enableDeviceAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal userState As Object)
            ' The completion delegate is created on the first async enableDevice call on this
            ' instance. Every later call reuses it, so there is no new delegate per request.
            If (Me.enableDeviceOperationCompleted Is Nothing) Then
                Me.enableDeviceOperationCompleted = AddressOf Me.OnenableDeviceOperationCompleted
            End If
            ' InvokeAsync returns at once and serializes the same ordered arguments as the
            ' blocking enableDevice. When the response arrives, it calls the stored delegate
            ' through the AsyncOperation it creates for userState, so handlers run on the caller's
            ' synchronization context when one exists.
            Me.InvokeAsync("enableDevice", New Object() {deviceExternalId, instanceId}, Me.enableDeviceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the generic completion argument for enableDevice and turns it into the typed
        ''' enableDeviceCompletedEventArgs that subscribers see.
        ''' </summary>
        Private Sub OnenableDeviceOperationCompleted(ByVal arg As Object)
            ' When nothing subscribes to enableDeviceCompleted, the response has still been read,
            ' but no event arguments are built and the result is dropped.
            If (Not (Me.enableDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent enableDeviceCompleted(Me, New enableDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function deviceExists(ByVal deviceExternalId As Long, ByVal instanceId As Long) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' Same request shape as enableDevice, using the same two ids, but the response element
            ' is read as a Boolean.
            Dim results() As Object = Me.Invoke("deviceExists", New Object() {deviceExternalId, instanceId})
            ' If results(0) were Nothing, CType to Boolean would yield False and would not throw,
            ' so a missing value looks the same as an explicit false answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub deviceExistsAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long)
            ' Forwards with no state, so deviceExistsCompleted handlers get UserState as Nothing.
            Me.deviceExistsAsync(deviceExternalId, instanceId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deviceExistsAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal userState As Object)
            ' Lazy creation keeps one callback per instance for deviceExists, shared by all of its
            ' pending calls.
            If (Me.deviceExistsOperationCompleted Is Nothing) Then
                Me.deviceExistsOperationCompleted = AddressOf Me.OndeviceExistsOperationCompleted
            End If
            ' Arguments go in the same order as the blocking deviceExists. The Boolean answer
            ' reaches subscribers only through deviceExistsCompleted, never as a return value
            ' here.
            Me.InvokeAsync("deviceExists", New Object() {deviceExternalId, instanceId}, Me.deviceExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OndeviceExistsOperationCompleted(ByVal arg As Object)
            ' The delegate field is tested so event arguments are built only when
            ' deviceExistsCompleted has at least one handler.
            If (Not (Me.deviceExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass straight into the typed arguments.
                ' On a failed call, Error is set and the result is not meaningful.
                RaiseEvent deviceExistsCompleted(Me, New deviceExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDeviceList(ByVal instanceType As Integer, ByVal instanceId As Long) As <System.Xml.Serialization.XmlArrayAttribute("return"), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> deviceResponse()
            ' instanceType is an Integer and goes first, and instanceId is a Long and goes second.
            ' The array has to follow the signature order, because Invoke pairs elements with
            ' parameters by position.
            Dim results() As Object = Me.Invoke("getDeviceList", New Object() {instanceType, instanceId})
            ' The response is an XML array named return whose unqualified item elements each
            ' deserialize into a deviceResponse. The CType only narrows the already typed array.
            ' When results(0) is Nothing, the function returns Nothing, so callers should check
            ' before iterating.
            Return CType(results(0),deviceResponse())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDeviceListAsync(ByVal instanceType As Integer, ByVal instanceId As Long)
            ' Convenience overload that sends no user state to the completion event.
            Me.getDeviceListAsync(instanceType, instanceId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDeviceListAsync(ByVal instanceType As Integer, ByVal instanceId As Long, ByVal userState As Object)
            ' Creates the getDeviceList callback once per instance, so it can be reused.
            If (Me.getDeviceListOperationCompleted Is Nothing) Then
                Me.getDeviceListOperationCompleted = AddressOf Me.OngetDeviceListOperationCompleted
            End If
            ' The same two values as the blocking call are sent. The device array is later handed
            ' to getDeviceListCompleted instead of being returned.
            Me.InvokeAsync("getDeviceList", New Object() {instanceType, instanceId}, Me.getDeviceListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDeviceListOperationCompleted(ByVal arg As Object)
            ' Skips the wrapping work when getDeviceListCompleted has no subscribers.
            If (Not (Me.getDeviceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap the raw Results array. The deviceResponse array is
                ' inside it at index 0, as in the blocking method.
                RaiseEvent getDeviceListCompleted(Me, New getDeviceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function updateDevice(ByVal name As String, ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal deviceTypeId As Long, ByVal ip As String, ByVal nrp As String, ByVal companyIdentificationType As Integer, ByVal companyIdentification As String, ByVal placeName As String, ByVal biometricValidation As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Ten values are serialized in exactly this order, mirroring the signature: name, the
            ' three numeric ids, ip, nrp, the company identification pair, placeName and
            ' biometricValidation. Reordering the array without reordering the parameters would
            ' send values under the wrong parameters.
            Dim results() As Object = Me.Invoke("updateDevice", New Object() {name, deviceExternalId, instanceId, deviceTypeId, ip, nrp, companyIdentificationType, companyIdentification, placeName, biometricValidation})
            ' Any status text the server returns is passed back as it is. A Nothing element
            ' becomes a Nothing string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateDeviceAsync(ByVal name As String, ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal deviceTypeId As Long, ByVal ip As String, ByVal nrp As String, ByVal companyIdentificationType As Integer, ByVal companyIdentification As String, ByVal placeName As String, ByVal biometricValidation As Integer)
            ' Forwards all ten values with Nothing as state.
            Me.updateDeviceAsync(name, deviceExternalId, instanceId, deviceTypeId, ip, nrp, companyIdentificationType, companyIdentification, placeName, biometricValidation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateDeviceAsync(ByVal name As String, ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal deviceTypeId As Long, ByVal ip As String, ByVal nrp As String, ByVal companyIdentificationType As Integer, ByVal companyIdentification As String, ByVal placeName As String, ByVal biometricValidation As Integer, ByVal userState As Object)
            ' One updateDevice callback is stored per instance and reused on every later async
            ' update.
            If (Me.updateDeviceOperationCompleted Is Nothing) Then
                Me.updateDeviceOperationCompleted = AddressOf Me.OnupdateDeviceOperationCompleted
            End If
            ' Uses the same ten-element argument array as the blocking updateDevice, so a change
            ' to one list has to be mirrored in the other.
            Me.InvokeAsync("updateDevice", New Object() {name, deviceExternalId, instanceId, deviceTypeId, ip, nrp, companyIdentificationType, companyIdentification, placeName, biometricValidation}, Me.updateDeviceOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateDeviceOperationCompleted(ByVal arg As Object)
            ' No handler on updateDeviceCompleted means the completion is ignored after the
            ' response has been read.
            If (Not (Me.updateDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState comes back unchanged, which lets several outstanding
                ' updates be told apart.
                RaiseEvent updateDeviceCompleted(Me, New updateDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insertDevice(ByVal name As String, ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal deviceTypeId As Long, ByVal ip As String, ByVal nrp As String, ByVal companyIdentificationType As Integer, ByVal companyIdentification As String, ByVal placeName As String, ByVal biometricValidation As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The parameter list and order are identical to updateDevice. Only the operation name
            ' differs, and that name is all that routes the request to a different server
            ' operation.
            Dim results() As Object = Me.Invoke("insertDevice", New Object() {name, deviceExternalId, instanceId, deviceTypeId, ip, nrp, companyIdentificationType, companyIdentification, placeName, biometricValidation})
            ' Same conversion as updateDevice: the single return element as a String, or Nothing
            ' if absent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insertDeviceAsync(ByVal name As String, ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal deviceTypeId As Long, ByVal ip As String, ByVal nrp As String, ByVal companyIdentificationType As Integer, ByVal companyIdentification As String, ByVal placeName As String, ByVal biometricValidation As Integer)
            ' Forwards with Nothing as state, as the other short overloads do.
            Me.insertDeviceAsync(name, deviceExternalId, instanceId, deviceTypeId, ip, nrp, companyIdentificationType, companyIdentification, placeName, biometricValidation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insertDeviceAsync(ByVal name As String, ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal deviceTypeId As Long, ByVal ip As String, ByVal nrp As String, ByVal companyIdentificationType As Integer, ByVal companyIdentification As String, ByVal placeName As String, ByVal biometricValidation As Integer, ByVal userState As Object)
            ' Lazily stores the insertDevice callback. Mixing it up with the updateDevice field
            ' would raise the wrong event for a completed insert.
            If (Me.insertDeviceOperationCompleted Is Nothing) Then
                Me.insertDeviceOperationCompleted = AddressOf Me.OninsertDeviceOperationCompleted
            End If
            ' Sends the same ten values in the same order as the blocking insertDevice.
            Me.InvokeAsync("insertDevice", New Object() {name, deviceExternalId, instanceId, deviceTypeId, ip, nrp, companyIdentificationType, companyIdentification, placeName, biometricValidation}, Me.insertDeviceOperationCompleted, userState)
        End Sub
        
        Private Sub OninsertDeviceOperationCompleted(ByVal arg As Object)
            ' Creates insertDeviceCompletedEventArgs only if someone listens for
            ' insertDeviceCompleted.
            If (Not (Me.insertDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent insertDeviceCompleted(Me, New insertDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function deleteDevice(ByVal deviceExternalId As Long, ByVal instanceId As Long) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Takes the same two numeric ids as enableDevice and deviceExists, under its own
            ' operation name.
            Dim results() As Object = Me.Invoke("deleteDevice", New Object() {deviceExternalId, instanceId})
            ' The return element is cast to String, so a null element reaches the caller as
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub deleteDeviceAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long)
            ' Short form with no caller state.
            Me.deleteDeviceAsync(deviceExternalId, instanceId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteDeviceAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal userState As Object)
            ' Lazily stores the deleteDevice callback and reuses it for every later async delete
            ' on this instance.
            If (Me.deleteDeviceOperationCompleted Is Nothing) Then
                Me.deleteDeviceOperationCompleted = AddressOf Me.OndeleteDeviceOperationCompleted
            End If
            ' Starts the delete without blocking. The outcome arrives only through
            ' deleteDeviceCompleted.
            Me.InvokeAsync("deleteDevice", New Object() {deviceExternalId, instanceId}, Me.deleteDeviceOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteDeviceOperationCompleted(ByVal arg As Object)
            ' Skips the event when nothing subscribes to deleteDeviceCompleted.
            If (Not (Me.deleteDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteDeviceCompleted(Me, New deleteDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function excluiDispositivo(ByVal nrp As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Identifies the target by the single nrp string, where deleteDevice uses two numeric
            ' ids. The one-element array still has to match the single parameter.
            Dim results() As Object = Me.Invoke("excluiDispositivo", New Object() {nrp})
            ' Returns the server's string as it is, or Nothing when the element is empty.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub excluiDispositivoAsync(ByVal nrp As String)
            ' Forwards nrp with Nothing as state.
            Me.excluiDispositivoAsync(nrp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub excluiDispositivoAsync(ByVal nrp As String, ByVal userState As Object)
            ' One excluiDispositivo callback per instance, created on first async use.
            If (Me.excluiDispositivoOperationCompleted Is Nothing) Then
                Me.excluiDispositivoOperationCompleted = AddressOf Me.OnexcluiDispositivoOperationCompleted
            End If
            ' Single-argument request. The outcome goes to excluiDispositivoCompleted.
            Me.InvokeAsync("excluiDispositivo", New Object() {nrp}, Me.excluiDispositivoOperationCompleted, userState)
        End Sub
        
        Private Sub OnexcluiDispositivoOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when excluiDispositivoCompleted has subscribers.
            If (Not (Me.excluiDispositivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent excluiDispositivoCompleted(Me, New excluiDispositivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterDispositivoXML(ByVal nrp As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Looks a device up by nrp. The answer is one String element named return, not a typed
            ' object, so any structure inside it is left for the caller to parse.
            Dim results() As Object = Me.Invoke("obterDispositivoXML", New Object() {nrp})
            ' A null return element yields Nothing and not an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterDispositivoXMLAsync(ByVal nrp As String)
            ' Short overload with no caller state.
            Me.obterDispositivoXMLAsync(nrp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterDispositivoXMLAsync(ByVal nrp As String, ByVal userState As Object)
            ' Creates the obterDispositivoXML callback on first use and reuses it afterwards.
            If (Me.obterDispositivoXMLOperationCompleted Is Nothing) Then
                Me.obterDispositivoXMLOperationCompleted = AddressOf Me.OnobterDispositivoXMLOperationCompleted
            End If
            ' Sends only nrp. The returned text reaches obterDispositivoXMLCompleted handlers.
            Me.InvokeAsync("obterDispositivoXML", New Object() {nrp}, Me.obterDispositivoXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnobterDispositivoXMLOperationCompleted(ByVal arg As Object)
            ' Skips the event when obterDispositivoXMLCompleted has no handler.
            If (Not (Me.obterDispositivoXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obterDispositivoXMLCompleted(Me, New obterDispositivoXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insereDispositivo(ByVal nome As String, ByVal ip As String, ByVal nrp As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal local As String, ByVal validacaoBiometrica As Integer, ByVal cei As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Eight values go in this order: nome, ip, nrp, the two company identification values,
            ' local, validacaoBiometrica and cei. atualizaDispositivo uses the same fields but
            ' puts nrp first, so an argument array built for one would misplace values in the
            ' other.
            Dim results() As Object = Me.Invoke("insereDispositivo", New Object() {nome, ip, nrp, tipoIdentificacaoEmpresa, identificacaoEmpresa, local, validacaoBiometrica, cei})
            ' The single return element is passed back as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insereDispositivoAsync(ByVal nome As String, ByVal ip As String, ByVal nrp As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal local As String, ByVal validacaoBiometrica As Integer, ByVal cei As String)
            ' Forwards all eight values with Nothing as state.
            Me.insereDispositivoAsync(nome, ip, nrp, tipoIdentificacaoEmpresa, identificacaoEmpresa, local, validacaoBiometrica, cei, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insereDispositivoAsync(ByVal nome As String, ByVal ip As String, ByVal nrp As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal local As String, ByVal validacaoBiometrica As Integer, ByVal cei As String, ByVal userState As Object)
            ' Lazily stores the insereDispositivo callback for reuse on this instance.
            If (Me.insereDispositivoOperationCompleted Is Nothing) Then
                Me.insereDispositivoOperationCompleted = AddressOf Me.OninsereDispositivoOperationCompleted
            End If
            ' The argument order matches the blocking insereDispositivo, not atualizaDispositivo.
            Me.InvokeAsync("insereDispositivo", New Object() {nome, ip, nrp, tipoIdentificacaoEmpresa, identificacaoEmpresa, local, validacaoBiometrica, cei}, Me.insereDispositivoOperationCompleted, userState)
        End Sub
        
        Private Sub OninsereDispositivoOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only for subscribed listeners.
            If (Not (Me.insereDispositivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent insereDispositivoCompleted(Me, New insereDispositivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function atualizaDispositivo(ByVal nrp As String, ByVal nome As String, ByVal ip As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal local As String, ByVal validacaoBiometrica As Integer, ByVal cei As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' nrp leads here, followed by nome and ip, unlike insereDispositivo where nrp is
            ' third. Invoke pairs elements by position, so this array has to keep matching this
            ' signature.
            Dim results() As Object = Me.Invoke("atualizaDispositivo", New Object() {nrp, nome, ip, tipoIdentificacaoEmpresa, identificacaoEmpresa, local, validacaoBiometrica, cei})
            ' Casts the return element to String, giving Nothing when it is absent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub atualizaDispositivoAsync(ByVal nrp As String, ByVal nome As String, ByVal ip As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal local As String, ByVal validacaoBiometrica As Integer, ByVal cei As String)
            ' Short form with no caller state.
            Me.atualizaDispositivoAsync(nrp, nome, ip, tipoIdentificacaoEmpresa, identificacaoEmpresa, local, validacaoBiometrica, cei, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub atualizaDispositivoAsync(ByVal nrp As String, ByVal nome As String, ByVal ip As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal local As String, ByVal validacaoBiometrica As Integer, ByVal cei As String, ByVal userState As Object)
            ' One atualizaDispositivo callback per instance, created on first use.
            If (Me.atualizaDispositivoOperationCompleted Is Nothing) Then
                Me.atualizaDispositivoOperationCompleted = AddressOf Me.OnatualizaDispositivoOperationCompleted
            End If
            ' Same eight-element order as the blocking atualizaDispositivo, with nrp first.
            Me.InvokeAsync("atualizaDispositivo", New Object() {nrp, nome, ip, tipoIdentificacaoEmpresa, identificacaoEmpresa, local, validacaoBiometrica, cei}, Me.atualizaDispositivoOperationCompleted, userState)
        End Sub
        
        Private Sub OnatualizaDispositivoOperationCompleted(ByVal arg As Object)
            ' Skips the event when atualizaDispositivoCompleted has no handler.
            If (Not (Me.atualizaDispositivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent atualizaDispositivoCompleted(Me, New atualizaDispositivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterColaboradores(ByVal nome As String, ByVal pis As String, ByVal inicio As Integer, ByVal fim As Integer) As <System.Xml.Serialization.XmlArrayAttribute("return"), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> colaboradoresConsultaRemoteOut()
            ' Sends nome and pis as strings, then inicio and fim as Integers, in signature order.
            Dim results() As Object = Me.Invoke("obterColaboradores", New Object() {nome, pis, inicio, fim})
            ' The return array named return holds unqualified item elements, each deserialized
            ' into a colaboradoresConsultaRemoteOut. The function returns Nothing if results(0) is
            ' Nothing.
            Return CType(results(0),colaboradoresConsultaRemoteOut())
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterColaboradoresAsync(ByVal nome As String, ByVal pis As String, ByVal inicio As Integer, ByVal fim As Integer)
            ' Forwards the four filters with Nothing as state.
            Me.obterColaboradoresAsync(nome, pis, inicio, fim, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterColaboradoresAsync(ByVal nome As String, ByVal pis As String, ByVal inicio As Integer, ByVal fim As Integer, ByVal userState As Object)
            ' Lazily creates and stores the obterColaboradores callback.
            If (Me.obterColaboradoresOperationCompleted Is Nothing) Then
                Me.obterColaboradoresOperationCompleted = AddressOf Me.OnobterColaboradoresOperationCompleted
            End If
            ' The typed array later reaches obterColaboradoresCompleted inside its Results.
            Me.InvokeAsync("obterColaboradores", New Object() {nome, pis, inicio, fim}, Me.obterColaboradoresOperationCompleted, userState)
        End Sub
        
        Private Sub OnobterColaboradoresOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event arguments are built.
            If (Not (Me.obterColaboradoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obterColaboradoresCompleted(Me, New obterColaboradoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterDispositivoXMLByPis(ByVal pis As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Lookup keyed by pis instead of nrp. The result is again a single String element.
            Dim results() As Object = Me.Invoke("obterDispositivoXMLByPis", New Object() {pis})
            ' Returns Nothing if the return element is empty.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterDispositivoXMLByPisAsync(ByVal pis As String)
            ' Short overload with no caller state.
            Me.obterDispositivoXMLByPisAsync(pis, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterDispositivoXMLByPisAsync(ByVal pis As String, ByVal userState As Object)
            ' One callback per instance for obterDispositivoXMLByPis.
            If (Me.obterDispositivoXMLByPisOperationCompleted Is Nothing) Then
                Me.obterDispositivoXMLByPisOperationCompleted = AddressOf Me.OnobterDispositivoXMLByPisOperationCompleted
            End If
            ' Sends the single pis value. The text result goes to
            ' obterDispositivoXMLByPisCompleted.
            Me.InvokeAsync("obterDispositivoXMLByPis", New Object() {pis}, Me.obterDispositivoXMLByPisOperationCompleted, userState)
        End Sub
        
        Private Sub OnobterDispositivoXMLByPisOperationCompleted(ByVal arg As Object)
            ' Skips the event when it has no handler.
            If (Not (Me.obterDispositivoXMLByPisCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obterDispositivoXMLByPisCompleted(Me, New obterDispositivoXMLByPisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterColaboradorXML(ByVal pis As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Takes pis as its only parameter, like obterDispositivoXMLByPis, but calls a
            ' different operation name.
            Dim results() As Object = Me.Invoke("obterColaboradorXML", New Object() {pis})
            ' The string from the server comes back as it is, or Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterColaboradorXMLAsync(ByVal pis As String)
            ' Forwards pis with no state.
            Me.obterColaboradorXMLAsync(pis, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obterColaboradorXMLAsync(ByVal pis As String, ByVal userState As Object)
            ' Created once per instance and reused by later async calls.
            If (Me.obterColaboradorXMLOperationCompleted Is Nothing) Then
                Me.obterColaboradorXMLOperationCompleted = AddressOf Me.OnobterColaboradorXMLOperationCompleted
            End If
            ' Non-blocking form. The outcome reaches obterColaboradorXMLCompleted.
            Me.InvokeAsync("obterColaboradorXML", New Object() {pis}, Me.obterColaboradorXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnobterColaboradorXMLOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when a handler exists.
            If (Not (Me.obterColaboradorXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obterColaboradorXMLCompleted(Me, New obterColaboradorXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function excluiColaborador(ByVal pis As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Removes by pis, while excluiDispositivo removes by nrp. Both send one string and get
            ' one string back.
            Dim results() As Object = Me.Invoke("excluiColaborador", New Object() {pis})
            ' Cast of the single return element. A null element gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub excluiColaboradorAsync(ByVal pis As String)
            ' Short form with Nothing as state.
            Me.excluiColaboradorAsync(pis, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub excluiColaboradorAsync(ByVal pis As String, ByVal userState As Object)
            ' Lazily stores the excluiColaborador callback.
            If (Me.excluiColaboradorOperationCompleted Is Nothing) Then
                Me.excluiColaboradorOperationCompleted = AddressOf Me.OnexcluiColaboradorOperationCompleted
            End If
            ' Sends pis alone. The outcome arrives through excluiColaboradorCompleted.
            Me.InvokeAsync("excluiColaborador", New Object() {pis}, Me.excluiColaboradorOperationCompleted, userState)
        End Sub
        
        Private Sub OnexcluiColaboradorOperationCompleted(ByVal arg As Object)
            ' Skips the event when nothing subscribes.
            If (Not (Me.excluiColaboradorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent excluiColaboradorCompleted(Me, New excluiColaboradorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function gravarBiometriaHex(ByVal pis As String, ByVal biometriaSagem1 As String, ByVal biometriaSagem2 As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Three strings are sent in the order pis, biometriaSagem1, biometriaSagem2. This
            ' method does not check or transform them, so they travel exactly as the caller passes
            ' them.
            Dim results() As Object = Me.Invoke("gravarBiometriaHex", New Object() {pis, biometriaSagem1, biometriaSagem2})
            ' The server's reply comes back as a String, or Nothing when empty.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub gravarBiometriaHexAsync(ByVal pis As String, ByVal biometriaSagem1 As String, ByVal biometriaSagem2 As String)
            ' Forwards all three strings with no state.
            Me.gravarBiometriaHexAsync(pis, biometriaSagem1, biometriaSagem2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub gravarBiometriaHexAsync(ByVal pis As String, ByVal biometriaSagem1 As String, ByVal biometriaSagem2 As String, ByVal userState As Object)
            ' One gravarBiometriaHex callback per instance, created on first use.
            If (Me.gravarBiometriaHexOperationCompleted Is Nothing) Then
                Me.gravarBiometriaHexOperationCompleted = AddressOf Me.OngravarBiometriaHexOperationCompleted
            End If
            ' Same three-element order as the blocking call. The result goes to
            ' gravarBiometriaHexCompleted.
            Me.InvokeAsync("gravarBiometriaHex", New Object() {pis, biometriaSagem1, biometriaSagem2}, Me.gravarBiometriaHexOperationCompleted, userState)
        End Sub
        
        Private Sub OngravarBiometriaHexOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when gravarBiometriaHexCompleted has a listener.
            If (Not (Me.gravarBiometriaHexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gravarBiometriaHexCompleted(Me, New gravarBiometriaHexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterColaboradoresXML(ByVal nome As String, ByVal pis As String, ByVal inicio As Integer, ByVal fim As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Takes the same four inputs in the same order as obterColaboradores. The response,
            ' however, is a single String element named return instead of an item array, so no
            ' colaboradoresConsultaRemoteOut objects are built.
            Dim results() As Object = Me.Invoke("obterColaboradoresXML", New Object() {nome, pis, inicio, fim})
            ' Hands back the raw string, or Nothing when the element is absent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obterColaboradoresXMLAsync(ByVal nome As String, ByVal pis As String, ByVal inicio As Integer, ByVal fim As Integer)
            ' Forwards the four filters with Nothing as the caller's state to the overload that
            ' takes userState.
            Me.obterColaboradoresXMLAsync(nome, pis, inicio, fim, Nothing)
        End Sub
        
    End Class
    
End Namespace
