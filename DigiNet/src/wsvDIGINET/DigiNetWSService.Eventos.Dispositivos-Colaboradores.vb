' Declares the completion events of a SOAP client proxy, which inherits SoapHttpClientProtocol.
' Each event belongs to one device, collaborator, biometric, monitoring or event-log operation and
' has its own delegate type. Callers subscribe to learn about a finished asynchronous call through
' the event-based pattern of SoapHttpClientProtocol. Option Strict Off lets this file use late
' binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsvDIGINET
    
    Partial Public Class DigiNetWSService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event uses its own delegate type, so a handler's signature must match that
        ''' delegate. Handlers can be attached with AddHandler, or with Handles on a WithEvents
        ''' field.
        ''' </summary>
        Public Event getDeviceListCompleted As getDeviceListCompletedEventHandler
        
        Public Event updateDeviceCompleted As updateDeviceCompletedEventHandler
        
        Public Event insertDeviceCompleted As insertDeviceCompletedEventHandler
        
        Public Event deleteDeviceCompleted As deleteDeviceCompletedEventHandler
        
        ''' <summary>
        ''' English and Portuguese names make separate events: a handler on deleteDeviceCompleted
        ''' gets no notice from excluiDispositivoCompleted, and the same holds for the other pairs.
        ''' </summary>
        Public Event excluiDispositivoCompleted As excluiDispositivoCompletedEventHandler
        
        Public Event obterDispositivoXMLCompleted As obterDispositivoXMLCompletedEventHandler
        
        Public Event insereDispositivoCompleted As insereDispositivoCompletedEventHandler
        
        Public Event atualizaDispositivoCompleted As atualizaDispositivoCompletedEventHandler
        
        Public Event obterColaboradoresCompleted As obterColaboradoresCompletedEventHandler
        
        Public Event obterDispositivoXMLByPisCompleted As obterDispositivoXMLByPisCompletedEventHandler
        
        Public Event obterColaboradorXMLCompleted As obterColaboradorXMLCompletedEventHandler
        
        Public Event excluiColaboradorCompleted As excluiColaboradorCompletedEventHandler
        
        Public Event gravarBiometriaHexCompleted As gravarBiometriaHexCompletedEventHandler
        
        Public Event obterColaboradoresXMLCompleted As obterColaboradoresXMLCompletedEventHandler
        
        Public Event obterMonitoramentoCompleted As obterMonitoramentoCompletedEventHandler
        
        Public Event obterMonitoramentoXMLCompleted As obterMonitoramentoXMLCompletedEventHandler
        
        Public Event obterColaboradorXMLByNrpCompleted As obterColaboradorXMLByNrpCompletedEventHandler
        
        Public Event ativaInativaColaboradorCompleted As ativaInativaColaboradorCompletedEventHandler
        
        Public Event insereColaboradorCompleted As insereColaboradorCompletedEventHandler
        
        Public Event getRegisterEventsCompleted As getRegisterEventsCompletedEventHandler
        
        Public Event alteraColaboradorCompleted As alteraColaboradorCompletedEventHandler
        
        ''' <summary>
        ''' InsertBiometricHexCompleted and gravarBiometriaHexCompleted are distinct events, so each
        ''' must be subscribed on its own.
        ''' </summary>
        Public Event InsertBiometricHexCompleted As InsertBiometricHexCompletedEventHandler
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so subscribing to
        ''' any of these events is optional.
        ''' </summary>
        Public Event updateStatusEventCompleted As updateStatusEventCompletedEventHandler
        
    End Class
    
End Namespace
