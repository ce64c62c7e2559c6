' Client-side proxy members that expose remote SOAP operations in RPC/literal style as ordinary
' methods on a class derived from SoapHttpClientProtocol. Most operations come in three shapes
' that share one pattern. The first is a blocking function that packs its arguments into an Object
' array in declared order, calls Invoke with the operation name and casts the first result slot.
' The second is an async overload that forwards Nothing as userState. The third is an async
' overload that creates a completion delegate in a per-operation field on first use and passes it
' to InvokeAsync. When an async call ends, the library calls the matching On…OperationCompleted
' handler, which wraps the InvokeCompletedEventArgs in an operation-specific args object and
' raises the typed event only if it has subscribers.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsvDIGINET
    
    Partial Public Class DigiNetWSService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the insereEmpresa async call. The library hands over the outcome
        ''' as a plain Object, so it is cast back to InvokeCompletedEventArgs. Its four parts,
        ''' Results, Error, Cancelled and UserState, are then passed into the operation-specific
        ''' args type. A server fault or a cancellation also ends up here, carried in Error and
        ''' Cancelled rather than thrown.
        ''' </summary>
        Private Sub OninsereEmpresaOperationCompleted(ByVal arg As Object)
            ' Not binds more loosely than Is, so this reads Not (field Is Nothing). The field is
            ' the compiler-generated backing field of the event, and with no subscriber the
            ' response is dropped without building any args object.
            If (Not (Me.insereEmpresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent insereEmpresaCompleted(Me, New insereEmpresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC style with Literal use writes each argument as a plain child element of the request
        ''' wrapper, named after its parameter. The return value is read from the element named
        ''' return given on the result type, so renaming or reordering parameters here changes the
        ''' message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function alteraEmpresa(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal nome As String, ByVal cei As String, ByVal cidade As String, ByVal siglaEstado As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Invoke blocks until the response arrives and reports failure by throwing: a
            ' SoapException for a SOAP fault, a WebException for transport errors. It does not
            ' return an error value. The six values are matched to the method's parameters by
            ' position, and the Integer is boxed into the array.
            Dim results() As Object = Me.Invoke("alteraEmpresa", New Object() {tipoIdentificacaoEmpresa, identificacaoEmpresa, nome, cei, cidade, siglaEstado})
            ' Results holds the return value at index 0, followed by any out parameters, of which
            ' this operation has none. The slot is cast straight to String with no checks.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with userState Nothing, so the completed event will
        ''' carry Nothing in UserState.
        ''' </summary>
        Public Overloads Sub alteraEmpresaAsync(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal nome As String, ByVal cei As String, ByVal cidade As String, ByVal siglaEstado As String)
            Me.alteraEmpresaAsync(tipoIdentificacaoEmpresa, identificacaoEmpresa, nome, cei, cidade, siglaEstado, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; the outcome arrives only through the
        ''' alteraEmpresaCompleted event. userState comes back in the event args and is also the key
        ''' that CancelAsync takes to cancel this particular pending call.
        ''' </summary>
        Public Overloads Sub alteraEmpresaAsync(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal nome As String, ByVal cei As String, ByVal cidade As String, ByVal siglaEstado As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and then reused by every
            ' later call on this proxy instance, so the handler is bound once rather than
            ' allocated per call.
            If (Me.alteraEmpresaOperationCompleted Is Nothing) Then
                Me.alteraEmpresaOperationCompleted = AddressOf Me.OnalteraEmpresaOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context and posts the completion
            ' delegate back to it, so in a UI application the event is raised on the thread that
            ' started the call. The argument array mirrors the blocking version exactly.
            Me.InvokeAsync("alteraEmpresa", New Object() {tipoIdentificacaoEmpresa, identificacaoEmpresa, nome, cei, cidade, siglaEstado}, Me.alteraEmpresaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Results is forwarded as the whole array without being indexed or cast here, so a failed
        ''' call with no results does not throw inside this handler.
        ''' </summary>
        Private Sub OnalteraEmpresaOperationCompleted(ByVal arg As Object)
            If (Not (Me.alteraEmpresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent alteraEmpresaCompleted(Me, New alteraEmpresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both byte-array parameters are marked base64Binary, so the serializer writes each
        ''' array's bytes as base64 text inside its element instead of as a sequence of child
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function gravarBiometria(ByVal pis As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal biometriaSagem1() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal biometriaSagem2() As Byte) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Three values in declared order: the String first, then the two byte arrays.
            Dim results() As Object = Me.Invoke("gravarBiometria", New Object() {pis, biometriaSagem1, biometriaSagem2})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState; otherwise the same as the four-argument overload.
        ''' </summary>
        Public Overloads Sub gravarBiometriaAsync(ByVal pis As String, ByVal biometriaSagem1() As Byte, ByVal biometriaSagem2() As Byte)
            Me.gravarBiometriaAsync(pis, biometriaSagem1, biometriaSagem2, Nothing)
        End Sub
        
        Public Overloads Sub gravarBiometriaAsync(ByVal pis As String, ByVal biometriaSagem1() As Byte, ByVal biometriaSagem2() As Byte, ByVal userState As Object)
            ' Same one-time delegate binding as the other operations, here pointing at
            ' OngravarBiometriaOperationCompleted.
            If (Me.gravarBiometriaOperationCompleted Is Nothing) Then
                Me.gravarBiometriaOperationCompleted = AddressOf Me.OngravarBiometriaOperationCompleted
            End If
            ' Uses the same three-slot argument array as gravarBiometria, so both must change
            ' together if the order changes.
            Me.InvokeAsync("gravarBiometria", New Object() {pis, biometriaSagem1, biometriaSagem2}, Me.gravarBiometriaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Nothing in this handler inspects Error. A subscriber must check Error and Cancelled
        ''' before it reads a result from the args.
        ''' </summary>
        Private Sub OngravarBiometriaOperationCompleted(ByVal arg As Object)
            If (Not (Me.gravarBiometriaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gravarBiometriaCompleted(Me, New gravarBiometriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three parameters: an Integer followed by two Strings. obterEmpresa and obterEmpresaXML
        ''' send the same trio of types in the same order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function excluiEmpresa(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal cei As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The Integer is boxed at slot 0, and the two Strings fill slots 1 and 2.
            Dim results() As Object = Me.Invoke("excluiEmpresa", New Object() {tipoIdentificacaoEmpresa, identificacaoEmpresa, cei})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub excluiEmpresaAsync(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal cei As String)
            Me.excluiEmpresaAsync(tipoIdentificacaoEmpresa, identificacaoEmpresa, cei, Nothing)
        End Sub
        
        Public Overloads Sub excluiEmpresaAsync(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal cei As String, ByVal userState As Object)
            ' Binds the completion delegate on first use only; later calls reuse the stored field.
            If (Me.excluiEmpresaOperationCompleted Is Nothing) Then
                Me.excluiEmpresaOperationCompleted = AddressOf Me.OnexcluiEmpresaOperationCompleted
            End If
            Me.InvokeAsync("excluiEmpresa", New Object() {tipoIdentificacaoEmpresa, identificacaoEmpresa, cei}, Me.excluiEmpresaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises excluiEmpresaCompleted with the library's results, error, cancellation flag and
        ''' user state, unchanged.
        ''' </summary>
        Private Sub OnexcluiEmpresaOperationCompleted(ByVal arg As Object)
            If (Not (Me.excluiEmpresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent excluiEmpresaCompleted(Me, New excluiEmpresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The largest request here: eleven arguments, nine Strings and two Integers at positions
        ''' seven and ten. Each is sent as a literal element named after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function updatePerson(ByVal pis As String, ByVal nome As String, ByVal matricula As String, ByVal mifare As String, ByVal codigoBarras As String, ByVal rfid As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal setor As String, ByVal permiteTeclado As Integer, ByVal cei As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Matching is positional. Swapping two String values in this array would still
            ' compile, and each value would be sent under the other parameter's element name with
            ' no error raised.
            Dim results() As Object = Me.Invoke("updatePerson", New Object() {pis, nome, matricula, mifare, codigoBarras, rfid, tipoIdentificacaoEmpresa, identificacaoEmpresa, setor, permiteTeclado, cei})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub updatePersonAsync(ByVal pis As String, ByVal nome As String, ByVal matricula As String, ByVal mifare As String, ByVal codigoBarras As String, ByVal rfid As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal setor As String, ByVal permiteTeclado As Integer, ByVal cei As String)
            ' Appends Nothing as the twelfth argument, the userState, and otherwise passes the
            ' eleven values through unchanged.
            Me.updatePersonAsync(pis, nome, matricula, mifare, codigoBarras, rfid, tipoIdentificacaoEmpresa, identificacaoEmpresa, setor, permiteTeclado, cei, Nothing)
        End Sub
        
        Public Overloads Sub updatePersonAsync(ByVal pis As String, ByVal nome As String, ByVal matricula As String, ByVal mifare As String, ByVal codigoBarras As String, ByVal rfid As String, ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal setor As String, ByVal permiteTeclado As Integer, ByVal cei As String, ByVal userState As Object)
            If (Me.updatePersonOperationCompleted Is Nothing) Then
                Me.updatePersonOperationCompleted = AddressOf Me.OnupdatePersonOperationCompleted
            End If
            ' The async array must repeat the eleven values in exactly the order used by
            ' updatePerson, because both feed the same attributed method.
            Me.InvokeAsync("updatePerson", New Object() {pis, nome, matricula, mifare, codigoBarras, rfid, tipoIdentificacaoEmpresa, identificacaoEmpresa, setor, permiteTeclado, cei}, Me.updatePersonOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdatePersonOperationCompleted(ByVal arg As Object)
            ' Skips raising updatePersonCompleted when no handler is attached.
            If (Not (Me.updatePersonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updatePersonCompleted(Me, New updatePersonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two String arguments; insertRelation takes the same pair in the same order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function removeRelation(ByVal nrp As String, ByVal pis As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The two values are placed in slots 0 and 1, in the same order as the parameters.
            Dim results() As Object = Me.Invoke("removeRelation", New Object() {nrp, pis})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub removeRelationAsync(ByVal nrp As String, ByVal pis As String)
            ' Forwards Nothing as userState.
            Me.removeRelationAsync(nrp, pis, Nothing)
        End Sub
        
        Public Overloads Sub removeRelationAsync(ByVal nrp As String, ByVal pis As String, ByVal userState As Object)
            ' One-time binding of OnremoveRelationOperationCompleted, reused by later calls on
            ' this instance.
            If (Me.removeRelationOperationCompleted Is Nothing) Then
                Me.removeRelationOperationCompleted = AddressOf Me.OnremoveRelationOperationCompleted
            End If
            Me.InvokeAsync("removeRelation", New Object() {nrp, pis}, Me.removeRelationOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveRelationOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completed result of removeRelation is discarded.
            If (Not (Me.removeRelationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removeRelationCompleted(Me, New removeRelationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A String and an Integer. The Integer is declared as a 32-bit value, so the request
        ''' cannot carry a number outside the Int32 range.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterAFDNSR(ByVal nrp As String, ByVal nsr As Integer) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The Integer is boxed at slot 1 after the String.
            Dim results() As Object = Me.Invoke("obterAFDNSR", New Object() {nrp, nsr})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub obterAFDNSRAsync(ByVal nrp As String, ByVal nsr As Integer)
            Me.obterAFDNSRAsync(nrp, nsr, Nothing)
        End Sub
        
        Public Overloads Sub obterAFDNSRAsync(ByVal nrp As String, ByVal nsr As Integer, ByVal userState As Object)
            ' The completion delegate is stored only when the field is still empty, so repeated
            ' calls share it.
            If (Me.obterAFDNSROperationCompleted Is Nothing) Then
                Me.obterAFDNSROperationCompleted = AddressOf Me.OnobterAFDNSROperationCompleted
            End If
            Me.InvokeAsync("obterAFDNSR", New Object() {nrp, nsr}, Me.obterAFDNSROperationCompleted, userState)
        End Sub
        
        Private Sub OnobterAFDNSROperationCompleted(ByVal arg As Object)
            ' Raises obterAFDNSRCompleted only when the backing field shows a subscriber.
            If (Not (Me.obterAFDNSRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obterAFDNSRCompleted(Me, New obterAFDNSRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument operation; the request still needs an Object array, here with one slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function atualizaDataHora(ByVal nrp As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' A one-element array holding the String.
            Dim results() As Object = Me.Invoke("atualizaDataHora", New Object() {nrp})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub atualizaDataHoraAsync(ByVal nrp As String)
            ' Forwards Nothing as userState.
            Me.atualizaDataHoraAsync(nrp, Nothing)
        End Sub
        
        Public Overloads Sub atualizaDataHoraAsync(ByVal nrp As String, ByVal userState As Object)
            ' Binds OnatualizaDataHoraOperationCompleted on the first async call only.
            If (Me.atualizaDataHoraOperationCompleted Is Nothing) Then
                Me.atualizaDataHoraOperationCompleted = AddressOf Me.OnatualizaDataHoraOperationCompleted
            End If
            Me.InvokeAsync("atualizaDataHora", New Object() {nrp}, Me.atualizaDataHoraOperationCompleted, userState)
        End Sub
        
        Private Sub OnatualizaDataHoraOperationCompleted(ByVal arg As Object)
            ' Builds the typed args only when atualizaDataHoraCompleted has subscribers.
            If (Not (Me.atualizaDataHoraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent atualizaDataHoraCompleted(Me, New atualizaDataHoraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the String-returning operations, the return element is deserialized by
        ''' XmlSerializer into an empresaRemoteOut object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterEmpresa(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal cei As String) As <System.Xml.Serialization.XmlElementAttribute("return")> empresaRemoteOut
            Dim results() As Object = Me.Invoke("obterEmpresa", New Object() {tipoIdentificacaoEmpresa, identificacaoEmpresa, cei})
            ' The serializer has already produced the typed object, so this CType is a reference
            ' conversion and does no parsing of its own.
            Return CType(results(0),empresaRemoteOut)
        End Function
        
        Public Overloads Sub obterEmpresaAsync(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal cei As String)
            ' Forwards Nothing as userState to the four-argument overload.
            Me.obterEmpresaAsync(tipoIdentificacaoEmpresa, identificacaoEmpresa, cei, Nothing)
        End Sub
        
        Public Overloads Sub obterEmpresaAsync(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal cei As String, ByVal userState As Object)
            ' One-time delegate binding, shared by every later obterEmpresaAsync call on this
            ' proxy.
            If (Me.obterEmpresaOperationCompleted Is Nothing) Then
                Me.obterEmpresaOperationCompleted = AddressOf Me.OnobterEmpresaOperationCompleted
            End If
            Me.InvokeAsync("obterEmpresa", New Object() {tipoIdentificacaoEmpresa, identificacaoEmpresa, cei}, Me.obterEmpresaOperationCompleted, userState)
        End Sub
        
        Private Sub OnobterEmpresaOperationCompleted(ByVal arg As Object)
            ' Raises obterEmpresaCompleted only if a handler is attached.
            If (Not (Me.obterEmpresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obterEmpresaCompleted(Me, New obterEmpresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same request as obterEmpresa, but the return element is declared as String, so
        ''' the caller receives text rather than a deserialized object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterEmpresaXML(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal cei As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Same three-slot array as obterEmpresa: the Integer, then the two Strings.
            Dim results() As Object = Me.Invoke("obterEmpresaXML", New Object() {tipoIdentificacaoEmpresa, identificacaoEmpresa, cei})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub obterEmpresaXMLAsync(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal cei As String)
            ' Forwards Nothing as userState.
            Me.obterEmpresaXMLAsync(tipoIdentificacaoEmpresa, identificacaoEmpresa, cei, Nothing)
        End Sub
        
        Public Overloads Sub obterEmpresaXMLAsync(ByVal tipoIdentificacaoEmpresa As Integer, ByVal identificacaoEmpresa As String, ByVal cei As String, ByVal userState As Object)
            ' Binds OnobterEmpresaXMLOperationCompleted once per proxy instance.
            If (Me.obterEmpresaXMLOperationCompleted Is Nothing) Then
                Me.obterEmpresaXMLOperationCompleted = AddressOf Me.OnobterEmpresaXMLOperationCompleted
            End If
            Me.InvokeAsync("obterEmpresaXML", New Object() {tipoIdentificacaoEmpresa, identificacaoEmpresa, cei}, Me.obterEmpresaXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnobterEmpresaXMLOperationCompleted(ByVal arg As Object)
            ' The event is raised only when obterEmpresaXMLCompleted has a handler.
            If (Not (Me.obterEmpresaXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obterEmpresaXMLCompleted(Me, New obterEmpresaXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Array result: XmlArray names the wrapper element return, and XmlArrayItem makes each
        ''' entry an element called item with no namespace qualification. The serializer collects
        ''' these entries into an instanceResponse array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getInstanceList() As <System.Xml.Serialization.XmlArrayAttribute("return"), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> instanceResponse()
            ' New Object(-1) {} declares an array whose upper bound is -1, meaning zero elements,
            ' because this operation takes no arguments. The request wrapper is still sent, just
            ' with no children.
            Dim results() As Object = Me.Invoke("getInstanceList", New Object(-1) {})
            ' Two item elements in the response, for example, become a two-element
            ' instanceResponse array.
            Return CType(results(0),instanceResponse())
        End Function
        
        Public Overloads Sub getInstanceListAsync()
            ' Passes Nothing as the only argument, which selects the userState overload.
            Me.getInstanceListAsync(Nothing)
        End Sub
        
        Public Overloads Sub getInstanceListAsync(ByVal userState As Object)
            ' Binds the completion delegate the first time only.
            If (Me.getInstanceListOperationCompleted Is Nothing) Then
                Me.getInstanceListOperationCompleted = AddressOf Me.OngetInstanceListOperationCompleted
            End If
            ' Again a zero-length argument array, matching the parameterless blocking call.
            Me.InvokeAsync("getInstanceList", New Object(-1) {}, Me.getInstanceListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetInstanceListOperationCompleted(ByVal arg As Object)
            ' Skips raising getInstanceListCompleted when nobody listens.
            If (Not (Me.getInstanceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getInstanceListCompleted(Me, New getInstanceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same two Strings, in the same order, as removeRelation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insertRelation(ByVal nrp As String, ByVal pis As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The two values are placed in slots 0 and 1, matching the parameter order.
            Dim results() As Object = Me.Invoke("insertRelation", New Object() {nrp, pis})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub insertRelationAsync(ByVal nrp As String, ByVal pis As String)
            ' Forwards Nothing as userState.
            Me.insertRelationAsync(nrp, pis, Nothing)
        End Sub
        
        Public Overloads Sub insertRelationAsync(ByVal nrp As String, ByVal pis As String, ByVal userState As Object)
            ' One-time binding of OninsertRelationOperationCompleted.
            If (Me.insertRelationOperationCompleted Is Nothing) Then
                Me.insertRelationOperationCompleted = AddressOf Me.OninsertRelationOperationCompleted
            End If
            Me.InvokeAsync("insertRelation", New Object() {nrp, pis}, Me.insertRelationOperationCompleted, userState)
        End Sub
        
        Private Sub OninsertRelationOperationCompleted(ByVal arg As Object)
            ' Raises insertRelationCompleted only when subscribed.
            If (Not (Me.insertRelationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent insertRelationCompleted(Me, New insertRelationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' taskId is a Long, serialized as a 64-bit value, and the response deserializes into a
        ''' single taskResponse object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getTaskDevice(ByVal taskId As Long) As <System.Xml.Serialization.XmlElementAttribute("return")> taskResponse
            ' A one-slot array holding the boxed Long.
            Dim results() As Object = Me.Invoke("getTaskDevice", New Object() {taskId})
            Return CType(results(0),taskResponse)
        End Function
        
        Public Overloads Sub getTaskDeviceAsync(ByVal taskId As Long)
            ' Forwards Nothing as userState.
            Me.getTaskDeviceAsync(taskId, Nothing)
        End Sub
        
        Public Overloads Sub getTaskDeviceAsync(ByVal taskId As Long, ByVal userState As Object)
            ' The delegate is created on the first async call and kept for the life of the proxy.
            If (Me.getTaskDeviceOperationCompleted Is Nothing) Then
                Me.getTaskDeviceOperationCompleted = AddressOf Me.OngetTaskDeviceOperationCompleted
            End If
            Me.InvokeAsync("getTaskDevice", New Object() {taskId}, Me.getTaskDeviceOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTaskDeviceOperationCompleted(ByVal arg As Object)
            ' Builds getTaskDeviceCompletedEventArgs only when a handler exists.
            If (Not (Me.getTaskDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTaskDeviceCompleted(Me, New getTaskDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two Longs and an Integer form the request. The result uses the same return/item array
        ''' layout as getInstanceList, producing eventResponse entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getEventList(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal status As Integer) As <System.Xml.Serialization.XmlArrayAttribute("return"), System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> eventResponse()
            ' Order is Long, Long, Integer, matching the parameters; the values are boxed as they
            ' go into the array.
            Dim results() As Object = Me.Invoke("getEventList", New Object() {deviceExternalId, instanceId, status})
            Return CType(results(0),eventResponse())
        End Function
        
        Public Overloads Sub getEventListAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal status As Integer)
            ' Forwards Nothing as userState.
            Me.getEventListAsync(deviceExternalId, instanceId, status, Nothing)
        End Sub
        
        Public Overloads Sub getEventListAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal status As Integer, ByVal userState As Object)
            ' Binds OngetEventListOperationCompleted on the first async call only.
            If (Me.getEventListOperationCompleted Is Nothing) Then
                Me.getEventListOperationCompleted = AddressOf Me.OngetEventListOperationCompleted
            End If
            Me.InvokeAsync("getEventList", New Object() {deviceExternalId, instanceId, status}, Me.getEventListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEventListOperationCompleted(ByVal arg As Object)
            ' Skips raising getEventListCompleted when there is no subscriber.
            If (Not (Me.getEventListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEventListCompleted(Me, New getEventListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same Long pair as disableDevice and deviceIsOnline, in the same order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDeviceStatus(ByVal deviceExternalId As Long, ByVal instanceId As Long) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Both Longs are boxed into slots 0 and 1.
            Dim results() As Object = Me.Invoke("sendDeviceStatus", New Object() {deviceExternalId, instanceId})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub sendDeviceStatusAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long)
            ' Forwards Nothing as userState.
            Me.sendDeviceStatusAsync(deviceExternalId, instanceId, Nothing)
        End Sub
        
        Public Overloads Sub sendDeviceStatusAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal userState As Object)
            ' One-time delegate binding for sendDeviceStatus.
            If (Me.sendDeviceStatusOperationCompleted Is Nothing) Then
                Me.sendDeviceStatusOperationCompleted = AddressOf Me.OnsendDeviceStatusOperationCompleted
            End If
            Me.InvokeAsync("sendDeviceStatus", New Object() {deviceExternalId, instanceId}, Me.sendDeviceStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDeviceStatusOperationCompleted(ByVal arg As Object)
            ' Raises sendDeviceStatusCompleted only if subscribed.
            If (Not (Me.sendDeviceStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDeviceStatusCompleted(Me, New sendDeviceStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as sendDeviceStatus, returning the text of the return element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function disableDevice(ByVal deviceExternalId As Long, ByVal instanceId As Long) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Two boxed Longs in parameter order.
            Dim results() As Object = Me.Invoke("disableDevice", New Object() {deviceExternalId, instanceId})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub disableDeviceAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long)
            ' Forwards Nothing as userState.
            Me.disableDeviceAsync(deviceExternalId, instanceId, Nothing)
        End Sub
        
        Public Overloads Sub disableDeviceAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal userState As Object)
            ' Creates the disableDevice completion delegate once and reuses it afterwards.
            If (Me.disableDeviceOperationCompleted Is Nothing) Then
                Me.disableDeviceOperationCompleted = AddressOf Me.OndisableDeviceOperationCompleted
            End If
            Me.InvokeAsync("disableDevice", New Object() {deviceExternalId, instanceId}, Me.disableDeviceOperationCompleted, userState)
        End Sub
        
        Private Sub OndisableDeviceOperationCompleted(ByVal arg As Object)
            ' Builds and raises the typed event only when a handler is attached.
            If (Not (Me.disableDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent disableDeviceCompleted(Me, New disableDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean rather than a String; the request is the same Long pair as
        ''' sendDeviceStatus and disableDevice.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet.digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function deviceIsOnline(ByVal deviceExternalId As Long, ByVal instanceId As Long) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            Dim results() As Object = Me.Invoke("deviceIsOnline", New Object() {deviceExternalId, instanceId})
            ' CType to Boolean unboxes the result. If results(0) were Nothing, CType would give
            ' False, so a missing value would look the same as a real False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deviceIsOnlineAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long)
            ' Forwards Nothing as userState.
            Me.deviceIsOnlineAsync(deviceExternalId, instanceId, Nothing)
        End Sub
        
        Public Overloads Sub deviceIsOnlineAsync(ByVal deviceExternalId As Long, ByVal instanceId As Long, ByVal userState As Object)
            ' Binds OndeviceIsOnlineOperationCompleted once, as the other operations do.
            If (Me.deviceIsOnlineOperationCompleted Is Nothing) Then
                Me.deviceIsOnlineOperationCompleted = AddressOf Me.OndeviceIsOnlineOperationCompleted
            End If
            ' The outcome is delivered through the stored completion delegate on the captured
            ' context, and the Boolean stays boxed in the results until it is read.
            Me.InvokeAsync("deviceIsOnline", New Object() {deviceExternalId, instanceId}, Me.deviceIsOnlineOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
