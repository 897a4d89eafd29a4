Option Strict Off
Option Explicit On

Partial Public Class brivomexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dpcv_pedidosRow
        Inherits Global.System.Data.DataRow
        
        Private tabledpcv_pedidos As dpcv_pedidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqtditensretNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.qtditensretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqtditensretNull()
            Me(Me.tabledpcv_pedidos.qtditensretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstotaldescontoNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.totaldescontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettotaldescontoNull()
            Me(Me.tabledpcv_pedidos.totaldescontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstotalstNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.totalstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettotalstNull()
            Me(Me.tabledpcv_pedidos.totalstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstotalstretNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.totalstretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettotalstretNull()
            Me(Me.tabledpcv_pedidos.totalstretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstotalbrutoNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.totalbrutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettotalbrutoNull()
            Me(Me.tabledpcv_pedidos.totalbrutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstotalbrutoretNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.totalbrutoretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettotalbrutoretNull()
            Me(Me.tabledpcv_pedidos.totalbrutoretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstotalliquidoNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.totalliquidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettotalliquidoNull()
            Me(Me.tabledpcv_pedidos.totalliquidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstotalliquidoretNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.totalliquidoretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettotalliquidoretNull()
            Me(Me.tabledpcv_pedidos.totalliquidoretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_formapgtoNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.cod_formapgtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_formapgtoNull()
            Me(Me.tabledpcv_pedidos.cod_formapgtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_segmentoNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.cod_segmentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_segmentoNull()
            Me(Me.tabledpcv_pedidos.cod_segmentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_representanteNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.cod_representanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_representanteNull()
            Me(Me.tabledpcv_pedidos.cod_representanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_prazoNull() As Boolean
            Return Me.IsNull(Me.tabledpcv_pedidos.cod_prazoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_prazoNull()
            Me(Me.tabledpcv_pedidos.cod_prazoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dpcv_pedidos_exibirRow
        Inherits Global.System.Data.DataRow
        
        Private tabledpcv_pedidos_exibir As dpcv_pedidos_exibirDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledpcv_pedidos_exibir = CType(Me.Table,dpcv_pedidos_exibirDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property licenca() As String
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.licencaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'licenca' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.licencaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_pedido() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.cod_pedidoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_pedido' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.cod_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_pedidope() As Integer
            Get
                Return CType(Me(Me.tabledpcv_pedidos_exibir.cod_pedidopeColumn),Integer)
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.cod_pedidopeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_maquina() As String
            Get
                Return CType(Me(Me.tabledpcv_pedidos_exibir.cod_maquinaColumn),String)
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.cod_maquinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_cliente() As Integer
            Get
                Return CType(Me(Me.tabledpcv_pedidos_exibir.cod_clienteColumn),Integer)
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.cod_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_tabela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.cod_tabelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_tabela' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.cod_tabelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_empresa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.cod_empresaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_empresa' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.cod_empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_abertura() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.data_aberturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_abertura' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.data_aberturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_fechamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.data_fechamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_fechamento' in table 'dpcv_pedidos_exibir' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.data_fechamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_transmissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.data_transmissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_transmissao' in table 'dpcv_pedidos_exibir' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.data_transmissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_retorno() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.data_retornoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_retorno' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.data_retornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property situacaope() As String
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.situacaopeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'situacaope' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.situacaopeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property situacao_pedido() As String
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.situacao_pedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'situacao_pedido' in table 'dpcv_pedidos_exibir' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.situacao_pedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qtdprodutos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.qtdprodutosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtdprodutos' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.qtdprodutosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qtditens() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.qtditensColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtditens' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.qtditensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qtditensret() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.qtditensretColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtditensret' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.qtditensretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totaldesconto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.totaldescontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totaldesconto' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.totaldescontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totalst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.totalstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalst' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.totalstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totalstret() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.totalstretColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalstret' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.totalstretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totalbruto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.totalbrutoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalbruto' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.totalbrutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totalbrutoret() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.totalbrutoretColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalbrutoret' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.totalbrutoretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totalliquido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.totalliquidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalliquido' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.totalliquidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totalliquidoret() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.totalliquidoretColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalliquidoret' in table 'dpcv_pedidos_exibir' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.totalliquidoretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_formapgto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.cod_formapgtoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_formapgto' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.cod_formapgtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_segmento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.cod_segmentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_segmento' in table 'dpcv_pedidos_exibir' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.cod_segmentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_representante() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledpcv_pedidos_exibir.cod_representanteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_representante' in table 'dpcv_pedidos_exibir' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledpcv_pedidos_exibir.cod_representanteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
