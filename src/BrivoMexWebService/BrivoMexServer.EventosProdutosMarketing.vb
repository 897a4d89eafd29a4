' Acts as a SOAP client over HTTP. It declares the completion events of many remote operations and
' implements the LicencaOK_old call in both blocking and event-based forms. The blocking form
' sends the two strings through Invoke and returns the reply. The async form hands the same
' arguments to InvokeAsync with a cached callback, which wraps the framework's completion
' arguments in LicencaOK_oldCompletedEventArgs and raises LicencaOK_oldCompleted. Calls on one
' instance share that cached callback and the base class's connection settings.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BrivoMexWebService
    
    Partial Public Class BrivoMexServer
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event casadinhaempresaCompleted As casadinhaempresaCompletedEventHandler
        
        '''<remarks/>
        Public Event casadinhaproCompleted As casadinhaproCompletedEventHandler
        
        '''<remarks/>
        Public Event casadinhapreCompleted As casadinhapreCompletedEventHandler
        
        '''<remarks/>
        Public Event prodembalagemCompleted As prodembalagemCompletedEventHandler
        
        '''<remarks/>
        Public Event prodempresaCompleted As prodempresaCompletedEventHandler
        
        '''<remarks/>
        Public Event stclienteCompleted As stclienteCompletedEventHandler
        
        '''<remarks/>
        Public Event formapgtoCompleted As formapgtoCompletedEventHandler
        
        '''<remarks/>
        Public Event frmpgtoprazoCompleted As frmpgtoprazoCompletedEventHandler
        
        '''<remarks/>
        Public Event frmpgtoempresaCompleted As frmpgtoempresaCompletedEventHandler
        
        '''<remarks/>
        Public Event tabprecoprecoCompleted As tabprecoprecoCompletedEventHandler
        
        '''<remarks/>
        Public Event prodsegmentoCompleted As prodsegmentoCompletedEventHandler
        
        '''<remarks/>
        Public Event MarketingLACompleted As MarketingLACompletedEventHandler
        
        '''<remarks/>
        Public Event MarketingPUImagemCompleted As MarketingPUImagemCompletedEventHandler
        
        '''<remarks/>
        Public Event MarketingPUTextoCompleted As MarketingPUTextoCompletedEventHandler
        
        '''<remarks/>
        Public Event MarketingSPCompleted As MarketingSPCompletedEventHandler
        
        '''<remarks/>
        Public Event NovaVersaoCompleted As NovaVersaoCompletedEventHandler
        
        '''<remarks/>
        Public Event NovaVersao_ArquivosCompleted As NovaVersao_ArquivosCompletedEventHandler
        
        '''<remarks/>
        Public Event MarketingFUCompleted As MarketingFUCompletedEventHandler
        
        '''<remarks/>
        Public Event Busca_HTTP_FTPCompleted As Busca_HTTP_FTPCompletedEventHandler
        
        '''<remarks/>
        Public Event Send_Carta_NauticaCompleted As Send_Carta_NauticaCompletedEventHandler
        
        '''<remarks/>
        Public Event BuscarInstrucoesSqlCompleted As BuscarInstrucoesSqlCompletedEventHandler
        
        '''<remarks/>
        Public Event MarcarExecucaoInstrucoesSqlCompleted As MarcarExecucaoInstrucoesSqlCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server.example:8002/BrivoMex.asmx/LicencaOK_old", RequestNamespace:="http://server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LicencaOK_old(ByVal licenca As String, ByVal idmaquina As String) As String
            ' Arguments go in the order the wrapped SOAP request expects, licenca then idmaquina.
            ' Invoke blocks until the response arrives and throws on a SOAP fault or a transport
            ' failure.
            Dim results() As Object = Me.Invoke("LicencaOK_old", New Object() {licenca, idmaquina})
            ' The first element of the result array holds the operation's return value, cast back
            ' to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LicencaOK_oldAsync(ByVal licenca As String, ByVal idmaquina As String)
            ' Passes Nothing as userState, so a handler cannot tell concurrent calls made through
            ' this overload apart by their state.
            Me.LicencaOK_oldAsync(licenca, idmaquina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LicencaOK_oldAsync(ByVal licenca As String, ByVal idmaquina As String, ByVal userState As Object)
            ' The delegate is created on the first async call and reused afterwards, so every
            ' pending call on this instance completes through the same method.
            If (Me.LicencaOK_oldOperationCompleted Is Nothing) Then
                Me.LicencaOK_oldOperationCompleted = AddressOf Me.OnLicencaOK_oldOperationCompleted
            End If
            ' Returns at once without waiting for the reply. The userState comes back in the event
            ' arguments, which lets the caller match a completion to its request.
            Me.InvokeAsync("LicencaOK_old", New Object() {licenca, idmaquina}, Me.LicencaOK_oldOperationCompleted, userState)
        End Sub
        
        Private Sub OnLicencaOK_oldOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is dropped silently, including any error or
            ' cancellation.
            If (Not (Me.LicencaOK_oldCompletedEvent) Is Nothing) Then
                ' The framework passes InvokeCompletedEventArgs boxed as Object, so the cast
                ' recovers the results array, error, cancel flag and user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed on unread. An error or cancellation travels inside the event
                ' arguments instead of being thrown here, so handlers must check it before reading
                ' the result.
                RaiseEvent LicencaOK_oldCompleted(Me, New LicencaOK_oldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
