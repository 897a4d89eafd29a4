Option Strict Off
Option Explicit On

Partial Public Class brivomexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dpcv_pedidos_exibirDataTable
        Inherits Global.System.Data.TypedTableBase(Of dpcv_pedidos_exibirRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_tabelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_tabela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_empresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_empresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_aberturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_abertura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_fechamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_fechamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_transmissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_transmissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_retornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_retorno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property situacaopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsituacaope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property situacao_pedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsituacao_pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qtdprodutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdprodutos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qtditensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtditens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qtditensretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtditensret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totaldescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotaldesconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totalstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totalstretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalstret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totalbrutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalbruto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totalbrutoretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalbrutoret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totalliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalliquido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totalliquidoretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalliquidoret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_formapgtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_formapgto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_segmentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_segmento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_representanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_representante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_prazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_prazo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dpcv_pedidos_exibirRow
            Get
                Return CType(Me.Rows(index),dpcv_pedidos_exibirRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_pedidos_exibirRowChanging As dpcv_pedidos_exibirRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_pedidos_exibirRowChanged As dpcv_pedidos_exibirRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_pedidos_exibirRowDeleting As dpcv_pedidos_exibirRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_pedidos_exibirRowDeleted As dpcv_pedidos_exibirRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddpcv_pedidos_exibirRow(ByVal row As dpcv_pedidos_exibirRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddpcv_pedidos_exibirRow( _
                    ByVal licenca As String,  _
                    ByVal cod_pedido As Integer,  _
                    ByVal cod_pedidope As Integer,  _
                    ByVal cod_maquina As String,  _
                    ByVal cod_cliente As Integer,  _
                    ByVal cod_tabela As Integer,  _
                    ByVal cod_empresa As Integer,  _
                    ByVal data_abertura As Date,  _
                    ByVal data_fechamento As Date,  _
                    ByVal data_transmissao As Date,  _
                    ByVal data_retorno As Date,  _
                    ByVal situacaope As String,  _
                    ByVal situacao_pedido As String,  _
                    ByVal qtdprodutos As Integer,  _
                    ByVal qtditens As Double,  _
                    ByVal qtditensret As Double,  _
                    ByVal totaldesconto As Decimal,  _
                    ByVal totalst As Decimal,  _
                    ByVal totalstret As Decimal,  _
                    ByVal totalbruto As Decimal,  _
                    ByVal totalbrutoret As Decimal,  _
                    ByVal totalliquido As Decimal,  _
                    ByVal totalliquidoret As Decimal,  _
                    ByVal cod_formapgto As Integer,  _
                    ByVal cod_segmento As Integer,  _
                    ByVal cod_representante As Integer,  _
                    ByVal cod_prazo As Integer) As dpcv_pedidos_exibirRow
            Dim rowdpcv_pedidos_exibirRow As dpcv_pedidos_exibirRow = CType(Me.NewRow,dpcv_pedidos_exibirRow)
            Dim columnValuesArray() As Object = New Object() {licenca, cod_pedido, cod_pedidope, cod_maquina, cod_cliente, cod_tabela, cod_empresa, data_abertura, data_fechamento, data_transmissao, data_retorno, situacaope, situacao_pedido, qtdprodutos, qtditens, qtditensret, totaldesconto, totalst, totalstret, totalbruto, totalbrutoret, totalliquido, totalliquidoret, cod_formapgto, cod_segmento, cod_representante, cod_prazo}
            rowdpcv_pedidos_exibirRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdpcv_pedidos_exibirRow)
            Return rowdpcv_pedidos_exibirRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycod_pedidopecod_maquinacod_cliente(ByVal cod_pedidope As Integer, ByVal cod_maquina As String, ByVal cod_cliente As Integer) As dpcv_pedidos_exibirRow
            Return CType(Me.Rows.Find(New Object() {cod_pedidope, cod_maquina, cod_cliente}),dpcv_pedidos_exibirRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dpcv_pedidos_exibirDataTable = CType(MyBase.Clone,dpcv_pedidos_exibirDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dpcv_pedidos_exibirDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnlicenca = MyBase.Columns("licenca")
            Me.columncod_pedido = MyBase.Columns("cod_pedido")
            Me.columncod_pedidope = MyBase.Columns("cod_pedidope")
            Me.columncod_maquina = MyBase.Columns("cod_maquina")
            Me.columncod_cliente = MyBase.Columns("cod_cliente")
            Me.columncod_tabela = MyBase.Columns("cod_tabela")
            Me.columncod_empresa = MyBase.Columns("cod_empresa")
            Me.columndata_abertura = MyBase.Columns("data_abertura")
            Me.columndata_fechamento = MyBase.Columns("data_fechamento")
            Me.columndata_transmissao = MyBase.Columns("data_transmissao")
            Me.columndata_retorno = MyBase.Columns("data_retorno")
            Me.columnsituacaope = MyBase.Columns("situacaope")
            Me.columnsituacao_pedido = MyBase.Columns("situacao_pedido")
            Me.columnqtdprodutos = MyBase.Columns("qtdprodutos")
            Me.columnqtditens = MyBase.Columns("qtditens")
            Me.columnqtditensret = MyBase.Columns("qtditensret")
            Me.columntotaldesconto = MyBase.Columns("totaldesconto")
            Me.columntotalst = MyBase.Columns("totalst")
            Me.columntotalstret = MyBase.Columns("totalstret")
            Me.columntotalbruto = MyBase.Columns("totalbruto")
            Me.columntotalbrutoret = MyBase.Columns("totalbrutoret")
            Me.columntotalliquido = MyBase.Columns("totalliquido")
            Me.columntotalliquidoret = MyBase.Columns("totalliquidoret")
            Me.columncod_formapgto = MyBase.Columns("cod_formapgto")
            Me.columncod_segmento = MyBase.Columns("cod_segmento")
            Me.columncod_representante = MyBase.Columns("cod_representante")
            Me.columncod_prazo = MyBase.Columns("cod_prazo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnlicenca = New Global.System.Data.DataColumn("licenca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlicenca)
            Me.columncod_pedido = New Global.System.Data.DataColumn("cod_pedido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pedido)
            Me.columncod_pedidope = New Global.System.Data.DataColumn("cod_pedidope", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pedidope)
            Me.columncod_maquina = New Global.System.Data.DataColumn("cod_maquina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_maquina)
            Me.columncod_cliente = New Global.System.Data.DataColumn("cod_cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cliente)
            Me.columncod_tabela = New Global.System.Data.DataColumn("cod_tabela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tabela)
            Me.columncod_empresa = New Global.System.Data.DataColumn("cod_empresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_empresa)
            Me.columndata_abertura = New Global.System.Data.DataColumn("data_abertura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_abertura)
            Me.columndata_fechamento = New Global.System.Data.DataColumn("data_fechamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_fechamento)
            Me.columndata_transmissao = New Global.System.Data.DataColumn("data_transmissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_transmissao)
            Me.columndata_retorno = New Global.System.Data.DataColumn("data_retorno", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_retorno)
            Me.columnsituacaope = New Global.System.Data.DataColumn("situacaope", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsituacaope)
            Me.columnsituacao_pedido = New Global.System.Data.DataColumn("situacao_pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsituacao_pedido)
            Me.columnqtdprodutos = New Global.System.Data.DataColumn("qtdprodutos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdprodutos)
            Me.columnqtditens = New Global.System.Data.DataColumn("qtditens", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtditens)
            Me.columnqtditensret = New Global.System.Data.DataColumn("qtditensret", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtditensret)
            Me.columntotaldesconto = New Global.System.Data.DataColumn("totaldesconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotaldesconto)
            Me.columntotalst = New Global.System.Data.DataColumn("totalst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalst)
            Me.columntotalstret = New Global.System.Data.DataColumn("totalstret", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalstret)
            Me.columntotalbruto = New Global.System.Data.DataColumn("totalbruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalbruto)
            Me.columntotalbrutoret = New Global.System.Data.DataColumn("totalbrutoret", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalbrutoret)
            Me.columntotalliquido = New Global.System.Data.DataColumn("totalliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalliquido)
            Me.columntotalliquidoret = New Global.System.Data.DataColumn("totalliquidoret", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalliquidoret)
            Me.columncod_formapgto = New Global.System.Data.DataColumn("cod_formapgto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_formapgto)
            Me.columncod_segmento = New Global.System.Data.DataColumn("cod_segmento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_segmento)
            Me.columncod_representante = New Global.System.Data.DataColumn("cod_representante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_representante)
            Me.columncod_prazo = New Global.System.Data.DataColumn("cod_prazo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_prazo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncod_pedidope, Me.columncod_maquina, Me.columncod_cliente}, true))
            Me.columnlicenca.MaxLength = 50
            Me.columncod_pedidope.AllowDBNull = false
            Me.columncod_maquina.AllowDBNull = false
            Me.columncod_maquina.MaxLength = 50
            Me.columncod_cliente.AllowDBNull = false
            Me.columnsituacaope.MaxLength = 2
            Me.columnsituacao_pedido.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdpcv_pedidos_exibirRow() As dpcv_pedidos_exibirRow
            Return CType(Me.NewRow,dpcv_pedidos_exibirRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dpcv_pedidos_exibirRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dpcv_pedidos_exibirRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dpcv_pedidos_exibirRowChangedEvent) Is Nothing) Then
                RaiseEvent dpcv_pedidos_exibirRowChanged(Me, New dpcv_pedidos_exibirRowChangeEvent(CType(e.Row,dpcv_pedidos_exibirRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dpcv_pedidos_exibirRowChangingEvent) Is Nothing) Then
                RaiseEvent dpcv_pedidos_exibirRowChanging(Me, New dpcv_pedidos_exibirRowChangeEvent(CType(e.Row,dpcv_pedidos_exibirRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dpcv_pedidos_exibirRowDeletedEvent) Is Nothing) Then
                RaiseEvent dpcv_pedidos_exibirRowDeleted(Me, New dpcv_pedidos_exibirRowChangeEvent(CType(e.Row,dpcv_pedidos_exibirRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dpcv_pedidos_exibirRowDeletingEvent) Is Nothing) Then
                RaiseEvent dpcv_pedidos_exibirRowDeleting(Me, New dpcv_pedidos_exibirRowChangeEvent(CType(e.Row,dpcv_pedidos_exibirRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedpcv_pedidos_exibirRow(ByVal row As dpcv_pedidos_exibirRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
