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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Licenca", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Licenca(<System.Xml.Serialization.XmlElementAttribute("licenca")> ByVal licenca1 As String, ByVal idmaquina As String) As System.Data.DataSet
            ' Invoke serializes the two arguments by their position in this array, so the order
            ' must stay the same as the parameter list, and it blocks the calling thread until the
            ' reply arrives. The XmlElement attribute keeps the element name licenca on the wire.
            ' The Visual Basic parameter is called licenca1 because, inside this function, the
            ' name Licenca already stands for the function's own return variable.
            Dim results() As Object = Me.Invoke("Licenca", New Object() {licenca1, idmaquina})
            ' Index 0 of the reply array holds the operation's return value. CType passes Nothing
            ' through unchanged when the reply has no DataSet, and throws InvalidCastException
            ' when it holds some other type, so a caller must test for Nothing before reading
            ' Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Licenca_Grava", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Licenca_Grava(ByVal licenca As String, ByVal datahora As String, ByVal idmaquina As String, ByVal usuario As String, ByVal cpu As String, ByVal disco As String, ByVal livre As String, ByVal so As String, ByVal memoria As String, ByVal versao As String) As String
            ' All ten values go out as strings, including datahora, disco, livre and memoria, so
            ' the caller has to format dates and sizes itself before calling. Swapping two entries
            ' in this array would send each value under the other parameter's element name,
            ' because Invoke pairs values with parameters by position.
            Dim results() As Object = Me.Invoke("Licenca_Grava", New Object() {licenca, datahora, idmaquina, usuario, cpu, disco, livre, so, memoria, versao})
            ' The reply is a plain string. A missing value stays Nothing rather than becoming an
            ' empty string, so a caller comparing the result with "" will not match that case.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Licenca_Clientes", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Licenca_Clientes(ByVal licenca As String) As System.Data.DataSet
            ' Only the licence code is sent. Nothing here checks how many tables the reply holds
            ' or what they are named, so any expectation about its shape lives in the code that
            ' reads the result.
            Dim results() As Object = Me.Invoke("Licenca_Clientes", New Object() {licenca})
            ' Returns the reply's first element as a DataSet. An absent reply yields Nothing, and
            ' a reply of any other type raises InvalidCastException before the caller sees it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Titulos", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Titulos(ByVal licenca As String) As System.Data.DataSet
            ' Same single-argument shape as Licenca_Clientes. Any SOAP fault or transport error
            ' raised inside Invoke surfaces here as an exception, and nothing in this method
            ' catches it.
            Dim results() As Object = Me.Invoke("Titulos", New Object() {licenca})
            ' No copy or validation takes place; the caller receives the very DataSet object that
            ' was deserialized from the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Pedido_Retorno", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedido_Retorno(ByVal licenca As String) As System.Data.DataSet
            ' PegaRetornoPedidos passes the module's Licenca here. It then reads Tables(0) as
            ' order heads and Tables(1) as items, so the reply must carry at least two tables in
            ' that order. A reply with fewer tables stops that sync with an
            ' IndexOutOfRangeException from the table collection.
            Dim results() As Object = Me.Invoke("Pedido_Retorno", New Object() {licenca})
            ' If the service answers with no DataSet, this returns Nothing. The caller's first
            ' access to Tables then fails with a NullReferenceException before any local order is
            ' updated.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sales-server.example:8002/BrivoMex.asmx/Pedido_PegaAnteriores", RequestNamespace:="http://sales-server.example:8002/BrivoMex.asmx", ResponseNamespace:="http://sales-server.example:8002/BrivoMex.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedido_PegaAnteriores(ByVal licenca As String) As System.Data.DataSet
            ' PegarPedidosAnteriores calls this with the module's Licenca. It hands Tables(0) and
            ' Tables(1) straight to UpdatePedidosAnteriores as heads and items, so a reply with
            ' only one table fails there.
            Dim results() As Object = Me.Invoke("Pedido_PegaAnteriores", New Object() {licenca})
            ' The DataSet is returned exactly as deserialized. Column names such as cod_pedido
            ' must match what the local update code reads, because nothing here renames or checks
            ' them.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub LicencaOK_oldCompletedEventHandler(ByVal sender As Object, ByVal e As LicencaOK_oldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub LicencaOKCompletedEventHandler(ByVal sender As Object, ByVal e As LicencaOKCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SolicitarSuporteCompletedEventHandler(ByVal sender As Object, ByVal e As SolicitarSuporteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub PegainfoLicencaCompletedEventHandler(ByVal sender As Object, ByVal e As PegainfoLicencaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub LicencaExpressOKCompletedEventHandler(ByVal sender As Object, ByVal e As LicencaExpressOKCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub LimpaTabelasCompletedEventHandler(ByVal sender As Object, ByVal e As LimpaTabelasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub PegaCargaCompletedEventHandler(ByVal sender As Object, ByVal e As PegaCargaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub FinalizaCargaCompletedEventHandler(ByVal sender As Object, ByVal e As FinalizaCargaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub NLS_LANGCompletedEventHandler(ByVal sender As Object, ByVal e As NLS_LANGCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Pedido_AbreCompletedEventHandler(ByVal sender As Object, ByVal e As Pedido_AbreCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Pedido_InsereCompletedEventHandler(ByVal sender As Object, ByVal e As Pedido_InsereCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Pedido_Insere_produtosCompletedEventHandler(ByVal sender As Object, ByVal e As Pedido_Insere_produtosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Pedido_DivergenciasCompletedEventHandler(ByVal sender As Object, ByVal e As Pedido_DivergenciasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Pedido_FechaCompletedEventHandler(ByVal sender As Object, ByVal e As Pedido_FechaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Pedido_Fecha_NormalCompletedEventHandler(ByVal sender As Object, ByVal e As Pedido_Fecha_NormalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Pedido_Fecha_CorrigindoCompletedEventHandler(ByVal sender As Object, ByVal e As Pedido_Fecha_CorrigindoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Pedido_RetornoCompletedEventHandler(ByVal sender As Object, ByVal e As Pedido_RetornoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Pedido_PegaAnterioresCompletedEventHandler(ByVal sender As Object, ByVal e As Pedido_PegaAnterioresCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedido_PegaAnterioresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw reply array of an asynchronous Pedido_PegaAnteriores call. Only index 0,
        ''' the DataSet, is ever read, and only through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code inside this assembly can build these arguments; a handler
        ''' of Pedido_PegaAnteriores only ever receives them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancelled flag and the caller's state token. A
            ' handler can read them through Error, Cancelled and UserState without touching
            ' Result, and so without risking its exception.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference itself, not a copy; Result later reads whatever index 0 of
            ' that same array holds.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Runs before the array is indexed. It throws a TargetInvocationException wrapping
                ' Error when the call failed, or an InvalidOperationException when it was
                ' cancelled, so Result never hands back a value from a failed call.
                Me.RaiseExceptionIfNecessary
                ' Every read returns the same DataSet object, so changes one handler makes to its
                ' tables are seen by any later reader of Result.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub LicencaCompletedEventHandler(ByVal sender As Object, ByVal e As LicencaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LicencaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous Licenca call. Its element 0 corresponds to the DataSet
        ''' returned by the synchronous Licenca method above.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with LicencaCompletedEventHandler, declared just above, whose e parameter has this
        ''' type. The four arguments arrive as results, exception, cancelled and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is stored. If whoever built these arguments changes the
            ' array afterwards, Result reflects that change.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Re-checked on every read of Result, so reading it twice after a failed call
                ' throws twice; the check never clears Error.
                Me.RaiseExceptionIfNecessary
                ' Gives Nothing, not an empty DataSet, when the reply carried none, so a handler
                ' must test for Nothing before reading Tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Layout_EnviaCompletedEventHandler(ByVal sender As Object, ByVal e As Layout_EnviaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Layout_EnviaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous Layout_Envia call, whose result is a string rather than
        ''' a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancelled flag and user state go to the base unchanged; this class adds only
        ''' the results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When Cancelled is True this throws InvalidOperationException even if Error is
                ' Nothing, so a cancelled Layout_Envia call never exposes a partial string.
                Me.RaiseExceptionIfNecessary
                ' A missing reply stays Nothing, so String.IsNullOrEmpty covers both the absent
                ' and the empty answer, where a plain comparison with "" covers only the second.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Layout_Retorno_EnvioCompletedEventHandler(ByVal sender As Object, ByVal e As Layout_Retorno_EnvioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Layout_Retorno_EnvioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds the string answer of Layout_Retorno_Envio; any further entries in the
        ''' array are ignored by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend construction matches the other completed-argument classes in this namespace, so
        ''' only this assembly can raise the matching completed event with a populated instance.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is held by reference for the life of this object, so the reply stays alive
            ' as long as a handler keeps these arguments.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Error and Cancelled are decided when the arguments are built and never change
                ' afterwards, so a Result read that throws once will throw on every read.
                Me.RaiseExceptionIfNecessary
                ' CType to String returns the stored string as is. A non-string value that Visual
                ' Basic can convert, such as a number, would be turned into its text form rather
                ' than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Layout_RecebeCompletedEventHandler(ByVal sender As Object, ByVal e As Layout_RecebeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Layout_RecebeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Layout_Recebe reply; element 0 is the only one read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Layout_RecebeCompletedEventHandler, declared just above, receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned after the base constructor has run, so Error, Cancelled and UserState are
            ' already set by the time the results are attached.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the string read, so a failed Layout_Recebe call never looks like a call
                ' that returned Nothing.
                Me.RaiseExceptionIfNecessary
                ' Nothing here means the reply held no string. It does not mean an error, since
                ' errors are thrown by the line above.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Layout_Retorno_RecebimentoCompletedEventHandler(ByVal sender As Object, ByVal e As Layout_Retorno_RecebimentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Layout_Retorno_RecebimentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous Layout_Retorno_Recebimento call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the results array first and the three base-class values after it. The order is
        ''' fixed by this signature, so callers building the arguments must keep it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that has already checked e.Error and e.Cancelled can read Result
                ' without this line ever throwing.
                Me.RaiseExceptionIfNecessary
                ' Result is read-only, so a handler cannot replace the answer, although a string
                ' is immutable anyway.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Layout_DicionarioCompletedEventHandler(ByVal sender As Object, ByVal e As Layout_DicionarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Layout_DicionarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply to Layout_Dicionario; the single string answer sits at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results parameter shares its name with the field, hence the Me. qualifier on the
        ''' assignment below it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Without the Me. prefix the assignment would target the parameter itself and leave
            ' the field Nothing, so Result would later fail with a NullReferenceException.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Error takes precedence here: when a failed call is also marked cancelled, the
                ' wrapped error is what surfaces, not the cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the Layout_Dicionario answer as delivered, with no trimming or decoding.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Layout_Cliente_GeradorCompletedEventHandler(ByVal sender As Object, ByVal e As Layout_Cliente_GeradorCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Layout_Cliente_GeradorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of Layout_Cliente_Gerador; Result exposes its element 0 as a string.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only reachable from inside this assembly; outside code can read these arguments but not
        ''' fabricate them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' On failure the original exception is reachable through the InnerException of the
                ' TargetInvocationException thrown here.
                Me.RaiseExceptionIfNecessary
                ' An index-0 value that cannot be converted to String raises InvalidCastException
                ' at this point, after the error check has passed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Layout_ClienteCondiçõesCompletedEventHandler(ByVal sender As Object, ByVal e As Layout_ClienteCondiçõesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Layout_ClienteCondiçõesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Layout_ClienteCondições reply. The accented identifier is the name the rest of
        ''' the code has to use for this type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with Layout_ClienteCondiçõesCompletedEventHandler, whose e parameter has this
        ''' type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws rather than returning Nothing on error, so a handler can rely on a
                ' returned Nothing meaning the service sent no value.
                Me.RaiseExceptionIfNecessary
                ' The result is a string, like the other Layout_ operations in this namespace.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Licenca_GravaCompletedEventHandler(ByVal sender As Object, ByVal e As Licenca_GravaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Licenca_GravaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous Licenca_Grava call. Element 0 matches the String
        ''' returned by the synchronous Licenca_Grava method above.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The ten values sent to Licenca_Grava are not kept here; only its reply, the error state
        ''' and the user state reach the handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array as given; with an empty array, Result would fail with
            ' IndexOutOfRangeException after the error check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Cancellation raises InvalidOperationException here, so a handler that ignores
                ' Cancelled must be ready to catch it.
                Me.RaiseExceptionIfNecessary
                ' Gives the same kind of string answer as the synchronous Licenca_Grava, with
                ' Nothing when the service sent none.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Licenca_ClientesCompletedEventHandler(ByVal sender As Object, ByVal e As Licenca_ClientesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Licenca_ClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous Licenca_Clientes call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Licenca_ClientesCompletedEventHandler, declared just above, receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Must run before the cast below, because a failed call may leave the results
                ' array Nothing and indexing it would fail with a less informative
                ' NullReferenceException.
                Me.RaiseExceptionIfNecessary
                ' Result has the same type, DataSet, as the synchronous Licenca_Clientes method,
                ' so code that reads one can read the other.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub TitulosCompletedEventHandler(ByVal sender As Object, ByVal e As TitulosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TitulosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the asynchronous Titulos reply, whose only used element is the DataSet at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly. The userState passed here is whatever token the caller
        ''' supplied when starting the call, handed back unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reading Result is the only way to get the DataSet, and every read goes through
                ' this check first.
                Me.RaiseExceptionIfNecessary
                ' Same result type as the synchronous Titulos method in BrivoMexServer. Nothing is
                ' returned when the reply carries no DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SegmentosCompletedEventHandler(ByVal sender As Object, ByVal e As SegmentosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SegmentosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous Segmentos call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with SegmentosCompletedEventHandler, whose e parameter has this type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet object itself; a handler that edits its rows edits what
                ' later readers of Result will see.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub EmpresasCompletedEventHandler(ByVal sender As Object, ByVal e As EmpresasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmpresasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Empresas reply array; index 0 is the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancelled flag and userState are forwarded to AsyncCompletedEventArgs
        ''' unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled Empresas call surfaces as InvalidOperationException on this read,
                ' not as a Nothing result.
                Me.RaiseExceptionIfNecessary
                ' No table or column is checked here. Whatever DataSet the reply produced is
                ' handed on as is.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub TabPrecoCompletedEventHandler(ByVal sender As Object, ByVal e As TabPrecoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TabPrecoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous TabPreco call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' TabPrecoCompletedEventHandler, declared just above, receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' If Error is set, this throws even when the array happens to hold a value, so a
                ' reply that arrived with an error is never exposed.
                Me.RaiseExceptionIfNecessary
                ' Cast to DataSet; any other type at index 0 raises InvalidCastException on read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub CONDIcaoPgtoCompletedEventHandler(ByVal sender As Object, ByVal e As CONDIcaoPgtoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CONDIcaoPgtoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CONDIcaoPgto reply. The mixed-case name is used as it stands wherever the type
        ''' is referenced.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, like all the completed-argument classes here, so only this assembly
        ''' raises populated instances.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The exception thrown here wraps Error rather than rethrowing it, so catch
                ' TargetInvocationException and read InnerException to reach the original fault.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when the reply had no DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub CONDIcaoPgtoSegmentosCompletedEventHandler(ByVal sender As Object, ByVal e As CONDIcaoPgtoSegmentosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CONDIcaoPgtoSegmentosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous CONDIcaoPgtoSegmentos call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with CONDIcaoPgtoSegmentosCompletedEventHandler, declared just above it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same guard as the other Result properties. Error wins over Cancelled when both
                ' are set.
                Me.RaiseExceptionIfNecessary
                ' Index 0 only; this operation returns a single DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub CONDIcaoPgtoEmpresasCompletedEventHandler(ByVal sender As Object, ByVal e As CONDIcaoPgtoEmpresasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CONDIcaoPgtoEmpresasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the CONDIcaoPgtoEmpresas reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The userState given to the base lets a handler tell apart several concurrent
        ''' CONDIcaoPgtoEmpresas calls, since it comes back unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on failure or cancellation, so a Nothing result from this property always
                ' means an empty reply.
                Me.RaiseExceptionIfNecessary
                ' The DataSet is not copied, so several handlers of the same event share one
                ' instance.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ClientesCompletedEventHandler(ByVal sender As Object, ByVal e As ClientesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous Clientes call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' ClientesCompletedEventHandler receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A handler that only needs to know whether the call worked can test Error and
                ' Cancelled and never trigger this throw.
                Me.RaiseExceptionIfNecessary
                ' Cast to DataSet; a Nothing element returns Nothing without error.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub AtividadesCompletedEventHandler(ByVal sender As Object, ByVal e As AtividadesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AtividadesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Atividades reply; the DataSet is its element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards exception, cancelled and userState to the base before storing results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure surfaces here as TargetInvocationException, with the original error as
                ' InnerException.
                Me.RaiseExceptionIfNecessary
                ' Same read-only DataSet access as the other DataSet-returning operations in this
                ' namespace.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub FornecedoresCompletedEventHandler(ByVal sender As Object, ByVal e As FornecedoresCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FornecedoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous Fornecedores call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with FornecedoresCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checked on every read, not cached, so the cost and the exception repeat with
                ' each access.
                Me.RaiseExceptionIfNecessary
                ' Nothing when the reply held no DataSet; InvalidCastException for any other type.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tabprecossegmentosCompletedEventHandler(ByVal sender As Object, ByVal e As tabprecossegmentosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tabprecossegmentosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the tabprecossegmentos reply array; the lowercase name is the type's actual name.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly can construct it; handlers receive it through
        ''' tabprecossegmentosCompletedEventHandler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled call throws InvalidOperationException here instead of returning a
                ' value.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared DataSet instance from index 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub clienterepCompletedEventHandler(ByVal sender As Object, ByVal e As clienterepCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class clienterepCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous clienterep call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The four constructor arguments keep the order results, exception, cancelled, userState
        ''' used throughout this namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Must precede the cast, since the results array of a failed call may hold nothing
                ' at index 0.
                Me.RaiseExceptionIfNecessary
                ' DataSet result, with Nothing when none was sent.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub representantesCompletedEventHandler(ByVal sender As Object, ByVal e As representantesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class representantesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the representantes reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with representantesCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws the wrapped error rather than returning Nothing, so callers cannot
                ' confuse a failure with an empty answer.
                Me.RaiseExceptionIfNecessary
                ' Element 0 cast to DataSet; later elements, if any, are never read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tabprecoclienteCompletedEventHandler(ByVal sender As Object, ByVal e As tabprecoclienteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tabprecoclienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous tabprecocliente call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancelled and userState go to the base; results stay in this class's private
        ''' field.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same guard as elsewhere: Error first, then Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the deserialized DataSet without copying it.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub descprogressCompletedEventHandler(ByVal sender As Object, ByVal e As descprogressCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class descprogressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the descprogress reply, read only through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' descprogressCompletedEventHandler receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' An error on the call surfaces here as TargetInvocationException on the first
                ' read of Result.
                Me.RaiseExceptionIfNecessary
                ' DataSet at index 0, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub stCompletedEventHandler(ByVal sender As Object, ByVal e As stCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class stCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous st call. Result exposes element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed only inside this assembly and handed to handlers of stCompletedEventHandler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before indexing when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Cast to DataSet; no further checks.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub mixidealCompletedEventHandler(ByVal sender As Object, ByVal e As mixidealCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mixidealCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the mixideal reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with mixidealCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Re-evaluated on every access to Result.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet object on each read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub condpgto_tabelasCompletedEventHandler(ByVal sender As Object, ByVal e As condpgto_tabelasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class condpgto_tabelasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous condpgto_tabelas call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards exception, cancelled and userState to AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Cancellation yields InvalidOperationException and failure yields
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Nothing when the reply carried no DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub bloqprodCompletedEventHandler(ByVal sender As Object, ByVal e As bloqprodCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class bloqprodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the bloqprod reply array; element 0 is the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' bloqprodCompletedEventHandler receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the cast below so a failed call never returns a stale or empty value.
                Me.RaiseExceptionIfNecessary
                ' Index 0 cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub produtosCompletedEventHandler(ByVal sender As Object, ByVal e As produtosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class produtosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous produtos call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly can build an instance; handlers just read it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The original fault is the InnerException of what is thrown here.
                Me.RaiseExceptionIfNecessary
                ' A handler that modifies this DataSet changes what every later reader of Result
                ' sees.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub condicaopgtoclienteCompletedEventHandler(ByVal sender As Object, ByVal e As condicaopgtoclienteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class condicaopgtoclienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the condicaopgtocliente reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with condicaopgtoclienteCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on error or cancellation before any array access.
                Me.RaiseExceptionIfNecessary
                ' DataSet result, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub casadinhaCompletedEventHandler(ByVal sender As Object, ByVal e As casadinhaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class casadinhaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous casadinha call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results is stored after the base has recorded exception, cancelled and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same Error-then-Cancelled check as the other Result properties.
                Me.RaiseExceptionIfNecessary
                ' Cast of element 0 to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub casadinhaempresaCompletedEventHandler(ByVal sender As Object, ByVal e As casadinhaempresaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class casadinhaempresaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the casadinhaempresa reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' casadinhaempresaCompletedEventHandler receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A handler can avoid this throw by testing e.Error and e.Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared DataSet instance.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub casadinhaproCompletedEventHandler(ByVal sender As Object, ByVal e As casadinhaproCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class casadinhaproCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous casadinhapro call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; outside code cannot create these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure becomes TargetInvocationException here, with the original error inside.
                Me.RaiseExceptionIfNecessary
                ' DataSet or Nothing; any other type raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub casadinhapreCompletedEventHandler(ByVal sender As Object, ByVal e As casadinhapreCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class casadinhapreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the casadinhapre reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with casadinhapreCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checked again on each read of Result.
                Me.RaiseExceptionIfNecessary
                ' Element 0 cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub prodembalagemCompletedEventHandler(ByVal sender As Object, ByVal e As prodembalagemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class prodembalagemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous prodembalagem call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancelled and userState go to the base unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before the array is read when the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Returns the deserialized DataSet as is.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub prodempresaCompletedEventHandler(ByVal sender As Object, ByVal e As prodempresaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class prodempresaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the prodempresa reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' prodempresaCompletedEventHandler receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Cancellation surfaces here as InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' DataSet at index 0, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub stclienteCompletedEventHandler(ByVal sender As Object, ByVal e As stclienteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class stclienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous stcliente call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed only inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error is checked before Cancelled, so a failed call reports its fault.
                Me.RaiseExceptionIfNecessary
                ' Cast to DataSet without copying.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub formapgtoCompletedEventHandler(ByVal sender As Object, ByVal e As formapgtoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class formapgtoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the formapgto reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with formapgtoCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws rather than returning a value from a failed call.
                Me.RaiseExceptionIfNecessary
                ' Element 0 as DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub frmpgtoprazoCompletedEventHandler(ByVal sender As Object, ByVal e As frmpgtoprazoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class frmpgtoprazoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous frmpgtoprazo call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards the three base values, then keeps results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Re-checked on every Result read.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when no DataSet came back.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub frmpgtoempresaCompletedEventHandler(ByVal sender As Object, ByVal e As frmpgtoempresaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class frmpgtoempresaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the frmpgtoempresa reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' frmpgtoempresaCompletedEventHandler receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws TargetInvocationException on failure, with the original as
                ' InnerException.
                Me.RaiseExceptionIfNecessary
                ' Shared DataSet instance from index 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tabprecoprecoCompletedEventHandler(ByVal sender As Object, ByVal e As tabprecoprecoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tabprecoprecoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous tabprecopreco call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so instances come only from this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Cancellation raises InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' DataSet cast of element 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub prodsegmentoCompletedEventHandler(ByVal sender As Object, ByVal e As prodsegmentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class prodsegmentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the prodsegmento reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with prodsegmentoCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the read below against failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' DataSet or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub MarketingLACompletedEventHandler(ByVal sender As Object, ByVal e As MarketingLACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MarketingLACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous MarketingLA call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancelled and userState are forwarded unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error surfaces here on each read of Result.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet without copying it.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub MarketingPUImagemCompletedEventHandler(ByVal sender As Object, ByVal e As MarketingPUImagemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MarketingPUImagemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the MarketingPUImagem reply array; its result is a DataSet like the other
        ''' Marketing operations.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' MarketingPUImagemCompletedEventHandler receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before indexing when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Element 0 cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub MarketingPUTextoCompletedEventHandler(ByVal sender As Object, ByVal e As MarketingPUTextoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MarketingPUTextoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous MarketingPUTexto call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed only inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same Error-then-Cancelled check as every Result here.
                Me.RaiseExceptionIfNecessary
                ' DataSet result, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub MarketingSPCompletedEventHandler(ByVal sender As Object, ByVal e As MarketingSPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MarketingSPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the MarketingSP reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with MarketingSPCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws the wrapped error rather than returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' Shared DataSet from index 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub NovaVersaoCompletedEventHandler(ByVal sender As Object, ByVal e As NovaVersaoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NovaVersaoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of the asynchronous NovaVersao call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results is kept by reference after the base records the status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled NovaVersao call throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' DataSet or Nothing, as sent.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub NovaVersao_ArquivosCompletedEventHandler(ByVal sender As Object, ByVal e As NovaVersao_ArquivosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NovaVersao_ArquivosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the NovaVersao_Arquivos reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' NovaVersao_ArquivosCompletedEventHandler receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard before the cast, as in the other Result properties.
                Me.RaiseExceptionIfNecessary
                ' Element 0 cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub MarketingFUCompletedEventHandler(ByVal sender As Object, ByVal e As MarketingFUCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MarketingFUCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the asynchronous MarketingFU call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; handlers only read these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checked again on every read.
                Me.RaiseExceptionIfNecessary
                ' Returns the deserialized DataSet instance.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Busca_HTTP_FTPCompletedEventHandler(ByVal sender As Object, ByVal e As Busca_HTTP_FTPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Busca_HTTP_FTPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Busca_HTTP_FTP reply array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with Busca_HTTP_FTPCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure surfaces as TargetInvocationException here.
                Me.RaiseExceptionIfNecessary
                ' DataSet at index 0, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub Send_Carta_NauticaCompletedEventHandler(ByVal sender As Object, ByVal e As Send_Carta_NauticaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Send_Carta_NauticaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array of Send_Carta_Nautica, one of the few operations here whose result is a
        ''' string.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancelled and userState go to the base unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the string is read when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing; it is not turned into an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub BuscarInstrucoesSqlCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarInstrucoesSqlCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BuscarInstrucoesSqlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the BuscarInstrucoesSql reply, whose element 0 is a string array rather than a
        ''' single value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' BuscarInstrucoesSqlCompletedEventHandler receives this type as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' Guards the array read, so a failed call never looks like an empty list.
                Me.RaiseExceptionIfNecessary
                ' Returns the same array instance on every read, so a handler that changes an
                ' element changes it for every later reader. A missing reply gives Nothing, not a
                ' zero-length array, so check for Nothing before reading Length.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub MarcarExecucaoInstrucoesSqlCompletedEventHandler(ByVal sender As Object, ByVal e As MarcarExecucaoInstrucoesSqlCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MarcarExecucaoInstrucoesSqlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the MarcarExecucaoInstrucoesSql reply, whose element 0 is a Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with MarcarExecucaoInstrucoesSqlCompletedEventHandler, declared just above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The only way to tell a failed call from a False answer is this throw, or the
                ' Error property.
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to Boolean gives False. A reply with no value therefore reads
                ' exactly like a real False, and only Error and Cancelled tell them apart.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
