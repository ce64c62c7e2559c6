' Client proxy for a SOAP web service: the class inherits SoapHttpClientProtocol, which does the
' HTTP transport and XML serialization, and adds per-operation state for asynchronous calls. The
' constructor reads the endpoint URL from application settings and turns on default Windows
' credentials only when that URL is local. The shadowed Url and UseDefaultCredentials properties
' share a flag so that a later move to a remote URL undoes that automatic choice but keeps any
' value the caller set. Completion events let callers learn when an asynchronous operation has
' finished.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsvDIGINET
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DigiNetWSPortBinding", [Namespace]:="http://webservice.diginet.digicon.com.br/")>  _
    Partial Public Class DigiNetWSService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One SendOrPostCallback field per remote operation follows; none is given a value here,
        ''' so each stays Nothing until some code assigns it.
        ''' </summary>
        Private getUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private alteraSetorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insereLocalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterDispositivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private excluiLocalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insereSetorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private alteraLocalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private excluiSetorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterColaboradorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterBiometriaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gravarCartaoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insereEmpresaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private alteraEmpresaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gravarBiometriaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private excluiEmpresaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updatePersonOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeRelationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterAFDNSROperationCompleted As System.Threading.SendOrPostCallback
        
        Private atualizaDataHoraOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterEmpresaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterEmpresaXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getInstanceListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insertRelationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTaskDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEventListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDeviceStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private disableDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deviceIsOnlineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private enableDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deviceExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDeviceListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insertDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private excluiDispositivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterDispositivoXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insereDispositivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private atualizaDispositivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterColaboradoresOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterDispositivoXMLByPisOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterColaboradorXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private excluiColaboradorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gravarBiometriaHexOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterColaboradoresXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterMonitoramentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterMonitoramentoXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterColaboradorXMLByNrpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ativaInativaColaboradorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insereColaboradorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRegisterEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private alteraColaboradorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertBiometricHexOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateStatusEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendUpdateDatetimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterColaboradorXMLSemLigacaoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeRelacionamentoColaboradorDispositivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private adicionaRelacionamentoColaboradorDispositivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterLOGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obterAFDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while UseDefaultCredentials still holds the value the constructor picked for
        ''' a local URL; any assignment through the public property sets it to True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The order matters: Url is assigned before the local check, and the flag is written after
        ''' UseDefaultCredentials because that setter also writes the flag.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter; on a new instance the base URL is still unset,
            ' so the credential-reset branch in that setter is not taken.
            Me.Url = My.MySettings.Default.DigiNet_wsvDIGINET_DigiNetWSService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This runs the shadowed setter, which sets useDefaultCredentialsSetExplicitly to
                ' True, so the next line must bring it back to False.
                Me.UseDefaultCredentials = true
                ' Marks the True value as automatic, so the Url setter may clear it if the proxy
                ' is later pointed at a remote address.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote URL nothing is changed, and the base default is treated as the
                ' caller's choice, so later Url changes never touch credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that a change of endpoint can also adjust the credential setting
        ''' before the new address is stored.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Three conditions must all hold: the current URL is local, credentials were set
                ' automatically, and the new URL is not local. For example, going from a local
                ' address to a remote host after construction clears default credentials, but
                ' going from one local address to another does not.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False; the shadowed
                    ' setter would mark the value as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored last, because the check above must compare against the old
                ' value in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record that the caller chose the value, which stops
        ''' the Url setter from overriding it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From here on the Url setter leaves credentials alone, whatever URLs follow.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Completion event for the getUser operation; subscribers get a
        ''' getUserCompletedEventHandler callback, and the events below follow the same
        ''' one-event-per-operation pattern.
        ''' </summary>
        Public Event getUserCompleted As getUserCompletedEventHandler
        
        Public Event getDeviceCompleted As getDeviceCompletedEventHandler
        
        Public Event alteraSetorCompleted As alteraSetorCompletedEventHandler
        
        Public Event insereLocalCompleted As insereLocalCompletedEventHandler
        
        Public Event obterDispositivoCompleted As obterDispositivoCompletedEventHandler
        
        Public Event excluiLocalCompleted As excluiLocalCompletedEventHandler
        
        ''' <summary>
        ''' Last of the completion events declared here, for the insereSetor operation; it pairs
        ''' with the insereSetorOperationCompleted callback field above.
        ''' </summary>
        Public Event insereSetorCompleted As insereSetorCompletedEventHandler
        
    End Class
    
End Namespace
