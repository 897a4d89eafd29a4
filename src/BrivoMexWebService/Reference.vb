' Implements a SOAP client for one remote web service, one operation per group of members. Each
' operation is either a blocking method that calls Invoke and casts the first reply value, or a
' pair of async overloads that start InvokeAsync with a completion delegate built once and kept
' per operation. That delegate converts the framework's InvokeCompletedEventArgs into an
' operation-specific completion event. Each completed-event argument class stores the raw reply
' array and, through Result, rethrows any error or cancellation before casting element zero.
' Option Strict Off permits late binding and implicit narrowing, but every reply conversion here
' is an explicit CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BrivoMexWebService
    
    Partial Public Class BrivoMexServer
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the call with no caller state, so UserState is Nothing in the completion event
        ''' and concurrent calls of this operation cannot be told apart there.
        ''' </summary>
        Public Overloads Sub MarketingPUTextoAsync()
            Me.MarketingPUTextoAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is built on the first async call and stored in the per-operation
        ''' field, so later calls on the same instance reuse it rather than allocating a new one.
        ''' </summary>
        Public Overloads Sub MarketingPUTextoAsync(ByVal userState As Object)
            If (Me.MarketingPUTextoOperationCompleted Is Nothing) Then
                Me.MarketingPUTextoOperationCompleted = AddressOf Me.OnMarketingPUTextoOperationCompleted
            End If
            ' InvokeAsync finds the request layout by this method name, so the string must match a
            ' method on this class that carries SoapDocumentMethodAttribute. New Object(-1) {} is
            ' a zero-length array, meaning the request carries no parameters.
            Me.InvokeAsync("MarketingPUTexto", New Object(-1) {}, Me.MarketingPUTextoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync posts this through the AsyncOperation it creates, so it runs on the
        ''' synchronization context captured when the call started, such as a UI thread. The
        ''' argument it receives is always an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnMarketingPUTextoOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so that the typed argument object is built only
            ' when someone has subscribed. RaiseEvent alone would also do nothing with no
            ' subscribers.
            If (Not (Me.MarketingPUTextoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation flag and caller state through unchanged. Any
                ' failure is surfaced only when the handler reads Result, not here.
                RaiseEvent MarketingPUTextoCompleted(Me, New MarketingPUTextoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with Wrapped style sends a body element named after the operation, in the
        ''' request namespace, with one child element per parameter. The first argument is the
        ''' SOAPAction header value the server dispatches on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example:8002/BrivoMex.asmx/MarketingSP", RequestNamespace:="http://webservice.example:8002/BrivoMex.asmx", ResponseNamespace:="http://webservice.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarketingSP() As System.Data.DataSet
            ' Invoke blocks until the reply arrives. It throws SoapException when the server
            ' returns a fault, and WebException on transport failure.
            Dim results() As Object = Me.Invoke("MarketingSP", New Object(-1) {})
            ' Element zero of the reply array is the return value, followed by any out parameters.
            ' The DataSet is rebuilt from the schema and data carried in the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload below with Nothing as the caller state.
        ''' </summary>
        Public Overloads Sub MarketingSPAsync()
            Me.MarketingSPAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the shared completion delegate on first use, then queues the request without
        ''' blocking the caller.
        ''' </summary>
        Public Overloads Sub MarketingSPAsync(ByVal userState As Object)
            If (Me.MarketingSPOperationCompleted Is Nothing) Then
                Me.MarketingSPOperationCompleted = AddressOf Me.OnMarketingSPOperationCompleted
            End If
            ' Uses the same operation name and the same empty argument list as the synchronous
            ' MarketingSP, so both forms send an identical request.
            Me.InvokeAsync("MarketingSP", New Object(-1) {}, Me.MarketingSPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the reply for MarketingSPCompleted subscribers. Reading Result there yields the
        ''' DataSet, or throws if the call failed or was cancelled.
        ''' </summary>
        Private Sub OnMarketingSPOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarketingSPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the captured synchronization context, so handlers may
                ' touch UI objects directly.
                RaiseEvent MarketingSPCompleted(Me, New MarketingSPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElementAttribute on Licenca1 makes the parameter travel as an element named
        ''' Licenca. Renaming the VB parameter therefore does not change the wire format, but
        ''' removing the attribute would.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example:8002/BrivoMex.asmx/NovaVersao", RequestNamespace:="http://webservice.example:8002/BrivoMex.asmx", ResponseNamespace:="http://webservice.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NovaVersao(ByVal Sistema As String, <System.Xml.Serialization.XmlElementAttribute("Licenca")> ByVal Licenca1 As String) As System.Data.DataSet
            ' Serialization is positional against the method signature, so Sistema must stay first
            ' and Licenca1 second in this array.
            Dim results() As Object = Me.Invoke("NovaVersao", New Object() {Sistema, Licenca1})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as the caller state.
        ''' </summary>
        Public Overloads Sub NovaVersaoAsync(ByVal Sistema As String, ByVal Licenca1 As String)
            Me.NovaVersaoAsync(Sistema, Licenca1, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is shared by every NovaVersao async call on this instance, and only
        ''' the first call assigns it.
        ''' </summary>
        Public Overloads Sub NovaVersaoAsync(ByVal Sistema As String, ByVal Licenca1 As String, ByVal userState As Object)
            If (Me.NovaVersaoOperationCompleted Is Nothing) Then
                Me.NovaVersaoOperationCompleted = AddressOf Me.OnNovaVersaoOperationCompleted
            End If
            ' Sends the same two values, in the same order, as the synchronous NovaVersao. The
            ' Licenca element naming comes from the synchronous method's parameter attribute.
            Me.InvokeAsync("NovaVersao", New Object() {Sistema, Licenca1}, Me.NovaVersaoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework completion arguments into NovaVersaoCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnNovaVersaoOperationCompleted(ByVal arg As Object)
            If (Not (Me.NovaVersaoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must read Result to get the reply and to see errors, because nothing is
                ' thrown from this method.
                RaiseEvent NovaVersaoCompleted(Me, New NovaVersaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal layout as the other operations. The two parameters travel as
        ''' elements named Sistema and versao, exactly as spelled in the signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example:8002/BrivoMex.asmx/NovaVersao_Arquivos", RequestNamespace:="http://webservice.example:8002/BrivoMex.asmx", ResponseNamespace:="http://webservice.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NovaVersao_Arquivos(ByVal Sistema As String, ByVal versao As String) As System.Data.DataSet
            ' Array order follows the signature: Sistema, then versao.
            Dim results() As Object = Me.Invoke("NovaVersao_Arquivos", New Object() {Sistema, versao})
            ' A nil or empty return element yields Nothing, so callers should check the DataSet
            ' before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the caller state to the full overload.
        ''' </summary>
        Public Overloads Sub NovaVersao_ArquivosAsync(ByVal Sistema As String, ByVal versao As String)
            Me.NovaVersao_ArquivosAsync(Sistema, versao, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the completion delegate, then starts the request without waiting.
        ''' </summary>
        Public Overloads Sub NovaVersao_ArquivosAsync(ByVal Sistema As String, ByVal versao As String, ByVal userState As Object)
            If (Me.NovaVersao_ArquivosOperationCompleted Is Nothing) Then
                Me.NovaVersao_ArquivosOperationCompleted = AddressOf Me.OnNovaVersao_ArquivosOperationCompleted
            End If
            ' The operation name string is what links this async call to the synchronous method's
            ' SOAP metadata.
            Me.InvokeAsync("NovaVersao_Arquivos", New Object() {Sistema, versao}, Me.NovaVersao_ArquivosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises NovaVersao_ArquivosCompleted only when at least one handler is attached.
        ''' </summary>
        Private Sub OnNovaVersao_ArquivosOperationCompleted(ByVal arg As Object)
            If (Not (Me.NovaVersao_ArquivosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on the event arguments rethrows the stored error, so handlers should
                ' check Error or catch around Result.
                RaiseEvent NovaVersao_ArquivosCompleted(Me, New NovaVersao_ArquivosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another parameterless DataSet operation with the same binding settings as MarketingSP.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example:8002/BrivoMex.asmx/MarketingFU", RequestNamespace:="http://webservice.example:8002/BrivoMex.asmx", ResponseNamespace:="http://webservice.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarketingFU() As System.Data.DataSet
            ' The empty argument array matches the empty parameter list. Adding a parameter to the
            ' signature requires adding it here, in the same position.
            Dim results() As Object = Me.Invoke("MarketingFU", New Object(-1) {})
            ' The cast fails with InvalidCastException only if element zero is some non-DataSet
            ' object. A Nothing value passes through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' No-state convenience overload.
        ''' </summary>
        Public Overloads Sub MarketingFUAsync()
            Me.MarketingFUAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call stores the delegate, and every later call reuses it.
        ''' </summary>
        Public Overloads Sub MarketingFUAsync(ByVal userState As Object)
            If (Me.MarketingFUOperationCompleted Is Nothing) Then
                Me.MarketingFUOperationCompleted = AddressOf Me.OnMarketingFUOperationCompleted
            End If
            ' Sends the request on a background operation. The reply is delivered through
            ' OnMarketingFUOperationCompleted.
            Me.InvokeAsync("MarketingFU", New Object(-1) {}, Me.MarketingFUOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the framework result into MarketingFUCompletedEventArgs.
        ''' </summary>
        Private Sub OnMarketingFUOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarketingFUCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the caller's captured context, with error and cancellation carried
                ' inside the arguments.
                RaiseEvent MarketingFUCompleted(Me, New MarketingFUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter name Versão, including its accented letter, is used as the XML element
        ''' name, because no XmlElementAttribute overrides it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example:8002/BrivoMex.asmx/Busca_HTTP_FTP", RequestNamespace:="http://webservice.example:8002/BrivoMex.asmx", ResponseNamespace:="http://webservice.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Busca_HTTP_FTP(ByVal Versão As String) As System.Data.DataSet
            ' A single-element array carries the one parameter.
            Dim results() As Object = Me.Invoke("Busca_HTTP_FTP", New Object() {Versão})
            ' Element zero holds the DataSet reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the caller state.
        ''' </summary>
        Public Overloads Sub Busca_HTTP_FTPAsync(ByVal Versão As String)
            Me.Busca_HTTP_FTPAsync(Versão, Nothing)
        End Sub
        
        ''' <summary>
        ''' Ensures the completion delegate exists before the request is queued.
        ''' </summary>
        Public Overloads Sub Busca_HTTP_FTPAsync(ByVal Versão As String, ByVal userState As Object)
            If (Me.Busca_HTTP_FTPOperationCompleted Is Nothing) Then
                Me.Busca_HTTP_FTPOperationCompleted = AddressOf Me.OnBusca_HTTP_FTPOperationCompleted
            End If
            ' The same operation name and argument shape as the synchronous call keep the two
            ' forms consistent.
            Me.InvokeAsync("Busca_HTTP_FTP", New Object() {Versão}, Me.Busca_HTTP_FTPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds Busca_HTTP_FTPCompletedEventArgs only when the event has subscribers.
        ''' </summary>
        Private Sub OnBusca_HTTP_FTPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Busca_HTTP_FTPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Caller state from the start of the call comes back here, so handlers can match
                ' replies to requests.
                RaiseEvent Busca_HTTP_FTPCompleted(Me, New Busca_HTTP_FTPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the DataSet operations, this one returns a plain string. All six inputs are
        ''' strings sent in the order declared.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example:8002/BrivoMex.asmx/Send_Carta_Nautica", RequestNamespace:="http://webservice.example:8002/BrivoMex.asmx", ResponseNamespace:="http://webservice.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Send_Carta_Nautica(ByVal licenca As String, ByVal Evento As String, ByVal Onde As String, ByVal Qual As String, ByVal Quando As String, ByVal Quem As String) As String
            ' The six values must stay in signature order, licenca through Quem, because each is
            ' serialized to the parameter at the same position.
            Dim results() As Object = Me.Invoke("Send_Carta_Nautica", New Object() {licenca, Evento, Onde, Qual, Quando, Quem})
            ' CType to String passes Nothing through, so a nil reply element reaches the caller as
            ' Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the seventh, caller-state argument.
        ''' </summary>
        Public Overloads Sub Send_Carta_NauticaAsync(ByVal licenca As String, ByVal Evento As String, ByVal Onde As String, ByVal Qual As String, ByVal Quando As String, ByVal Quem As String)
            Me.Send_Carta_NauticaAsync(licenca, Evento, Onde, Qual, Quando, Quem, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller state comes last, after the six operation parameters, and is never sent to
        ''' the server.
        ''' </summary>
        Public Overloads Sub Send_Carta_NauticaAsync(ByVal licenca As String, ByVal Evento As String, ByVal Onde As String, ByVal Qual As String, ByVal Quando As String, ByVal Quem As String, ByVal userState As Object)
            If (Me.Send_Carta_NauticaOperationCompleted Is Nothing) Then
                Me.Send_Carta_NauticaOperationCompleted = AddressOf Me.OnSend_Carta_NauticaOperationCompleted
            End If
            ' The argument array here must match the synchronous overload exactly. A mismatch in
            ' length or order would serialize the wrong parameters.
            Me.InvokeAsync("Send_Carta_Nautica", New Object() {licenca, Evento, Onde, Qual, Quando, Quem}, Me.Send_Carta_NauticaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the string reply for Send_Carta_NauticaCompleted handlers.
        ''' </summary>
        Private Sub OnSend_Carta_NauticaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Send_Carta_NauticaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result yields the string, or rethrows if the call faulted or was cancelled.
                RaiseEvent Send_Carta_NauticaCompleted(Me, New Send_Carta_NauticaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a string array, deserialized from a repeated element sequence in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example:8002/BrivoMex.asmx/BuscarInstrucoesSql", RequestNamespace:="http://webservice.example:8002/BrivoMex.asmx", ResponseNamespace:="http://webservice.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuscarInstrucoesSql(ByVal chave As String, ByVal licenca As String, ByVal idmaquina As String, ByVal versao As String) As String()
            ' The four values are positional: chave, licenca, idmaquina, versao.
            Dim results() As Object = Me.Invoke("BuscarInstrucoesSql", New Object() {chave, licenca, idmaquina, versao})
            ' An absent array element yields Nothing, not a zero-length array, so callers should
            ' test for Nothing before looping.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the caller state.
        ''' </summary>
        Public Overloads Sub BuscarInstrucoesSqlAsync(ByVal chave As String, ByVal licenca As String, ByVal idmaquina As String, ByVal versao As String)
            Me.BuscarInstrucoesSqlAsync(chave, licenca, idmaquina, versao, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the completion delegate once, then queues the request.
        ''' </summary>
        Public Overloads Sub BuscarInstrucoesSqlAsync(ByVal chave As String, ByVal licenca As String, ByVal idmaquina As String, ByVal versao As String, ByVal userState As Object)
            If (Me.BuscarInstrucoesSqlOperationCompleted Is Nothing) Then
                Me.BuscarInstrucoesSqlOperationCompleted = AddressOf Me.OnBuscarInstrucoesSqlOperationCompleted
            End If
            ' Argument order matches the synchronous BuscarInstrucoesSql, which supplies the
            ' serialization metadata.
            Me.InvokeAsync("BuscarInstrucoesSql", New Object() {chave, licenca, idmaquina, versao}, Me.BuscarInstrucoesSqlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts completion into BuscarInstrucoesSqlCompletedEventArgs.
        ''' </summary>
        Private Sub OnBuscarInstrucoesSqlOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuscarInstrucoesSqlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any exception is deferred until the handler reads Result.
                RaiseEvent BuscarInstrucoesSqlCompleted(Me, New BuscarInstrucoesSqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean and takes five strings. cod_instrucao sits second, between chave and
        ''' licenca, unlike the parameter order of BuscarInstrucoesSql.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.example:8002/BrivoMex.asmx/MarcarExecucaoInstrucoesSql", RequestNamespace:="http://webservice.example:8002/BrivoMex.asmx", ResponseNamespace:="http://webservice.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarcarExecucaoInstrucoesSql(ByVal chave As String, ByVal cod_instrucao As String, ByVal licenca As String, ByVal idmaquina As String, ByVal versao As String) As Boolean
            ' Keep this array in the declared order, because swapping cod_instrucao and licenca
            ' would silently send each value under the other's element.
            Dim results() As Object = Me.Invoke("MarcarExecucaoInstrucoesSql", New Object() {chave, cod_instrucao, licenca, idmaquina, versao})
            ' CType of Nothing to Boolean gives False. A reply with no value therefore reads the
            ' same as an explicit false.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload that forwards to the full one.
        ''' </summary>
        Public Overloads Sub MarcarExecucaoInstrucoesSqlAsync(ByVal chave As String, ByVal cod_instrucao As String, ByVal licenca As String, ByVal idmaquina As String, ByVal versao As String)
            Me.MarcarExecucaoInstrucoesSqlAsync(chave, cod_instrucao, licenca, idmaquina, versao, Nothing)
        End Sub
        
        ''' <summary>
        ''' Stores the completion delegate on first use and then starts the call.
        ''' </summary>
        Public Overloads Sub MarcarExecucaoInstrucoesSqlAsync(ByVal chave As String, ByVal cod_instrucao As String, ByVal licenca As String, ByVal idmaquina As String, ByVal versao As String, ByVal userState As Object)
            If (Me.MarcarExecucaoInstrucoesSqlOperationCompleted Is Nothing) Then
                Me.MarcarExecucaoInstrucoesSqlOperationCompleted = AddressOf Me.OnMarcarExecucaoInstrucoesSqlOperationCompleted
            End If
            ' Sends the same five values in the same order as the synchronous method.
            Me.InvokeAsync("MarcarExecucaoInstrucoesSql", New Object() {chave, cod_instrucao, licenca, idmaquina, versao}, Me.MarcarExecucaoInstrucoesSqlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MarcarExecucaoInstrucoesSqlCompleted when handlers are attached.
        ''' </summary>
        Private Sub OnMarcarExecucaoInstrucoesSqlOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarcarExecucaoInstrucoesSqlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the Boolean through Result, which throws first if the call failed.
                RaiseEvent MarcarExecucaoInstrucoesSqlCompleted(Me, New MarcarExecucaoInstrucoesSqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member by name but only forwards to it. The base cancels the
        ''' pending async call started with this same userState object, and its completion event
        ''' then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the URL names the host localhost and uses a port of 1024 or
        ''' above. For example, a localhost URL on port 8080 gives True, while the same host with no
        ''' port gives False because the default HTTP port is 80.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Null or empty input returns False before any parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed URL, so
            ' such input does not return False but propagates the exception.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The host comparison is ordinal and ignores case, so LOCALHOST matches, but a numeric
            ' loopback address does not.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Completion arguments for the LicencaOK_old operation. Result returns the reply's first
    ''' element as a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LicencaOK_oldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply array handed over from the completion callback. Element zero is the return
        ''' value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. The base class stores the exception,
        ''' cancellation flag and user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading this property is how the reply and any failure reach the handler.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws InvalidOperationException if the call was cancelled, or
                ' TargetInvocationException wrapping the stored error if it failed, so the cast
                ' below only runs after a successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as the class above, for LicencaOK, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LicencaOKCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values exactly as received.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the string reply after the error and cancellation check.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SolicitarSuporte, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolicitarSuporteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result rethrows failure before casting element zero to String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for PegainfoLicenca, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PegainfoLicencaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result rethrows failure before returning the string reply.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for LicencaExpressOK, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LicencaExpressOKCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' As in the other classes, reading Result on a failed call throws rather than returning
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for LimpaTabelas, whose reply is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LimpaTabelasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet after the error check. A nil reply gives Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for PegaCarga, whose reply is a string array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PegaCargaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the array after the error check. An absent array reads as Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for FinalizaCarga, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FinalizaCargaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on error or cancellation, otherwise returns element zero as a string.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for NLS_LANG, whose reply is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NLS_LANGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same error check, then a DataSet cast of the first reply value.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Pedido_Abre, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedido_AbreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result throws if the call did not complete successfully.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Pedido_Insere, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedido_InsereCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the string reply after the base class error and cancellation check.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Pedido_Insere_produtos, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedido_Insere_produtosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result on a cancelled call throws InvalidOperationException.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Pedido_Divergencias, whose reply is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedido_DivergenciasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet, or Nothing for a nil reply, after the error check.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Pedido_Fecha, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedido_FechaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws the wrapped error first, then casts element zero to String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Pedido_Fecha_Normal, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedido_Fecha_NormalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same check-then-cast sequence as the other string results.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Pedido_Fecha_Corrigindo, with a string result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedido_Fecha_CorrigindoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result rethrows any failure before returning the string.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Pedido_Retorno, whose reply is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedido_RetornoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet reply only after confirming that the call neither failed nor was
        ''' cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
