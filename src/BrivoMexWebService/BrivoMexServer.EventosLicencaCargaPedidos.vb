' Declares the completion events of a SOAP client proxy, one for each asynchronous service
' operation, on a class that inherits SoapHttpClientProtocol for its HTTP and SOAP handling.
' Because the class is Partial, these events join the other declarations of BrivoMexServer in one
' type, where each can be raised and handled as a member of the same instance.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BrivoMexWebService
    
    Partial Public Class BrivoMexServer
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event is raised when the matching asynchronous service call finishes, not when it
        ''' starts. Handlers attach through AddHandler, or WithEvents on a BrivoMexServer instance.
        ''' </summary>
        Public Event LicencaExpressOKCompleted As LicencaExpressOKCompletedEventHandler
        
        ''' <summary>
        ''' Every event is typed by its own delegate, so a handler has to match that delegate's
        ''' signature and must be attached to each event separately, not once for all calls.
        ''' </summary>
        Public Event LimpaTabelasCompleted As LimpaTabelasCompletedEventHandler
        
        Public Event PegaCargaCompleted As PegaCargaCompletedEventHandler
        
        Public Event FinalizaCargaCompleted As FinalizaCargaCompletedEventHandler
        
        Public Event NLS_LANGCompleted As NLS_LANGCompletedEventHandler
        
        Public Event Pedido_AbreCompleted As Pedido_AbreCompletedEventHandler
        
        Public Event Pedido_InsereCompleted As Pedido_InsereCompletedEventHandler
        
        Public Event Pedido_Insere_produtosCompleted As Pedido_Insere_produtosCompletedEventHandler
        
        Public Event Pedido_DivergenciasCompleted As Pedido_DivergenciasCompletedEventHandler
        
        Public Event Pedido_FechaCompleted As Pedido_FechaCompletedEventHandler
        
        ''' <summary>
        ''' This is a separate event from Pedido_FechaCompleted and
        ''' Pedido_Fecha_CorrigindoCompleted, so code that must observe all three needs a handler on
        ''' each one.
        ''' </summary>
        Public Event Pedido_Fecha_NormalCompleted As Pedido_Fecha_NormalCompletedEventHandler
        
        Public Event Pedido_Fecha_CorrigindoCompleted As Pedido_Fecha_CorrigindoCompletedEventHandler
        
        Public Event Pedido_RetornoCompleted As Pedido_RetornoCompletedEventHandler
        
        Public Event Pedido_PegaAnterioresCompleted As Pedido_PegaAnterioresCompletedEventHandler
        
        Public Event LicencaCompleted As LicencaCompletedEventHandler
        
        Public Event Layout_EnviaCompleted As Layout_EnviaCompletedEventHandler
        
        Public Event Layout_Retorno_EnvioCompleted As Layout_Retorno_EnvioCompletedEventHandler
        
        Public Event Layout_RecebeCompleted As Layout_RecebeCompletedEventHandler
        
        Public Event Layout_Retorno_RecebimentoCompleted As Layout_Retorno_RecebimentoCompletedEventHandler
        
        Public Event Layout_DicionarioCompleted As Layout_DicionarioCompletedEventHandler
        
        Public Event Layout_Cliente_GeradorCompleted As Layout_Cliente_GeradorCompletedEventHandler
        
        ''' <summary>
        ''' VB accepts the accented letters in this name as identifier characters, so any handler
        ''' bound by name must spell it exactly, including ç and õ.
        ''' </summary>
        Public Event Layout_ClienteCondiçõesCompleted As Layout_ClienteCondiçõesCompletedEventHandler
        
    End Class
    
End Namespace
