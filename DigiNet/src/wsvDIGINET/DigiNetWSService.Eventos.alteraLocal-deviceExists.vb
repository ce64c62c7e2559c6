' Declares public completion events on the partial SOAP client proxy DigiNetWSService, one per
' operation name, so that callers can attach handlers with AddHandler or through WithEvents
' fields. Nothing in this part raises them. Because the class is Partial, these declarations merge
' with its other parts into one type when compiled.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsvDIGINET
    
    Partial Public Class DigiNetWSService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Handlers attached here run only when other code raises this event. If no handler is
        ''' attached, RaiseEvent does nothing, so a completion with no subscriber is dropped
        ''' silently.
        ''' </summary>
        Public Event alteraLocalCompleted As alteraLocalCompletedEventHandler
        
        Public Event excluiSetorCompleted As excluiSetorCompletedEventHandler
        
        Public Event obterColaboradorCompleted As obterColaboradorCompletedEventHandler
        
        Public Event obterBiometriaCompleted As obterBiometriaCompletedEventHandler
        
        Public Event gravarCartaoCompleted As gravarCartaoCompletedEventHandler
        
        Public Event insereEmpresaCompleted As insereEmpresaCompletedEventHandler
        
        Public Event alteraEmpresaCompleted As alteraEmpresaCompletedEventHandler
        
        Public Event gravarBiometriaCompleted As gravarBiometriaCompletedEventHandler
        
        Public Event excluiEmpresaCompleted As excluiEmpresaCompletedEventHandler
        
        Public Event updatePersonCompleted As updatePersonCompletedEventHandler
        
        Public Event removeRelationCompleted As removeRelationCompletedEventHandler
        
        Public Event obterAFDNSRCompleted As obterAFDNSRCompletedEventHandler
        
        Public Event atualizaDataHoraCompleted As atualizaDataHoraCompletedEventHandler
        
        Public Event obterEmpresaCompleted As obterEmpresaCompletedEventHandler
        
        Public Event obterEmpresaXMLCompleted As obterEmpresaXMLCompletedEventHandler
        
        ''' <summary>
        ''' Each event is an instance member, so handlers added to one proxy object never run for
        ''' calls made through another proxy instance.
        ''' </summary>
        Public Event getInstanceListCompleted As getInstanceListCompletedEventHandler
        
        Public Event insertRelationCompleted As insertRelationCompletedEventHandler
        
        Public Event getTaskDeviceCompleted As getTaskDeviceCompletedEventHandler
        
        Public Event getEventListCompleted As getEventListCompletedEventHandler
        
        Public Event sendDeviceStatusCompleted As sendDeviceStatusCompletedEventHandler
        
        Public Event disableDeviceCompleted As disableDeviceCompletedEventHandler
        
        Public Event deviceIsOnlineCompleted As deviceIsOnlineCompletedEventHandler
        
        Public Event enableDeviceCompleted As enableDeviceCompletedEventHandler
        
        ''' <summary>
        ''' This event is declared with an explicit delegate type, not a parameter list, so
        ''' deviceExistsCompletedEventHandler fixes its arguments and handler signature. Changing
        ''' that delegate changes what every subscriber must accept.
        ''' </summary>
        Public Event deviceExistsCompleted As deviceExistsCompletedEventHandler
        
    End Class
    
End Namespace
