' Wraps a remote SOAP operation that takes three strings and returns one string. obterAFD calls it
' synchronously through Invoke. The async overloads start InvokeAsync with a completion delegate
' held in a field. That delegate re-raises the outcome as the obterAFDCompleted event. CancelAsync
' passes straight to the base class, and a helper tests whether a URL targets localhost.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsvDIGINET

    Partial Public Class DigiNetWSService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice.diginet.digicon.com.br/", ResponseNamespace:="http://webservice.diginet"& _ 
            ".digicon.com.br/", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function obterAFD(ByVal mrp As String, ByVal dataInicial As String, ByVal dataFinal As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The three arguments go out as RPC parameters in this order, and results(0) holds the
            ' "return" element.
            Dim results() As Object = Me.Invoke("obterAFD", New Object() {mrp, dataInicial, dataFinal})
            Return CType(results(0),String)
        End Function

        Public Overloads Sub obterAFDAsync(ByVal mrp As String, ByVal dataInicial As String, ByVal dataFinal As String)
            Me.obterAFDAsync(mrp, dataInicial, dataFinal, Nothing)
        End Sub

        Public Overloads Sub obterAFDAsync(ByVal mrp As String, ByVal dataInicial As String, ByVal dataFinal As String, ByVal userState As Object)
            ' The callback delegate is built on the first async call and reused by later ones.
            If (Me.obterAFDOperationCompleted Is Nothing) Then
                Me.obterAFDOperationCompleted = AddressOf Me.OnobterAFDOperationCompleted
            End If
            ' userState marks this call so CancelAsync can target it, and it comes back in the
            ' completion arguments.
            Me.InvokeAsync("obterAFD", New Object() {mrp, dataInicial, dataFinal}, Me.obterAFDOperationCompleted, userState)
        End Sub

        Private Sub OnobterAFDOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed, the result, error and cancellation flag are dropped.
            If (Not (Me.obterAFDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obterAFDCompleted(Me, New obterAFDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null or empty URL returns False before System.Uri parsing is tried.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

End Namespace
