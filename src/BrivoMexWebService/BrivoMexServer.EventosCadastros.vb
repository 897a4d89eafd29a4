' Declares public events on a SOAP client proxy class built on SoapHttpClientProtocol, one event
' per name, each typed by its own matching completed-event handler delegate. The events hold no
' state and impose no call order; callers attach handlers with AddHandler or a WithEvents field.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BrivoMexWebService
    
    Partial Public Class BrivoMexServer
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In VB, RaiseEvent on an event with no handlers does nothing, so subscribing to any of
        ''' these is optional.
        ''' </summary>
        Public Event Licenca_GravaCompleted As Licenca_GravaCompletedEventHandler
        
        Public Event Licenca_ClientesCompleted As Licenca_ClientesCompletedEventHandler
        
        Public Event TitulosCompleted As TitulosCompletedEventHandler
        
        Public Event SegmentosCompleted As SegmentosCompletedEventHandler
        
        Public Event EmpresasCompleted As EmpresasCompletedEventHandler
        
        Public Event TabPrecoCompleted As TabPrecoCompletedEventHandler
        
        Public Event CONDIcaoPgtoCompleted As CONDIcaoPgtoCompletedEventHandler
        
        Public Event CONDIcaoPgtoSegmentosCompleted As CONDIcaoPgtoSegmentosCompletedEventHandler
        
        Public Event CONDIcaoPgtoEmpresasCompleted As CONDIcaoPgtoEmpresasCompletedEventHandler
        
        Public Event ClientesCompleted As ClientesCompletedEventHandler
        
        Public Event AtividadesCompleted As AtividadesCompletedEventHandler
        
        Public Event FornecedoresCompleted As FornecedoresCompletedEventHandler
        
        ''' <summary>
        ''' VB names are case-insensitive, so every event name here must differ from the others by
        ''' more than letter case.
        ''' </summary>
        Public Event tabprecossegmentosCompleted As tabprecossegmentosCompletedEventHandler
        
        Public Event clienterepCompleted As clienterepCompletedEventHandler
        
        Public Event representantesCompleted As representantesCompletedEventHandler
        
        Public Event tabprecoclienteCompleted As tabprecoclienteCompletedEventHandler
        
        Public Event descprogressCompleted As descprogressCompletedEventHandler
        
        Public Event stCompleted As stCompletedEventHandler
        
        Public Event mixidealCompleted As mixidealCompletedEventHandler
        
        Public Event condpgto_tabelasCompleted As condpgto_tabelasCompletedEventHandler
        
        Public Event bloqprodCompleted As bloqprodCompletedEventHandler
        
        Public Event produtosCompleted As produtosCompletedEventHandler
        
        Public Event condicaopgtoclienteCompleted As condicaopgtoclienteCompletedEventHandler
        
        ''' <summary>
        ''' Each declaration names its own delegate type, so a new event here needs a matching
        ''' handler delegate.
        ''' </summary>
        Public Event casadinhaCompleted As casadinhaCompletedEventHandler
        
    End Class
    
End Namespace
