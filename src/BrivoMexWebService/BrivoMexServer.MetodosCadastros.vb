' Exposes a set of remote SOAP operations as methods of the client proxy class BrivoMexServer, and
' each operation returns a DataSet. Each operation has three parts. A blocking function calls the
' inherited Invoke and unboxes the first result. A pair of Async overloads starts the same call
' through InvokeAsync. A private completion handler turns the framework's InvokeCompletedEventArgs
' into a typed completed event. The async path relies on per-operation state kept on the instance:
' a cached callback delegate field and the event whose handlers receive the outcome. Every
' operation except Atividades sends one licenca string, and Atividades sends no parameters.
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
        ''' The first argument becomes the SOAPAction header, and the two namespaces qualify the
        ''' request and response elements. With Wrapped style the parameters travel inside an
        ''' element named after the method. So the VB function name, the string passed to Invoke and
        ''' the service's operation name must stay identical, including case, or the request no
        ''' longer matches.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Segmentos", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Segmentos(ByVal licenca As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name string, serializes licenca into
            ' the request body, posts it and blocks until the response arrives or the inherited
            ' Timeout expires. A SOAP fault from the service surfaces as SoapException and a
            ' transport failure as WebException. Neither is caught here, so both reach the caller.
            Dim results() As Object = Me.Invoke("Segmentos", New Object() {licenca})
            ' results holds the deserialized return value at index 0, because the operation has no
            ' ByRef parameters. If the response carries no DataSet, CType of Nothing yields
            ' Nothing, so the caller gets a null DataSet rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload has no user state and delegates to the two-argument form with Nothing. The
        ''' SegmentosCompleted event then reports a UserState of Nothing, so concurrent Segmentos
        ''' calls cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub SegmentosAsync(ByVal licenca As String)
            Me.SegmentosAsync(licenca, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is carried through untouched to the SegmentosCompleted event. It is also the
        ''' key the inherited CancelAsync uses to pick which pending call to cancel.
        ''' </summary>
        Public Overloads Sub SegmentosAsync(ByVal licenca As String, ByVal userState As Object)
            ' The callback delegate is built on first use and cached in
            ' SegmentosOperationCompleted, so later calls on this instance pass the same delegate
            ' to InvokeAsync instead of allocating a new one each time.
            If (Me.SegmentosOperationCompleted Is Nothing) Then
                Me.SegmentosOperationCompleted = AddressOf Me.OnSegmentosOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The framework
            ' later calls OnSegmentosOperationCompleted through the synchronization context
            ' captured at this point. In a Windows Forms or WPF app, a call started from the UI
            ' thread therefore completes on that thread.
            Me.InvokeAsync("Segmentos", New Object() {licenca}, Me.SegmentosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler receives the completion from InvokeAsync as a plain Object. It only
        ''' forwards the outcome to subscribers and never touches the DataSet itself.
        ''' </summary>
        Private Sub OnSegmentosOperationCompleted(ByVal arg As Object)
            ' SegmentosCompletedEvent is the backing delegate of the SegmentosCompleted event and
            ' is Nothing while no handler is attached. In that case the outcome, including any
            ' error, is dropped without notice.
            If (Not (Me.SegmentosCompletedEvent) Is Nothing) Then
                ' The object that InvokeAsync passes to its callback is an
                ' InvokeCompletedEventArgs. It carries the raw results array, the error, the
                ' cancel flag and the caller's user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are passed in this order to the SegmentosCompletedEventArgs
                ' constructor, and the event is raised with this proxy instance as sender.
                RaiseEvent SegmentosCompleted(Me, New SegmentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same contract as Segmentos. It differs only in the operation name that appears in the
        ''' SOAPAction, in the wrapper element and in the Invoke string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Empresas", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Empresas(ByVal licenca As String) As System.Data.DataSet
            ' licenca goes into a one-element object array, and Invoke maps array positions to the
            ' function's parameters in order. Adding a parameter to the signature means adding it
            ' here in the same position.
            Dim results() As Object = Me.Invoke("Empresas", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmpresasAsync(ByVal licenca As String)
            Me.EmpresasAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub EmpresasAsync(ByVal licenca As String, ByVal userState As Object)
            ' The check-then-assign takes no lock, so two threads racing here may each assign a
            ' delegate. Both target OnEmpresasOperationCompleted, so either assignment leads to
            ' the same completion path.
            If (Me.EmpresasOperationCompleted Is Nothing) Then
                Me.EmpresasOperationCompleted = AddressOf Me.OnEmpresasOperationCompleted
            End If
            ' Errors raised while sending or receiving are not thrown from this line. They come
            ' back later in the Error property passed to the completion handler.
            Me.InvokeAsync("Empresas", New Object() {licenca}, Me.EmpresasOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmpresasOperationCompleted(ByVal arg As Object)
            ' Handlers are read when the call completes, not when it starts. A handler attached
            ' after EmpresasAsync returns but before the response arrives still receives this
            ' call's outcome.
            If (Not (Me.EmpresasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmpresasCompleted(Me, New EmpresasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/TabPreco", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TabPreco(ByVal licenca As String) As System.Data.DataSet
            ' Each call produces a new DataSet, rebuilt on the client from the schema and data in
            ' the response. Its tables and columns are whatever the service sends for this
            ' operation, and nothing is cached between calls.
            Dim results() As Object = Me.Invoke("TabPreco", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TabPrecoAsync(ByVal licenca As String)
            Me.TabPrecoAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub TabPrecoAsync(ByVal licenca As String, ByVal userState As Object)
            ' The cached delegate and the TabPrecoCompleted event belong to this proxy instance.
            ' Subscribing on one instance never reports calls made through another.
            If (Me.TabPrecoOperationCompleted Is Nothing) Then
                Me.TabPrecoOperationCompleted = AddressOf Me.OnTabPrecoOperationCompleted
            End If
            Me.InvokeAsync("TabPreco", New Object() {licenca}, Me.TabPrecoOperationCompleted, userState)
        End Sub
        
        Private Sub OnTabPrecoOperationCompleted(ByVal arg As Object)
            If (Not (Me.TabPrecoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so one handler shared by several proxy
                ' instances can tell which proxy completed.
                RaiseEvent TabPrecoCompleted(Me, New TabPrecoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The mixed case in CONDIcaoPgto is part of the wire contract. XML element names and the
        ''' SOAPAction are case-sensitive, so respelling the method more tidily would stop it
        ''' matching the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/CONDIcaoPgto", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CONDIcaoPgto(ByVal licenca As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CONDIcaoPgto", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CONDIcaoPgtoAsync(ByVal licenca As String)
            Me.CONDIcaoPgtoAsync(licenca, Nothing)
        End Sub
        
        ''' <summary>
        ''' A call started here can be ended early by passing the same userState to the inherited
        ''' CancelAsync before the response arrives. The completed event then reports Cancelled as
        ''' True.
        ''' </summary>
        Public Overloads Sub CONDIcaoPgtoAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.CONDIcaoPgtoOperationCompleted Is Nothing) Then
                Me.CONDIcaoPgtoOperationCompleted = AddressOf Me.OnCONDIcaoPgtoOperationCompleted
            End If
            Me.InvokeAsync("CONDIcaoPgto", New Object() {licenca}, Me.CONDIcaoPgtoOperationCompleted, userState)
        End Sub
        
        Private Sub OnCONDIcaoPgtoOperationCompleted(ByVal arg As Object)
            ' Exceptions thrown by a CONDIcaoPgtoCompleted handler surface inside the framework's
            ' completion dispatch. They do not reach the code that called CONDIcaoPgtoAsync, which
            ' has already returned.
            If (Not (Me.CONDIcaoPgtoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CONDIcaoPgtoCompleted(Me, New CONDIcaoPgtoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate remote operation from both CONDIcaoPgto and Segmentos. The client
        ''' does not combine the results of those two calls; the service returns this DataSet as a
        ''' whole.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/CONDIcaoPgtoSegmentos", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CONDIcaoPgtoSegmentos(ByVal licenca As String) As System.Data.DataSet
            ' Calling this and CONDIcaoPgto back to back costs two full blocking round trips,
            ' because the proxy keeps no results between calls.
            Dim results() As Object = Me.Invoke("CONDIcaoPgtoSegmentos", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CONDIcaoPgtoSegmentosAsync(ByVal licenca As String)
            Me.CONDIcaoPgtoSegmentosAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub CONDIcaoPgtoSegmentosAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.CONDIcaoPgtoSegmentosOperationCompleted Is Nothing) Then
                Me.CONDIcaoPgtoSegmentosOperationCompleted = AddressOf Me.OnCONDIcaoPgtoSegmentosOperationCompleted
            End If
            Me.InvokeAsync("CONDIcaoPgtoSegmentos", New Object() {licenca}, Me.CONDIcaoPgtoSegmentosOperationCompleted, userState)
        End Sub
        
        Private Sub OnCONDIcaoPgtoSegmentosOperationCompleted(ByVal arg As Object)
            ' The event is raised only from this private handler. Subscribing to
            ' CONDIcaoPgtoSegmentosCompleted before or during the call is the only way to receive
            ' an async result for this operation.
            If (Not (Me.CONDIcaoPgtoSegmentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CONDIcaoPgtoSegmentosCompleted(Me, New CONDIcaoPgtoSegmentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/CONDIcaoPgtoEmpresas", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CONDIcaoPgtoEmpresas(ByVal licenca As String) As System.Data.DataSet
            ' With Option Strict Off, a caller may pass a non-String value for licenca and it is
            ' converted implicitly at the call site. The String form of that value is what gets
            ' serialized into the request.
            Dim results() As Object = Me.Invoke("CONDIcaoPgtoEmpresas", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CONDIcaoPgtoEmpresasAsync(ByVal licenca As String)
            Me.CONDIcaoPgtoEmpresasAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub CONDIcaoPgtoEmpresasAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.CONDIcaoPgtoEmpresasOperationCompleted Is Nothing) Then
                ' As with the other operations, the delegate is built from AddressOf on this
                ' instance. The completion handler therefore runs against the same proxy that
                ' started the call.
                Me.CONDIcaoPgtoEmpresasOperationCompleted = AddressOf Me.OnCONDIcaoPgtoEmpresasOperationCompleted
            End If
            Me.InvokeAsync("CONDIcaoPgtoEmpresas", New Object() {licenca}, Me.CONDIcaoPgtoEmpresasOperationCompleted, userState)
        End Sub
        
        Private Sub OnCONDIcaoPgtoEmpresasOperationCompleted(ByVal arg As Object)
            If (Not (Me.CONDIcaoPgtoEmpresasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CONDIcaoPgtoEmpresasCompleted(Me, New CONDIcaoPgtoEmpresasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Clientes", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Clientes(ByVal licenca As String) As System.Data.DataSet
            ' This call freezes the calling thread until the reply or the timeout, which matters
            ' on a UI thread. ClientesAsync below is the non-blocking counterpart and sends the
            ' identical request.
            Dim results() As Object = Me.Invoke("Clientes", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ClientesAsync(ByVal licenca As String)
            Me.ClientesAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub ClientesAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.ClientesOperationCompleted Is Nothing) Then
                ' Only this field decides which handler InvokeAsync calls back. Pointing it at
                ' another method would stop ClientesCompleted from being raised for Clientes
                ' calls.
                Me.ClientesOperationCompleted = AddressOf Me.OnClientesOperationCompleted
            End If
            Me.InvokeAsync("Clientes", New Object() {licenca}, Me.ClientesOperationCompleted, userState)
        End Sub
        
        Private Sub OnClientesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClientesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClientesCompleted(Me, New ClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the only operation here with no licenca parameter, so its wrapped request
        ''' element carries no child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Atividades", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Atividades() As System.Data.DataSet
            ' New Object(-1) {} creates an array with upper bound -1, which means zero elements
            ' and matches the empty parameter list. If a parameter is ever added to Atividades, it
            ' must also be placed in this array.
            Dim results() As Object = Me.Invoke("Atividades", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' With no licenca to forward, this overload just supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub AtividadesAsync()
            Me.AtividadesAsync(Nothing)
        End Sub
        
        Public Overloads Sub AtividadesAsync(ByVal userState As Object)
            If (Me.AtividadesOperationCompleted Is Nothing) Then
                Me.AtividadesOperationCompleted = AddressOf Me.OnAtividadesOperationCompleted
            End If
            ' The async form sends the same empty argument array as the blocking one, so both
            ' paths produce an identical request.
            Me.InvokeAsync("Atividades", New Object(-1) {}, Me.AtividadesOperationCompleted, userState)
        End Sub
        
        Private Sub OnAtividadesOperationCompleted(ByVal arg As Object)
            If (Not (Me.AtividadesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AtividadesCompleted(Me, New AtividadesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Fornecedores", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Fornecedores(ByVal licenca As String) As System.Data.DataSet
            ' Fornecedores follows the one-string pattern. The licenca value is sent as the only
            ' child of the wrapper element, and the first entry of the response becomes the
            ' returned DataSet.
            Dim results() As Object = Me.Invoke("Fornecedores", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub FornecedoresAsync(ByVal licenca As String)
            Me.FornecedoresAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub FornecedoresAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.FornecedoresOperationCompleted Is Nothing) Then
                Me.FornecedoresOperationCompleted = AddressOf Me.OnFornecedoresOperationCompleted
            End If
            ' The call is tracked per userState, so the completed event for this request carries
            ' back exactly the object passed in here, whether or not it is Nothing.
            Me.InvokeAsync("Fornecedores", New Object() {licenca}, Me.FornecedoresOperationCompleted, userState)
        End Sub
        
        Private Sub OnFornecedoresOperationCompleted(ByVal arg As Object)
            If (Not (Me.FornecedoresCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync being the only caller of this handler. Calling it
                ' directly with any other argument type would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FornecedoresCompleted(Me, New FornecedoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' tabprecossegmentos is all lower case, unlike TabPreco, and names a different remote
        ''' operation. Its spelling must be kept exactly as is in all four places it appears.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/tabprecossegmentos", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function tabprecossegmentos(ByVal licenca As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("tabprecossegmentos", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub tabprecossegmentosAsync(ByVal licenca As String)
            Me.tabprecossegmentosAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub tabprecossegmentosAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.tabprecossegmentosOperationCompleted Is Nothing) Then
                ' The delegate field, the handler name and the event name all share the lower-case
                ' prefix. Renaming one of them without the others breaks the wiring between
                ' InvokeAsync and tabprecossegmentosCompleted.
                Me.tabprecossegmentosOperationCompleted = AddressOf Me.OntabprecossegmentosOperationCompleted
            End If
            Me.InvokeAsync("tabprecossegmentos", New Object() {licenca}, Me.tabprecossegmentosOperationCompleted, userState)
        End Sub
        
        Private Sub OntabprecossegmentosOperationCompleted(ByVal arg As Object)
            If (Not (Me.tabprecossegmentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent tabprecossegmentosCompleted(Me, New tabprecossegmentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/clienterep", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function clienterep(ByVal licenca As String) As System.Data.DataSet
            ' clienterep uses the same single-string request, and its Invoke string matches the
            ' lower-case method name exactly.
            Dim results() As Object = Me.Invoke("clienterep", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub clienterepAsync(ByVal licenca As String)
            Me.clienterepAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub clienterepAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.clienterepOperationCompleted Is Nothing) Then
                Me.clienterepOperationCompleted = AddressOf Me.OnclienterepOperationCompleted
            End If
            Me.InvokeAsync("clienterep", New Object() {licenca}, Me.clienterepOperationCompleted, userState)
        End Sub
        
        Private Sub OnclienterepOperationCompleted(ByVal arg As Object)
            ' If clienterepAsync is called repeatedly with no handler attached, each response is
            ' still received from the network and then discarded here.
            If (Not (Me.clienterepCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent clienterepCompleted(Me, New clienterepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/representantes", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function representantes(ByVal licenca As String) As System.Data.DataSet
            ' representantes blocks until the whole DataSet has been received and deserialized.
            ' Large result sets therefore lengthen the wait before this line returns.
            Dim results() As Object = Me.Invoke("representantes", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub representantesAsync(ByVal licenca As String)
            Me.representantesAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub representantesAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.representantesOperationCompleted Is Nothing) Then
                Me.representantesOperationCompleted = AddressOf Me.OnrepresentantesOperationCompleted
            End If
            Me.InvokeAsync("representantes", New Object() {licenca}, Me.representantesOperationCompleted, userState)
        End Sub
        
        Private Sub OnrepresentantesOperationCompleted(ByVal arg As Object)
            ' The check and the RaiseEvent are separate steps. Handlers removed between them on
            ' another thread may still be invoked once by this raise.
            If (Not (Me.representantesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent representantesCompleted(Me, New representantesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/tabprecocliente", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function tabprecocliente(ByVal licenca As String) As System.Data.DataSet
            ' tabprecocliente is another lower-case operation sending licenca. The response
            ' DataSet is returned without any client-side filtering or merging.
            Dim results() As Object = Me.Invoke("tabprecocliente", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub tabprecoclienteAsync(ByVal licenca As String)
            Me.tabprecoclienteAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub tabprecoclienteAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.tabprecoclienteOperationCompleted Is Nothing) Then
                ' After the first tabprecoclienteAsync call, this branch is skipped for the rest
                ' of the instance's life, because the field is never cleared.
                Me.tabprecoclienteOperationCompleted = AddressOf Me.OntabprecoclienteOperationCompleted
            End If
            Me.InvokeAsync("tabprecocliente", New Object() {licenca}, Me.tabprecoclienteOperationCompleted, userState)
        End Sub
        
        Private Sub OntabprecoclienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.tabprecoclienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent tabprecoclienteCompleted(Me, New tabprecoclienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/descprogress", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function descprogress(ByVal licenca As String) As System.Data.DataSet
            ' descprogress uses the standard shape: one licenca argument in, and the first
            ' deserialized result returned as a DataSet.
            Dim results() As Object = Me.Invoke("descprogress", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub descprogressAsync(ByVal licenca As String)
            Me.descprogressAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub descprogressAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.descprogressOperationCompleted Is Nothing) Then
                Me.descprogressOperationCompleted = AddressOf Me.OndescprogressOperationCompleted
            End If
            Me.InvokeAsync("descprogress", New Object() {licenca}, Me.descprogressOperationCompleted, userState)
        End Sub
        
        Private Sub OndescprogressOperationCompleted(ByVal arg As Object)
            If (Not (Me.descprogressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so the handler
                ' sees exactly what the framework reported for this descprogress call.
                RaiseEvent descprogressCompleted(Me, New descprogressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The short name st is used verbatim as the method name, the Invoke key, the SOAPAction
        ''' suffix and the prefix of stAsync, stCompleted and stOperationCompleted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/st", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function st(ByVal licenca As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("st", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub stAsync(ByVal licenca As String)
            Me.stAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub stAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.stOperationCompleted Is Nothing) Then
                Me.stOperationCompleted = AddressOf Me.OnstOperationCompleted
            End If
            ' The argument array here must mirror the one built in st above, because both forms
            ' target the same remote operation.
            Me.InvokeAsync("st", New Object() {licenca}, Me.stOperationCompleted, userState)
        End Sub
        
        Private Sub OnstOperationCompleted(ByVal arg As Object)
            If (Not (Me.stCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent stCompleted(Me, New stCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/mixideal", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mixideal(ByVal licenca As String) As System.Data.DataSet
            ' mixideal returns the service's DataSet for the given licenca. Any schema change on
            ' the service side shows up directly in the tables of the returned object.
            Dim results() As Object = Me.Invoke("mixideal", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub mixidealAsync(ByVal licenca As String)
            Me.mixidealAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub mixidealAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.mixidealOperationCompleted Is Nothing) Then
                Me.mixidealOperationCompleted = AddressOf Me.OnmixidealOperationCompleted
            End If
            Me.InvokeAsync("mixideal", New Object() {licenca}, Me.mixidealOperationCompleted, userState)
        End Sub
        
        Private Sub OnmixidealOperationCompleted(ByVal arg As Object)
            If (Not (Me.mixidealCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As in every handler here, the event is raised with this proxy as sender and a
                ' freshly built mixidealCompletedEventArgs.
                RaiseEvent mixidealCompleted(Me, New mixidealCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The underscore is part of the operation name. It appears unchanged in the SOAPAction,
        ''' the Invoke string, the delegate field, the handler and the event names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/condpgto_tabelas", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function condpgto_tabelas(ByVal licenca As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("condpgto_tabelas", New Object() {licenca})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub condpgto_tabelasAsync(ByVal licenca As String)
            Me.condpgto_tabelasAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub condpgto_tabelasAsync(ByVal licenca As String, ByVal userState As Object)
            If (Me.condpgto_tabelasOperationCompleted Is Nothing) Then
                Me.condpgto_tabelasOperationCompleted = AddressOf Me.Oncondpgto_tabelasOperationCompleted
            End If
            ' condpgto_tabelasAsync queues the request and returns. The outcome arrives only
            ' through condpgto_tabelasCompleted, raised by Oncondpgto_tabelasOperationCompleted
            ' below.
            Me.InvokeAsync("condpgto_tabelas", New Object() {licenca}, Me.condpgto_tabelasOperationCompleted, userState)
        End Sub
        
        Private Sub Oncondpgto_tabelasOperationCompleted(ByVal arg As Object)
            If (Not (Me.condpgto_tabelasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This last handler follows the same forward-if-subscribed rule. Without a
                ' subscriber, a failure of condpgto_tabelasAsync is never reported anywhere.
                RaiseEvent condpgto_tabelasCompleted(Me, New condpgto_tabelasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
