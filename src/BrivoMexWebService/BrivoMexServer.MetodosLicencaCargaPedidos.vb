' Exposes remote SOAP operations as ordinary methods on a client proxy, each in a blocking form
' and in a two-overload event-based asynchronous form. A blocking call packs its arguments into an
' Object array in declaration order, passes it to the base protocol's Invoke together with the
' operation name, and casts element 0 of the returned array to the declared result type. An
' asynchronous call first stores a completion delegate in a per-operation field if none is there
' yet, then starts InvokeAsync with the same array and a caller token. The matching private
' handler later wraps the outcome in a typed event-args object and raises that operation's
' Completed event. The operation name strings, the method names and the parameter names must stay
' in step, because the base class finds each method's SOAP metadata by that name and writes each
' parameter name as an element on the wire.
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
        ''' Document/literal with the Wrapped style means the request body is one element named
        ''' after the operation, holding one child element per parameter and named exactly as the
        ''' parameter is, so renaming a parameter or changing a namespace changes what the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/LicencaOK", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LicencaOK(ByVal licenca As String, ByVal idmaquina As String) As String
            ' Invoke blocks the calling thread until the response arrives, and throws when the
            ' server answers with a SOAP fault or the transport fails; the order licenca,
            ' idmaquina must match the parameter list, because values are matched to elements by
            ' position.
            Dim results() As Object = Me.Invoke("LicencaOK", New Object() {licenca, idmaquina})
            ' With no ByRef parameters, the returned array holds only the return value, at index
            ' 0; a null result casts to Nothing without raising.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the caller token, so handlers of the
        ''' Completed event see Nothing in UserState.
        ''' </summary>
        Public Overloads Sub LicencaOKAsync(ByVal licenca As String, ByVal idmaquina As String)
            Me.LicencaOKAsync(licenca, idmaquina, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; userState is handed back unchanged in the event args, which lets a
        ''' handler match a result to the request that produced it.
        ''' </summary>
        Public Overloads Sub LicencaOKAsync(ByVal licenca As String, ByVal idmaquina As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call only and reused afterwards,
            ' so every later call completes through the same handler bound to this instance.
            If (Me.LicencaOKOperationCompleted Is Nothing) Then
                Me.LicencaOKOperationCompleted = AddressOf Me.OnLicencaOKOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context, so the completion handler
            ' and the event it raises run on that context, for example a UI thread, rather than on
            ' a network thread.
            Me.InvokeAsync("LicencaOK", New Object() {licenca, idmaquina}, Me.LicencaOKOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs typed as Object, which is why it is
        ''' cast below before use.
        ''' </summary>
        Private Sub OnLicencaOKOperationCompleted(ByVal arg As Object)
            ' LicencaOKCompletedEvent is the hidden backing field Visual Basic creates for the
            ' LicencaOKCompleted event; when no handler is attached, the result and any error are
            ' dropped without notice.
            If (Not (Me.LicencaOKCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on whole, along with Error and Cancelled, so
                ' handlers should check those two before reading a result.
                RaiseEvent LicencaOKCompleted(Me, New LicencaOKCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the other operations; only the action and operation name differ, so the
        ''' parameters travel as licenca, IDMaquina and mensagemCliente elements, with that exact
        ''' casing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/SolicitarSuporte", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolicitarSuporte(ByVal licenca As String, ByVal IDMaquina As String, ByVal mensagemCliente As String) As String
            ' Three values in declared order; mensagemCliente goes out as given, with no length or
            ' content check here.
            Dim results() As Object = Me.Invoke("SolicitarSuporte", New Object() {licenca, IDMaquina, mensagemCliente})
            ' As with every String operation in this class, element 0 is the server's reply text,
            ' or Nothing if the reply is empty.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SolicitarSuporteAsync(ByVal licenca As String, ByVal IDMaquina As String, ByVal mensagemCliente As String)
            ' Forwards with Nothing as userState, so two such calls in flight cannot be told apart
            ' in the handler.
            Me.SolicitarSuporteAsync(licenca, IDMaquina, mensagemCliente, Nothing)
        End Sub
        
        Public Overloads Sub SolicitarSuporteAsync(ByVal licenca As String, ByVal IDMaquina As String, ByVal mensagemCliente As String, ByVal userState As Object)
            ' The delegate field is filled once; a caller who resets it to Nothing simply gets a
            ' new delegate on the next call.
            If (Me.SolicitarSuporteOperationCompleted Is Nothing) Then
                Me.SolicitarSuporteOperationCompleted = AddressOf Me.OnSolicitarSuporteOperationCompleted
            End If
            ' The argument array is built exactly as in the blocking call, so the server cannot
            ' tell which form was used.
            Me.InvokeAsync("SolicitarSuporte", New Object() {licenca, IDMaquina, mensagemCliente}, Me.SolicitarSuporteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSolicitarSuporteOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field rather than raising blindly, so the args object is
            ' only built when someone listens.
            If (Not (Me.SolicitarSuporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SolicitarSuporteCompletedEventArgs receives the same four values every handler
                ' in this class receives; only the event name and args type change.
                RaiseEvent SolicitarSuporteCompleted(Me, New SolicitarSuporteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for PegainfoLicenca; its casing, with a lower-case i inside the name, is part of
        ''' the action string and must match the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/PegainfoLicenca", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PegainfoLicenca(ByVal licenca As String, ByVal idmaquina As String) As String
            ' Same two strings in and one string out as LicencaOK; the two differ only in the name
            ' sent, so mixing up the names would silently call the other operation.
            Dim results() As Object = Me.Invoke("PegainfoLicenca", New Object() {licenca, idmaquina})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub PegainfoLicencaAsync(ByVal licenca As String, ByVal idmaquina As String)
            ' Supplies Nothing as the caller token and defers to the full overload.
            Me.PegainfoLicencaAsync(licenca, idmaquina, Nothing)
        End Sub
        
        Public Overloads Sub PegainfoLicencaAsync(ByVal licenca As String, ByVal idmaquina As String, ByVal userState As Object)
            ' Lazily binds OnPegainfoLicencaOperationCompleted so that repeated calls reuse one
            ' delegate.
            If (Me.PegainfoLicencaOperationCompleted Is Nothing) Then
                Me.PegainfoLicencaOperationCompleted = AddressOf Me.OnPegainfoLicencaOperationCompleted
            End If
            ' Starts the request and returns; any fault surfaces later through the event args'
            ' Error, not as an exception here.
            Me.InvokeAsync("PegainfoLicenca", New Object() {licenca, idmaquina}, Me.PegainfoLicencaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPegainfoLicencaOperationCompleted(ByVal arg As Object)
            ' No handler attached means the completed result is discarded.
            If (Not (Me.PegainfoLicencaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PegainfoLicencaCompleted(Me, New PegainfoLicencaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for LicencaExpressOK, a separate operation with the same two-string request
        ''' shape as LicencaOK.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/LicencaExpressOK", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LicencaExpressOK(ByVal licenca As String, ByVal idmaquina As String) As String
            ' licenca and idmaquina are sent in that order under those element names.
            Dim results() As Object = Me.Invoke("LicencaExpressOK", New Object() {licenca, idmaquina})
            ' The cast fails at run time only if the server returns a non-string value, which the
            ' declared response type rules out.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LicencaExpressOKAsync(ByVal licenca As String, ByVal idmaquina As String)
            ' Passes Nothing as userState.
            Me.LicencaExpressOKAsync(licenca, idmaquina, Nothing)
        End Sub
        
        Public Overloads Sub LicencaExpressOKAsync(ByVal licenca As String, ByVal idmaquina As String, ByVal userState As Object)
            ' First use stores the handler delegate; it is not cleared after completion.
            If (Me.LicencaExpressOKOperationCompleted Is Nothing) Then
                Me.LicencaExpressOKOperationCompleted = AddressOf Me.OnLicencaExpressOKOperationCompleted
            End If
            ' Completion is reported through OnLicencaExpressOKOperationCompleted on the captured
            ' context.
            Me.InvokeAsync("LicencaExpressOK", New Object() {licenca, idmaquina}, Me.LicencaExpressOKOperationCompleted, userState)
        End Sub
        
        Private Sub OnLicencaExpressOKOperationCompleted(ByVal arg As Object)
            ' Raising only when the backing field is non-Nothing keeps a call with no listeners
            ' from doing work after completion.
            If (Not (Me.LicencaExpressOKCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LicencaExpressOKCompleted(Me, New LicencaExpressOKCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for LimpaTabelas, which returns a DataSet rather than a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/LimpaTabelas", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LimpaTabelas(ByVal licenca As String) As System.Data.DataSet
            ' A one-element array, since the operation takes only licenca.
            Dim results() As Object = Me.Invoke("LimpaTabelas", New Object() {licenca})
            ' The DataSet is rebuilt on the client from the schema and data carried in the
            ' response, so it is a local object with no link back to the server; it is Nothing
            ' when the response holds no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub LimpaTabelasAsync(ByVal licenca As String)
            ' Defers with a Nothing caller token.
            Me.LimpaTabelasAsync(licenca, Nothing)
        End Sub
        
        Public Overloads Sub LimpaTabelasAsync(ByVal licenca As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call only.
            If (Me.LimpaTabelasOperationCompleted Is Nothing) Then
                Me.LimpaTabelasOperationCompleted = AddressOf Me.OnLimpaTabelasOperationCompleted
            End If
            ' Same single-value array as the blocking form.
            Me.InvokeAsync("LimpaTabelas", New Object() {licenca}, Me.LimpaTabelasOperationCompleted, userState)
        End Sub
        
        Private Sub OnLimpaTabelasOperationCompleted(ByVal arg As Object)
            ' If no one listens, the DataSet built from the response is discarded.
            If (Not (Me.LimpaTabelasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LimpaTabelasCompleted(Me, New LimpaTabelasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for PegaCarga, the only operation here that returns an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/PegaCarga", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PegaCarga(ByVal licenca As String, ByVal IDMaquina As String) As String()
            ' licenca then IDMaquina, matching the parameter order.
            Dim results() As Object = Me.Invoke("PegaCarga", New Object() {licenca, IDMaquina})
            ' The string array is read from repeated child elements; an absent result gives
            ' Nothing while a present but empty one gives a zero-length array, so callers should
            ' handle both.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub PegaCargaAsync(ByVal licenca As String, ByVal IDMaquina As String)
            ' Forwards with Nothing as userState.
            Me.PegaCargaAsync(licenca, IDMaquina, Nothing)
        End Sub
        
        Public Overloads Sub PegaCargaAsync(ByVal licenca As String, ByVal IDMaquina As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate.
            If (Me.PegaCargaOperationCompleted Is Nothing) Then
                Me.PegaCargaOperationCompleted = AddressOf Me.OnPegaCargaOperationCompleted
            End If
            ' The same two values as the blocking call, sent without waiting for the reply.
            Me.InvokeAsync("PegaCarga", New Object() {licenca, IDMaquina}, Me.PegaCargaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPegaCargaOperationCompleted(ByVal arg As Object)
            ' A call with no attached handler ends silently.
            If (Not (Me.PegaCargaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PegaCargaCompleted(Me, New PegaCargaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for FinalizaCarga; its third parameter name contains a non-ASCII letter, and in
        ''' the Wrapped style that name is the element name, so it must match the server's spelling
        ''' exactly, accent included.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/FinalizaCarga", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FinalizaCarga(ByVal licenca As String, ByVal IDMaquina As String, ByVal cod_conexão As String) As String
            ' cod_conexão goes third, after licenca and IDMaquina.
            Dim results() As Object = Me.Invoke("FinalizaCarga", New Object() {licenca, IDMaquina, cod_conexão})
            ' The reply is returned as text with no further checks.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub FinalizaCargaAsync(ByVal licenca As String, ByVal IDMaquina As String, ByVal cod_conexão As String)
            ' Adds a Nothing caller token and defers.
            Me.FinalizaCargaAsync(licenca, IDMaquina, cod_conexão, Nothing)
        End Sub
        
        Public Overloads Sub FinalizaCargaAsync(ByVal licenca As String, ByVal IDMaquina As String, ByVal cod_conexão As String, ByVal userState As Object)
            ' The delegate is stored on first use and reused.
            If (Me.FinalizaCargaOperationCompleted Is Nothing) Then
                Me.FinalizaCargaOperationCompleted = AddressOf Me.OnFinalizaCargaOperationCompleted
            End If
            ' Same three-value array, accent-bearing name included, as the blocking form.
            Me.InvokeAsync("FinalizaCarga", New Object() {licenca, IDMaquina, cod_conexão}, Me.FinalizaCargaOperationCompleted, userState)
        End Sub
        
        Private Sub OnFinalizaCargaOperationCompleted(ByVal arg As Object)
            ' No listeners means the outcome, including any error, is dropped.
            If (Not (Me.FinalizaCargaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FinalizaCargaCompleted(Me, New FinalizaCargaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for NLS_LANG, the one operation here with no parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/NLS_LANG", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NLS_LANG() As System.Data.DataSet
            ' New Object(-1) {} is a zero-length array, because an upper bound of -1 gives no
            ' elements, so the request element is sent empty.
            Dim results() As Object = Me.Invoke("NLS_LANG", New Object(-1) {})
            ' Element 0 is cast to a DataSet, which is Nothing if the response carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub NLS_LANGAsync()
            ' The only argument left is the caller token, here Nothing.
            Me.NLS_LANGAsync(Nothing)
        End Sub
        
        Public Overloads Sub NLS_LANGAsync(ByVal userState As Object)
            ' Binds the handler on the first asynchronous call.
            If (Me.NLS_LANGOperationCompleted Is Nothing) Then
                Me.NLS_LANGOperationCompleted = AddressOf Me.OnNLS_LANGOperationCompleted
            End If
            ' Uses the same empty argument array as the blocking call.
            Me.InvokeAsync("NLS_LANG", New Object(-1) {}, Me.NLS_LANGOperationCompleted, userState)
        End Sub
        
        Private Sub OnNLS_LANGOperationCompleted(ByVal arg As Object)
            ' Results are lost if no handler is attached.
            If (Not (Me.NLS_LANGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NLS_LANGCompleted(Me, New NLS_LANGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All 19 values, including dates, counts and totals, are Strings, so the caller formats
        ''' them and the server parses them; nothing here checks format or culture; cod_conexao is
        ''' spelled without the accent, unlike in FinalizaCarga, so the two are different element
        ''' names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/Pedido_Abre", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedido_Abre(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_pedidope As String, ByVal cod_tabela As String, ByVal cod_cliente As String, ByVal cod_empresa As String, ByVal datacriacao As String, ByVal dataalteracao As String, ByVal datainclusao As String, ByVal situacaope As String, ByVal cod_formapagto As String, ByVal cod_segmento As String, ByVal cod_rca As String, ByVal cod_condicaopagto As String, ByVal vialayout As String, ByVal qtditens As String, ByVal total As String, ByVal observações As String, ByVal cod_conexao As String) As String
            ' The 19-element array must follow the parameter list exactly, with licenca at index
            ' 0, observações at 17 and cod_conexao at 18; since every value is a String, a
            ' misplaced entry would go out under another element name without any error.
            Dim results() As Object = Me.Invoke("Pedido_Abre", New Object() {licenca, cod_pedido, cod_pedidope, cod_tabela, cod_cliente, cod_empresa, datacriacao, dataalteracao, datainclusao, situacaope, cod_formapagto, cod_segmento, cod_rca, cod_condicaopagto, vialayout, qtditens, total, observações, cod_conexao})
            ' The reply comes back as a single string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Pedido_AbreAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_pedidope As String, ByVal cod_tabela As String, ByVal cod_cliente As String, ByVal cod_empresa As String, ByVal datacriacao As String, ByVal dataalteracao As String, ByVal datainclusao As String, ByVal situacaope As String, ByVal cod_formapagto As String, ByVal cod_segmento As String, ByVal cod_rca As String, ByVal cod_condicaopagto As String, ByVal vialayout As String, ByVal qtditens As String, ByVal total As String, ByVal observações As String, ByVal cod_conexao As String)
            ' Passes all 19 values through unchanged and appends Nothing as userState.
            Me.Pedido_AbreAsync(licenca, cod_pedido, cod_pedidope, cod_tabela, cod_cliente, cod_empresa, datacriacao, dataalteracao, datainclusao, situacaope, cod_formapagto, cod_segmento, cod_rca, cod_condicaopagto, vialayout, qtditens, total, observações, cod_conexao, Nothing)
        End Sub
        
        Public Overloads Sub Pedido_AbreAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_pedidope As String, ByVal cod_tabela As String, ByVal cod_cliente As String, ByVal cod_empresa As String, ByVal datacriacao As String, ByVal dataalteracao As String, ByVal datainclusao As String, ByVal situacaope As String, ByVal cod_formapagto As String, ByVal cod_segmento As String, ByVal cod_rca As String, ByVal cod_condicaopagto As String, ByVal vialayout As String, ByVal qtditens As String, ByVal total As String, ByVal observações As String, ByVal cod_conexao As String, ByVal userState As Object)
            ' The completion delegate is created once and shared by later calls.
            If (Me.Pedido_AbreOperationCompleted Is Nothing) Then
                Me.Pedido_AbreOperationCompleted = AddressOf Me.OnPedido_AbreOperationCompleted
            End If
            ' Must list the same 19 values in the same order as the blocking call; the two arrays
            ' are separate literals, so editing one without the other desynchronises them.
            Me.InvokeAsync("Pedido_Abre", New Object() {licenca, cod_pedido, cod_pedidope, cod_tabela, cod_cliente, cod_empresa, datacriacao, dataalteracao, datainclusao, situacaope, cod_formapagto, cod_segmento, cod_rca, cod_condicaopagto, vialayout, qtditens, total, observações, cod_conexao}, Me.Pedido_AbreOperationCompleted, userState)
        End Sub
        
        Private Sub OnPedido_AbreOperationCompleted(ByVal arg As Object)
            ' A call with no listener completes silently.
            If (Not (Me.Pedido_AbreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Pedido_AbreCompleted(Me, New Pedido_AbreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for Pedido_Insere: eleven String values, with quantities, amounts and tax
        ''' figures all passed as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/Pedido_Insere", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedido_Insere(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_tabela As String, ByVal cod_produto As String, ByVal tipoembalagem As String, ByVal qtdembalagem As String, ByVal quantidadesolicitada As String, ByVal valor As String, ByVal desconto As String, ByVal icmsst As String, ByVal observações As String) As String
            ' Order by index: licenca 0, cod_pedido 1, cod_tabela 2, cod_produto 3, tipoembalagem
            ' 4, qtdembalagem 5, quantidadesolicitada 6, valor 7, desconto 8, icmsst 9,
            ' observações 10.
            Dim results() As Object = Me.Invoke("Pedido_Insere", New Object() {licenca, cod_pedido, cod_tabela, cod_produto, tipoembalagem, qtdembalagem, quantidadesolicitada, valor, desconto, icmsst, observações})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Pedido_InsereAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_tabela As String, ByVal cod_produto As String, ByVal tipoembalagem As String, ByVal qtdembalagem As String, ByVal quantidadesolicitada As String, ByVal valor As String, ByVal desconto As String, ByVal icmsst As String, ByVal observações As String)
            ' Forwards the eleven values plus Nothing as the caller token.
            Me.Pedido_InsereAsync(licenca, cod_pedido, cod_tabela, cod_produto, tipoembalagem, qtdembalagem, quantidadesolicitada, valor, desconto, icmsst, observações, Nothing)
        End Sub
        
        Public Overloads Sub Pedido_InsereAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_tabela As String, ByVal cod_produto As String, ByVal tipoembalagem As String, ByVal qtdembalagem As String, ByVal quantidadesolicitada As String, ByVal valor As String, ByVal desconto As String, ByVal icmsst As String, ByVal observações As String, ByVal userState As Object)
            ' Lazy, one-time delegate creation.
            If (Me.Pedido_InsereOperationCompleted Is Nothing) Then
                Me.Pedido_InsereOperationCompleted = AddressOf Me.OnPedido_InsereOperationCompleted
            End If
            ' Keep this array in step with the one in the blocking call; they are written out
            ' separately.
            Me.InvokeAsync("Pedido_Insere", New Object() {licenca, cod_pedido, cod_tabela, cod_produto, tipoembalagem, qtdembalagem, quantidadesolicitada, valor, desconto, icmsst, observações}, Me.Pedido_InsereOperationCompleted, userState)
        End Sub
        
        Private Sub OnPedido_InsereOperationCompleted(ByVal arg As Object)
            ' Without a handler, the result is dropped.
            If (Not (Me.Pedido_InsereCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Pedido_InsereCompleted(Me, New Pedido_InsereCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for Pedido_Insere_produtos; produtos is one String sent verbatim as a single
        ''' element, and any internal layout it has is neither built nor checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/Pedido_Insere_produtos", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedido_Insere_produtos(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_tabela As String, ByVal produtos As String) As String
            ' Four values in declared order: licenca, cod_pedido, cod_tabela, produtos.
            Dim results() As Object = Me.Invoke("Pedido_Insere_produtos", New Object() {licenca, cod_pedido, cod_tabela, produtos})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Pedido_Insere_produtosAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_tabela As String, ByVal produtos As String)
            ' Appends a Nothing caller token.
            Me.Pedido_Insere_produtosAsync(licenca, cod_pedido, cod_tabela, produtos, Nothing)
        End Sub
        
        Public Overloads Sub Pedido_Insere_produtosAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_tabela As String, ByVal produtos As String, ByVal userState As Object)
            ' The delegate is created only when the field is still Nothing.
            If (Me.Pedido_Insere_produtosOperationCompleted Is Nothing) Then
                Me.Pedido_Insere_produtosOperationCompleted = AddressOf Me.OnPedido_Insere_produtosOperationCompleted
            End If
            ' Same four-value array, sent without blocking.
            Me.InvokeAsync("Pedido_Insere_produtos", New Object() {licenca, cod_pedido, cod_tabela, produtos}, Me.Pedido_Insere_produtosOperationCompleted, userState)
        End Sub
        
        Private Sub OnPedido_Insere_produtosOperationCompleted(ByVal arg As Object)
            ' Completion is silent when no handler is attached.
            If (Not (Me.Pedido_Insere_produtosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Pedido_Insere_produtosCompleted(Me, New Pedido_Insere_produtosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for Pedido_Divergencias, which returns a DataSet keyed by licenca and
        ''' cod_pedido.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/Pedido_Divergencias", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedido_Divergencias(ByVal licenca As String, ByVal cod_pedido As String) As System.Data.DataSet
            ' Two values in parameter order.
            Dim results() As Object = Me.Invoke("Pedido_Divergencias", New Object() {licenca, cod_pedido})
            ' Yields a client-side DataSet, or Nothing if the response is empty, so callers should
            ' test it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Pedido_DivergenciasAsync(ByVal licenca As String, ByVal cod_pedido As String)
            ' Forwards with Nothing as userState.
            Me.Pedido_DivergenciasAsync(licenca, cod_pedido, Nothing)
        End Sub
        
        Public Overloads Sub Pedido_DivergenciasAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal userState As Object)
            ' One-time delegate creation.
            If (Me.Pedido_DivergenciasOperationCompleted Is Nothing) Then
                Me.Pedido_DivergenciasOperationCompleted = AddressOf Me.OnPedido_DivergenciasOperationCompleted
            End If
            ' Same two values as the blocking form.
            Me.InvokeAsync("Pedido_Divergencias", New Object() {licenca, cod_pedido}, Me.Pedido_DivergenciasOperationCompleted, userState)
        End Sub
        
        Private Sub OnPedido_DivergenciasOperationCompleted(ByVal arg As Object)
            ' The DataSet is discarded if no handler listens.
            If (Not (Me.Pedido_DivergenciasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Pedido_DivergenciasCompleted(Me, New Pedido_DivergenciasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for Pedido_Fecha; Exclui is written as an XML boolean, true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/Pedido_Fecha", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedido_Fecha(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_pedidope As String, ByVal Exclui As Boolean) As String
            ' Exclui is boxed into the array as a Boolean; apart from the same parameter in
            ' Pedido_Fecha_Normal, it is the only non-String value sent by this class.
            Dim results() As Object = Me.Invoke("Pedido_Fecha", New Object() {licenca, cod_pedido, cod_pedidope, Exclui})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Pedido_FechaAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_pedidope As String, ByVal Exclui As Boolean)
            ' Passes Exclui through unchanged, with Nothing as userState.
            Me.Pedido_FechaAsync(licenca, cod_pedido, cod_pedidope, Exclui, Nothing)
        End Sub
        
        Public Overloads Sub Pedido_FechaAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_pedidope As String, ByVal Exclui As Boolean, ByVal userState As Object)
            ' Binds the handler on the first asynchronous call.
            If (Me.Pedido_FechaOperationCompleted Is Nothing) Then
                Me.Pedido_FechaOperationCompleted = AddressOf Me.OnPedido_FechaOperationCompleted
            End If
            ' Same four values, Boolean included, as the blocking call.
            Me.InvokeAsync("Pedido_Fecha", New Object() {licenca, cod_pedido, cod_pedidope, Exclui}, Me.Pedido_FechaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPedido_FechaOperationCompleted(ByVal arg As Object)
            ' No listener means the reply is dropped.
            If (Not (Me.Pedido_FechaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Pedido_FechaCompleted(Me, New Pedido_FechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for Pedido_Fecha_Normal; the signature is identical to Pedido_Fecha and only the
        ''' operation name differs, so the name string alone picks which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://orders-server.example:8002/BrivoMex.asmx/Pedido_Fecha_Normal", RequestNamespace:="http://orders-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://orders-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedido_Fecha_Normal(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_pedidope As String, ByVal Exclui As Boolean) As String
            ' Same four values in the same order as Pedido_Fecha.
            Dim results() As Object = Me.Invoke("Pedido_Fecha_Normal", New Object() {licenca, cod_pedido, cod_pedidope, Exclui})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Pedido_Fecha_NormalAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_pedidope As String, ByVal Exclui As Boolean)
            ' Adds a Nothing caller token.
            Me.Pedido_Fecha_NormalAsync(licenca, cod_pedido, cod_pedidope, Exclui, Nothing)
        End Sub
        
        Public Overloads Sub Pedido_Fecha_NormalAsync(ByVal licenca As String, ByVal cod_pedido As String, ByVal cod_pedidope As String, ByVal Exclui As Boolean, ByVal userState As Object)
            ' The delegate is created once and then reused.
            If (Me.Pedido_Fecha_NormalOperationCompleted Is Nothing) Then
                Me.Pedido_Fecha_NormalOperationCompleted = AddressOf Me.OnPedido_Fecha_NormalOperationCompleted
            End If
            ' Non-blocking form of the same request.
            Me.InvokeAsync("Pedido_Fecha_Normal", New Object() {licenca, cod_pedido, cod_pedidope, Exclui}, Me.Pedido_Fecha_NormalOperationCompleted, userState)
        End Sub
        
        Private Sub OnPedido_Fecha_NormalOperationCompleted(ByVal arg As Object)
            ' Raises Pedido_Fecha_NormalCompleted only when a handler is attached.
            If (Not (Me.Pedido_Fecha_NormalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Pedido_Fecha_NormalCompleted(Me, New Pedido_Fecha_NormalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
