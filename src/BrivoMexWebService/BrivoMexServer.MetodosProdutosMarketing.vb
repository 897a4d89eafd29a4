' Calls remote SOAP operations over HTTP and returns each reply as a DataSet; most operations take
' one licenca string, and MarketingPUImagem and MarketingPUTexto take none. Each blocking function
' passes its operation name and an argument array to the inherited Invoke. Invoke serializes a
' literal, wrapped request, waits for the reply and returns the deserialized values in an array
' whose element 0 is the DataSet. Every operation except MarketingPUTexto also has an event-based
' form. There, a pair of Async overloads funnels into one that lazily caches a per-operation
' completion delegate and starts InvokeAsync. When the reply arrives, the matching private
' On...OperationCompleted handler turns the framework's InvokeCompletedEventArgs into a typed
' Completed event, raised only if a handler is attached, so callers must subscribe before the
' reply comes back.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BrivoMexWebService
    
    Partial Public Class BrivoMexServer
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Literal use with Wrapped parameters makes the request body one element named after the
        ''' operation, with a child element named after each parameter, so renaming licenca here
        ''' changes what goes on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/bloqprod", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function bloqprod(ByVal licenca As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the string name, so the string must
            ' equal the function's own name; the thread blocks until the reply or a failure
            ' arrives.
            Dim results() As Object = Me.Invoke("bloqprod", New Object() {licenca})
            ' The reply has no out parameters, so the array holds just the return value; if the
            ' service sends no DataSet, the cast yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A call started without userState cannot be told apart from other such calls inside the
        ''' bloqprodCompleted handler.
        ''' </summary>
        Public Overloads Sub bloqprodAsync(ByVal licenca As String)
            Me.bloqprodAsync(licenca, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both public overloads end here, so this is the only place where an asynchronous bloqprod
        ''' request is actually started.
        ''' </summary>
        Public Overloads Sub bloqprodAsync(ByVal licenca As String, ByVal userState As Object)
            ' The delegate is built on first use and cached in the field, so later calls reuse it
            ' instead of allocating a new one each time.
            If (Me.bloqprodOperationCompleted Is Nothing) Then
                Me.bloqprodOperationCompleted = AddressOf Me.OnbloqprodOperationCompleted
            End If
            ' InvokeAsync returns at once; the reply is routed to OnbloqprodOperationCompleted on
            ' the synchronization context captured when the call began, which in a UI application
            ' is normally the UI thread.
            Me.InvokeAsync("bloqprod", New Object() {licenca}, Me.bloqprodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished bloqprod call, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnbloqprodOperationCompleted(ByVal arg As Object)
            ' bloqprodCompletedEvent is the hidden backing delegate of the bloqprodCompleted
            ' event; Nothing means no handler is attached, and the reply is then dropped without
            ' building arguments.
            If (Not (Me.bloqprodCompletedEvent) Is Nothing) Then
                ' The framework hands the completion data over typed as Object, which is why this
                ' cast is needed before its fields can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler
                ' must check Error and Cancelled before reading the result.
                RaiseEvent bloqprodCompleted(Me, New bloqprodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding scheme as bloqprod; only the action name and the wrapper element name
        ''' differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/produtos", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function produtos(ByVal licenca As String) As System.Data.DataSet
            ' The order of values in the array must match the function's parameter order; here the
            ' array holds only licenca.
            Dim results() As Object = Me.Invoke("produtos", New Object() {licenca})
            ' Each call returns a newly deserialized DataSet, so edits the caller makes to it stay
            ' local and are never sent back by this class.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the two-argument overload with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub produtosAsync(ByVal licenca As String)
            Me.produtosAsync(licenca, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several produtos calls may be in flight at once; they share this one cached callback and
        ''' are told apart only by their userState.
        ''' </summary>
        Public Overloads Sub produtosAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.produtosOperationCompleted Is Nothing) Then
                Me.produtosOperationCompleted = AddressOf Me.OnprodutosOperationCompleted
            End If
            ' The licenca value is put into a new array at call time, so reassigning the caller's
            ' variable afterwards does not alter the pending request.
            Me.InvokeAsync("produtos", New Object() {licenca}, Me.produtosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Private and reached only through produtosOperationCompleted, so callers can observe
        ''' results only through the produtosCompleted event.
        ''' </summary>
        Private Sub OnprodutosOperationCompleted(ByVal arg As Object)
            If (Not (Me.produtosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments are built from the same results array whose element 0
                ' the synchronous produtos function returns.
                RaiseEvent produtosCompleted(Me, New produtosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds condicaopgtocliente; the action and namespaces must match what the service
        ''' publishes, or it rejects or misroutes the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/condicaopgtocliente", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function condicaopgtocliente(ByVal licenca As String) As System.Data.DataSet
            ' For a licenca value L, Invoke posts a condicaopgtocliente element holding one
            ' licenca child with text L and gets back a one-element array whose element 0 is the
            ' DataSet.
            Dim results() As Object = Me.Invoke("condicaopgtocliente", New Object() {licenca})
            ' When the reply's return element is empty, the cast of Nothing gives Nothing, with no
            ' exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that behaves exactly like the two-argument form called with
        ''' userState Nothing.
        ''' </summary>
        Public Overloads Sub condicaopgtoclienteAsync(ByVal licenca As String)
            Me.condicaopgtoclienteAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub condicaopgtoclienteAsync(ByVal licenca As String, ByVal userState As Object)
            ' The Nothing check keeps the assignment to one time only; without it the calls would
            ' still work but would allocate a delegate on every call.
            If (Me.condicaopgtoclienteOperationCompleted Is Nothing) Then
                Me.condicaopgtoclienteOperationCompleted = AddressOf Me.OncondicaopgtoclienteOperationCompleted
            End If
            ' Transport failures during this call are not thrown here but arrive later as Error in
            ' the condicaopgtoclienteCompleted arguments.
            Me.InvokeAsync("condicaopgtocliente", New Object() {licenca}, Me.condicaopgtoclienteOperationCompleted, userState)
        End Sub
        
        Private Sub OncondicaopgtoclienteOperationCompleted(ByVal arg As Object)
            ' Testing the backing field saves the cast and the allocation when nobody listens;
            ' RaiseEvent alone would also do nothing in that case.
            If (Not (Me.condicaopgtoclienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed is this proxy instance, so one handler shared by several
                ' proxies can tell which one finished.
                RaiseEvent condicaopgtoclienteCompleted(Me, New condicaopgtoclienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/casadinha", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function casadinha(ByVal licenca As String) As System.Data.DataSet
            ' A SOAP fault returned by the service surfaces from this line as a SoapException, and
            ' a network failure as a WebException.
            Dim results() As Object = Me.Invoke("casadinha", New Object() {licenca})
            ' casadinha, casadinhaempresa, casadinhapro and casadinhapre have identical shapes;
            ' only these strings pick the remote operation, and a mistyped one reaches the wrong
            ' operation with no compile-time error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub casadinhaAsync(ByVal licenca As String)
            ' Forwards with userState Nothing, which also means this call cannot be singled out
            ' later by CancelAsync.
            Me.casadinhaAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub casadinhaAsync(ByVal licenca As String, ByVal userState As Object)
            ' One cached delegate per operation: casadinha calls never share a completion delegate
            ' with casadinhaempresa or the other operations.
            If (Me.casadinhaOperationCompleted Is Nothing) Then
                Me.casadinhaOperationCompleted = AddressOf Me.OncasadinhaOperationCompleted
            End If
            ' userState is the key that CancelAsync takes to abort this particular pending call.
            Me.InvokeAsync("casadinha", New Object() {licenca}, Me.casadinhaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Also runs for calls aborted through CancelAsync, with Cancelled set to True.
        ''' </summary>
        Private Sub OncasadinhaOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, a finished casadinha call leaves no trace, including
            ' any error it carried.
            If (Not (Me.casadinhaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded rather than thrown, so an unread Error in the handler means
                ' the failure goes unnoticed.
                RaiseEvent casadinhaCompleted(Me, New casadinhaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/casadinhaempresa", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function casadinhaempresa(ByVal licenca As String) As System.Data.DataSet
            ' The Url, Timeout and Credentials set on this instance before the call apply to it,
            ' and the call holds the caller's thread for its whole duration.
            Dim results() As Object = Me.Invoke("casadinhaempresa", New Object() {licenca})
            ' The returned DataSet belongs to the caller; this class keeps no reference to it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub casadinhaempresaAsync(ByVal licenca As String)
            ' Delegates to the full overload so there is a single code path that starts
            ' casadinhaempresa asynchronously.
            Me.casadinhaempresaAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub casadinhaempresaAsync(ByVal licenca As String, ByVal userState As Object)
            ' Lazy setup of the casadinhaempresa completion delegate; the field starts as Nothing
            ' until the first asynchronous call.
            If (Me.casadinhaempresaOperationCompleted Is Nothing) Then
                Me.casadinhaempresaOperationCompleted = AddressOf Me.OncasadinhaempresaOperationCompleted
            End If
            ' Starts the request and returns immediately; the caller's thread is free while the
            ' service works.
            Me.InvokeAsync("casadinhaempresa", New Object() {licenca}, Me.casadinhaempresaOperationCompleted, userState)
        End Sub
        
        Private Sub OncasadinhaempresaOperationCompleted(ByVal arg As Object)
            ' Skips all work when no casadinhaempresaCompleted handler is attached.
            If (Not (Me.casadinhaempresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds casadinhaempresaCompletedEventArgs from the framework's completion data
                ' and hands it to every subscriber.
                RaiseEvent casadinhaempresaCompleted(Me, New casadinhaempresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/casadinhapro", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function casadinhapro(ByVal licenca As String) As System.Data.DataSet
            ' The argument array and the operation string are the only things that distinguish
            ' casadinhapro from its sibling operations.
            Dim results() As Object = Me.Invoke("casadinhapro", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub casadinhaproAsync(ByVal licenca As String)
            ' The single-argument overload exists so callers that do not track individual requests
            ' can omit userState.
            Me.casadinhaproAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub casadinhaproAsync(ByVal licenca As String, ByVal userState As Object)
            ' The field is checked before use because it stays Nothing until the first
            ' casadinhaproAsync call.
            If (Me.casadinhaproOperationCompleted Is Nothing) Then
                Me.casadinhaproOperationCompleted = AddressOf Me.OncasadinhaproOperationCompleted
            End If
            ' Reuses the cached casadinhapro delegate; the framework calls it once the reply or an
            ' error arrives.
            Me.InvokeAsync("casadinhapro", New Object() {licenca}, Me.casadinhaproOperationCompleted, userState)
        End Sub
        
        Private Sub OncasadinhaproOperationCompleted(ByVal arg As Object)
            ' A missing handler means the result is discarded; the synchronous casadinhapro is the
            ' way to get it without an event.
            If (Not (Me.casadinhaproCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context captured at call time, so a UI handler can
                ' touch controls directly.
                RaiseEvent casadinhaproCompleted(Me, New casadinhaproCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/casadinhapre", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function casadinhapre(ByVal licenca As String) As System.Data.DataSet
            ' Same request shape as casadinhapro with a different operation name; keep this string
            ' in step with the function name.
            Dim results() As Object = Me.Invoke("casadinhapre", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub casadinhapreAsync(ByVal licenca As String)
            ' Passes Nothing as userState, sharing the same no-state identity as every other
            ' userState-less casadinhapre call.
            Me.casadinhapreAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub casadinhapreAsync(ByVal licenca As String, ByVal userState As Object)
            ' The first asynchronous call creates the casadinhapre delegate, and every later call
            ' reuses it.
            If (Me.casadinhapreOperationCompleted Is Nothing) Then
                Me.casadinhapreOperationCompleted = AddressOf Me.OncasadinhapreOperationCompleted
            End If
            ' Errors reach the caller only through the casadinhapreCompleted event, never as an
            ' exception from this method.
            Me.InvokeAsync("casadinhapre", New Object() {licenca}, Me.casadinhapreOperationCompleted, userState)
        End Sub
        
        Private Sub OncasadinhapreOperationCompleted(ByVal arg As Object)
            ' Returns quietly when no casadinhapreCompleted handler is attached.
            If (Not (Me.casadinhapreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState comes back exactly as it was passed, letting the handler match the
                ' reply to its request.
                RaiseEvent casadinhapreCompleted(Me, New casadinhapreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/prodembalagem", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function prodembalagem(ByVal licenca As String) As System.Data.DataSet
            ' The response DataSet is taken from element 0; prodembalagem returns no other values.
            Dim results() As Object = Me.Invoke("prodembalagem", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub prodembalagemAsync(ByVal licenca As String)
            ' Equivalent to prodembalagemAsync(licenca, Nothing).
            Me.prodembalagemAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub prodembalagemAsync(ByVal licenca As String, ByVal userState As Object)
            ' The delegate cache is per instance, so separate proxy objects each build their own.
            If (Me.prodembalagemOperationCompleted Is Nothing) Then
                Me.prodembalagemOperationCompleted = AddressOf Me.OnprodembalagemOperationCompleted
            End If
            ' The argument array is built the same way as in the synchronous prodembalagem, so
            ' both paths send identical request bodies.
            Me.InvokeAsync("prodembalagem", New Object() {licenca}, Me.prodembalagemOperationCompleted, userState)
        End Sub
        
        Private Sub OnprodembalagemOperationCompleted(ByVal arg As Object)
            ' No handler means no event arguments are built.
            If (Not (Me.prodembalagemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives this proxy as sender together with the typed prodembalagem
                ' results.
                RaiseEvent prodembalagemCompleted(Me, New prodembalagemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/prodempresa", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function prodempresa(ByVal licenca As String) As System.Data.DataSet
            ' Blocks until prodempresa answers or the instance's Timeout expires, which raises a
            ' WebException.
            Dim results() As Object = Me.Invoke("prodempresa", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub prodempresaAsync(ByVal licenca As String)
            ' Convenience form without a userState.
            Me.prodempresaAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub prodempresaAsync(ByVal licenca As String, ByVal userState As Object)
            ' Guards against rebuilding the prodempresa delegate on every call.
            If (Me.prodempresaOperationCompleted Is Nothing) Then
                Me.prodempresaOperationCompleted = AddressOf Me.OnprodempresaOperationCompleted
            End If
            ' Queues the prodempresa request; control returns before any data arrives.
            Me.InvokeAsync("prodempresa", New Object() {licenca}, Me.prodempresaOperationCompleted, userState)
        End Sub
        
        Private Sub OnprodempresaOperationCompleted(ByVal arg As Object)
            ' Checks the backing field of prodempresaCompleted, which is Nothing until a handler
            ' is added.
            If (Not (Me.prodempresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event arguments carry the error, the cancellation flag and the caller's
                ' userState alongside the results.
                RaiseEvent prodempresaCompleted(Me, New prodempresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/stcliente", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function stcliente(ByVal licenca As String) As System.Data.DataSet
            ' Like the other licenca operations, the licenca string goes into the wrapper element
            ' exactly as passed; this class neither validates nor trims it.
            Dim results() As Object = Me.Invoke("stcliente", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub stclienteAsync(ByVal licenca As String)
            ' Forwards with an empty userState.
            Me.stclienteAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub stclienteAsync(ByVal licenca As String, ByVal userState As Object)
            ' Lazy caching of the stcliente completion delegate.
            If (Me.stclienteOperationCompleted Is Nothing) Then
                Me.stclienteOperationCompleted = AddressOf Me.OnstclienteOperationCompleted
            End If
            ' The completion for stcliente is dispatched through the cached delegate to
            ' OnstclienteOperationCompleted.
            Me.InvokeAsync("stcliente", New Object() {licenca}, Me.stclienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnstclienteOperationCompleted(ByVal arg As Object)
            ' With no stclienteCompleted subscriber, the completion is ignored.
            If (Not (Me.stclienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises stclienteCompleted with arguments built from the framework's completion
                ' data.
                RaiseEvent stclienteCompleted(Me, New stclienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/formapgto", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function formapgto(ByVal licenca As String) As System.Data.DataSet
            ' The formapgto request carries only licenca, serialized as a child element of the
            ' wrapper element.
            Dim results() As Object = Me.Invoke("formapgto", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub formapgtoAsync(ByVal licenca As String)
            ' Delegates to the overload that accepts userState.
            Me.formapgtoAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub formapgtoAsync(ByVal licenca As String, ByVal userState As Object)
            ' Builds the formapgto callback on first use only.
            If (Me.formapgtoOperationCompleted Is Nothing) Then
                Me.formapgtoOperationCompleted = AddressOf Me.OnformapgtoOperationCompleted
            End If
            ' A returned SOAP fault is reported through the Error of formapgtoCompleted instead of
            ' being thrown here.
            Me.InvokeAsync("formapgto", New Object() {licenca}, Me.formapgtoOperationCompleted, userState)
        End Sub
        
        Private Sub OnformapgtoOperationCompleted(ByVal arg As Object)
            ' Exits without work when nobody handles formapgtoCompleted.
            If (Not (Me.formapgtoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments expose the same results the synchronous formapgto would have
                ' returned.
                RaiseEvent formapgtoCompleted(Me, New formapgtoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/frmpgtoprazo", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function frmpgtoprazo(ByVal licenca As String) As System.Data.DataSet
            ' frmpgtoprazo and frmpgtoempresa differ only in this operation string, so a typo
            ' silently calls the other one.
            Dim results() As Object = Me.Invoke("frmpgtoprazo", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub frmpgtoprazoAsync(ByVal licenca As String)
            ' Short form without userState.
            Me.frmpgtoprazoAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub frmpgtoprazoAsync(ByVal licenca As String, ByVal userState As Object)
            ' Caches the frmpgtoprazo completion delegate after the first call.
            If (Me.frmpgtoprazoOperationCompleted Is Nothing) Then
                Me.frmpgtoprazoOperationCompleted = AddressOf Me.OnfrmpgtoprazoOperationCompleted
            End If
            ' Starts frmpgtoprazo in the background and returns immediately.
            Me.InvokeAsync("frmpgtoprazo", New Object() {licenca}, Me.frmpgtoprazoOperationCompleted, userState)
        End Sub
        
        Private Sub OnfrmpgtoprazoOperationCompleted(ByVal arg As Object)
            ' Completion is dropped if frmpgtoprazoCompleted has no handler.
            If (Not (Me.frmpgtoprazoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome of frmpgtoprazo unchanged to subscribers.
                RaiseEvent frmpgtoprazoCompleted(Me, New frmpgtoprazoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/frmpgtoempresa", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function frmpgtoempresa(ByVal licenca As String) As System.Data.DataSet
            ' Blocking call; the DataSet from frmpgtoempresa is taken from element 0.
            Dim results() As Object = Me.Invoke("frmpgtoempresa", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub frmpgtoempresaAsync(ByVal licenca As String)
            ' Same as calling frmpgtoempresaAsync with userState Nothing.
            Me.frmpgtoempresaAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub frmpgtoempresaAsync(ByVal licenca As String, ByVal userState As Object)
            ' One-time creation of the frmpgtoempresa callback.
            If (Me.frmpgtoempresaOperationCompleted Is Nothing) Then
                Me.frmpgtoempresaOperationCompleted = AddressOf Me.OnfrmpgtoempresaOperationCompleted
            End If
            ' The result arrives only through frmpgtoempresaCompleted.
            Me.InvokeAsync("frmpgtoempresa", New Object() {licenca}, Me.frmpgtoempresaOperationCompleted, userState)
        End Sub
        
        Private Sub OnfrmpgtoempresaOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.frmpgtoempresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler reads Error before trusting the frmpgtoempresa results.
                RaiseEvent frmpgtoempresaCompleted(Me, New frmpgtoempresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/tabprecopreco", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tabprecopreco(ByVal licenca As String) As System.Data.DataSet
            ' The operation string, the function name, the event and the delegate field all use
            ' the tabprecopreco spelling; a rename must keep them all in step.
            Dim results() As Object = Me.Invoke("tabprecopreco", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub tabprecoprecoAsync(ByVal licenca As String)
            ' Forwards to the userState overload with Nothing.
            Me.tabprecoprecoAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub tabprecoprecoAsync(ByVal licenca As String, ByVal userState As Object)
            ' Lazily assigns the tabprecopreco callback.
            If (Me.tabprecoprecoOperationCompleted Is Nothing) Then
                Me.tabprecoprecoOperationCompleted = AddressOf Me.OntabprecoprecoOperationCompleted
            End If
            ' Transport and SOAP errors surface later as Error in tabprecoprecoCompleted.
            Me.InvokeAsync("tabprecopreco", New Object() {licenca}, Me.tabprecoprecoOperationCompleted, userState)
        End Sub
        
        Private Sub OntabprecoprecoOperationCompleted(ByVal arg As Object)
            ' Skips raising when tabprecoprecoCompleted has no handler.
            If (Not (Me.tabprecoprecoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds tabprecoprecoCompletedEventArgs and notifies each handler in turn.
                RaiseEvent tabprecoprecoCompleted(Me, New tabprecoprecoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/prodsegmento", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function prodsegmento(ByVal licenca As String) As System.Data.DataSet
            ' Sends licenca to prodsegmento and blocks until the DataSet comes back.
            Dim results() As Object = Me.Invoke("prodsegmento", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub prodsegmentoAsync(ByVal licenca As String)
            ' Convenience overload without state.
            Me.prodsegmentoAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub prodsegmentoAsync(ByVal licenca As String, ByVal userState As Object)
            ' Reuses the prodsegmento delegate after the first call.
            If (Me.prodsegmentoOperationCompleted Is Nothing) Then
                Me.prodsegmentoOperationCompleted = AddressOf Me.OnprodsegmentoOperationCompleted
            End If
            ' Starts prodsegmento without waiting for the reply.
            Me.InvokeAsync("prodsegmento", New Object() {licenca}, Me.prodsegmentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnprodsegmentoOperationCompleted(ByVal arg As Object)
            ' prodsegmento completions are ignored while no handler is attached.
            If (Not (Me.prodsegmentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the prodsegmento outcome to subscribers on the captured context.
                RaiseEvent prodsegmentoCompleted(Me, New prodsegmentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/MarketingLA", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarketingLA(ByVal licenca As String) As System.Data.DataSet
            ' MarketingLA still takes licenca, unlike the two Marketing operations that follow.
            Dim results() As Object = Me.Invoke("MarketingLA", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub MarketingLAAsync(ByVal licenca As String)
            ' Forwards with userState Nothing.
            Me.MarketingLAAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub MarketingLAAsync(ByVal licenca As String, ByVal userState As Object)
            ' Creates the MarketingLA callback once per instance.
            If (Me.MarketingLAOperationCompleted Is Nothing) Then
                Me.MarketingLAOperationCompleted = AddressOf Me.OnMarketingLAOperationCompleted
            End If
            ' Queues the MarketingLA request and returns at once.
            Me.InvokeAsync("MarketingLA", New Object() {licenca}, Me.MarketingLAOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarketingLAOperationCompleted(ByVal arg As Object)
            ' No MarketingLACompleted handler means no arguments and no event.
            If (Not (Me.MarketingLACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled must be checked before the result is read.
                RaiseEvent MarketingLACompleted(Me, New MarketingLACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters, so the request is an empty MarketingPUImagem wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/MarketingPUImagem", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarketingPUImagem() As System.Data.DataSet
            ' New Object(-1) {} is a zero-length array, matching the method's zero parameters.
            Dim results() As Object = Me.Invoke("MarketingPUImagem", New Object(-1) {})
            ' As with the other operations, the DataSet is element 0 of the results.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub MarketingPUImagemAsync()
            ' Userstate is the only argument here, since the operation itself has no inputs.
            Me.MarketingPUImagemAsync(Nothing)
        End Sub
        
        Public Overloads Sub MarketingPUImagemAsync(ByVal userState As Object)
            ' Lazily builds the MarketingPUImagem callback.
            If (Me.MarketingPUImagemOperationCompleted Is Nothing) Then
                Me.MarketingPUImagemOperationCompleted = AddressOf Me.OnMarketingPUImagemOperationCompleted
            End If
            ' Sends the same empty argument array as the synchronous path.
            Me.InvokeAsync("MarketingPUImagem", New Object(-1) {}, Me.MarketingPUImagemOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarketingPUImagemOperationCompleted(ByVal arg As Object)
            ' Returns without work when MarketingPUImagemCompleted has no handler.
            If (Not (Me.MarketingPUImagemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the MarketingPUImagem outcome and the caller's userState unchanged.
                RaiseEvent MarketingPUImagemCompleted(Me, New MarketingPUImagemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless like MarketingPUImagem, and offered here only as a blocking call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service-host.example:8002/BrivoMex.asmx/MarketingPUTexto", RequestNamespace:="http://service-host.example:8002/BrivoMex.asmx", ResponseNamespace:="http://service-host.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarketingPUTexto() As System.Data.DataSet
            ' The empty array sends MarketingPUTexto with no child elements; the thread waits for
            ' the reply or a failure.
            Dim results() As Object = Me.Invoke("MarketingPUTexto", New Object(-1) {})
            ' The cast yields Nothing if the reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
