Option Strict Off
Option Explicit On

Partial Public Class brivomexDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class valbera_pedcabDataTable
        Inherits Global.System.Data.TypedTableBase(Of valbera_pedcabRow)
        
        Private columnlicenca As Global.System.Data.DataColumn
        
        Private columncod_pedido As Global.System.Data.DataColumn
        
        Private columncod_pedidope As Global.System.Data.DataColumn
        
        Private columncod_maquina As Global.System.Data.DataColumn
        
        Private columncod_tabela As Global.System.Data.DataColumn
        
        Private columndata_abertura As Global.System.Data.DataColumn
        
        Private columnnotafiscal As Global.System.Data.DataColumn
        
        Private columndata_altecacao As Global.System.Data.DataColumn
        
        Private columnserienf As Global.System.Data.DataColumn
        
        Private columndata_fechamento As Global.System.Data.DataColumn
        
        Private columndata_transmissao As Global.System.Data.DataColumn
        
        Private columndata_retorno As Global.System.Data.DataColumn
        
        Private columncod_cliente As Global.System.Data.DataColumn
        
        Private columncod_empresa As Global.System.Data.DataColumn
        
        Private columnsituacaope As Global.System.Data.DataColumn
        
        Private columnsituacaope_descricao As Global.System.Data.DataColumn
        
        Private columnsituacao_pedido As Global.System.Data.DataColumn
        
        Private columnsituacao_pedido_descricao As Global.System.Data.DataColumn
        
        Private columncod_formapgto As Global.System.Data.DataColumn
        
        Private columncod_prazo As Global.System.Data.DataColumn
        
        Private columncod_segmento As Global.System.Data.DataColumn
        
        Private columncod_representante As Global.System.Data.DataColumn
        
        Private columnobservacoes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "valbera_pedcab"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property licencaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlicenca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_pedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_pedidopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_pedidope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_maquinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_maquina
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
        Public ReadOnly Property data_aberturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_abertura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property notafiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotafiscal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_altecacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_altecacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property serienfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserienf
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
        Public ReadOnly Property cod_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cliente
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
        Public ReadOnly Property situacaopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsituacaope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property situacaope_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsituacaope_descricao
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
        Public ReadOnly Property situacao_pedido_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsituacao_pedido_descricao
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
        Public ReadOnly Property cod_prazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_prazo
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
        Public ReadOnly Property observacoesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobservacoes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As valbera_pedcabRow
            Get
                Return CType(Me.Rows(index),valbera_pedcabRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event valbera_pedcabRowChanging As valbera_pedcabRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event valbera_pedcabRowChanged As valbera_pedcabRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event valbera_pedcabRowDeleting As valbera_pedcabRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event valbera_pedcabRowDeleted As valbera_pedcabRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddpc_pedcabRow(ByVal row As valbera_pedcabRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddpc_pedcabRow( _
                    ByVal licenca As String,  _
                    ByVal cod_pedido As Integer,  _
                    ByVal cod_pedidope As Integer,  _
                    ByVal cod_maquina As String,  _
                    ByVal cod_tabela As Integer,  _
                    ByVal data_abertura As Date,  _
                    ByVal notafiscal As Integer,  _
                    ByVal data_altecacao As Date,  _
                    ByVal serienf As Integer,  _
                    ByVal data_fechamento As Date,  _
                    ByVal data_transmissao As Date,  _
                    ByVal data_retorno As Date,  _
                    ByVal cod_cliente As Integer,  _
                    ByVal cod_empresa As Integer,  _
                    ByVal situacaope As String,  _
                    ByVal situacaope_descricao As String,  _
                    ByVal situacao_pedido As String,  _
                    ByVal situacao_pedido_descricao As String,  _
                    ByVal cod_formapgto As Integer,  _
                    ByVal cod_prazo As Integer,  _
                    ByVal cod_segmento As Integer,  _
                    ByVal cod_representante As Integer,  _
                    ByVal observacoes As String) As valbera_pedcabRow
            Dim rowdpc_pedcabRow As valbera_pedcabRow = CType(Me.NewRow,valbera_pedcabRow)
            Dim columnValuesArray() As Object = New Object() {licenca, cod_pedido, cod_pedidope, cod_maquina, cod_tabela, data_abertura, notafiscal, data_altecacao, serienf, data_fechamento, data_transmissao, data_retorno, cod_cliente, cod_empresa, situacaope, situacaope_descricao, situacao_pedido, situacao_pedido_descricao, cod_formapgto, cod_prazo, cod_segmento, cod_representante, observacoes}
            rowdpc_pedcabRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdpc_pedcabRow)
            Return rowdpc_pedcabRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycod_pedidopecod_maquinacod_cliente(ByVal cod_pedidope As Integer, ByVal cod_maquina As String, ByVal cod_cliente As Integer) As valbera_pedcabRow
            Return CType(Me.Rows.Find(New Object() {cod_pedidope, cod_maquina, cod_cliente}),valbera_pedcabRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As valbera_pedcabDataTable = CType(MyBase.Clone,valbera_pedcabDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New valbera_pedcabDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnlicenca = MyBase.Columns("licenca")
            Me.columncod_pedido = MyBase.Columns("cod_pedido")
            Me.columncod_pedidope = MyBase.Columns("cod_pedidope")
            Me.columncod_maquina = MyBase.Columns("cod_maquina")
            Me.columncod_tabela = MyBase.Columns("cod_tabela")
            Me.columndata_abertura = MyBase.Columns("data_abertura")
            Me.columnnotafiscal = MyBase.Columns("notafiscal")
            Me.columndata_altecacao = MyBase.Columns("data_altecacao")
            Me.columnserienf = MyBase.Columns("serienf")
            Me.columndata_fechamento = MyBase.Columns("data_fechamento")
            Me.columndata_transmissao = MyBase.Columns("data_transmissao")
            Me.columndata_retorno = MyBase.Columns("data_retorno")
            Me.columncod_cliente = MyBase.Columns("cod_cliente")
            Me.columncod_empresa = MyBase.Columns("cod_empresa")
            Me.columnsituacaope = MyBase.Columns("situacaope")
            Me.columnsituacaope_descricao = MyBase.Columns("situacaope_descricao")
            Me.columnsituacao_pedido = MyBase.Columns("situacao_pedido")
            Me.columnsituacao_pedido_descricao = MyBase.Columns("situacao_pedido_descricao")
            Me.columncod_formapgto = MyBase.Columns("cod_formapgto")
            Me.columncod_prazo = MyBase.Columns("cod_prazo")
            Me.columncod_segmento = MyBase.Columns("cod_segmento")
            Me.columncod_representante = MyBase.Columns("cod_representante")
            Me.columnobservacoes = MyBase.Columns("observacoes")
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
            Me.columncod_tabela = New Global.System.Data.DataColumn("cod_tabela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_tabela)
            Me.columndata_abertura = New Global.System.Data.DataColumn("data_abertura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_abertura)
            Me.columnnotafiscal = New Global.System.Data.DataColumn("notafiscal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotafiscal)
            Me.columndata_altecacao = New Global.System.Data.DataColumn("data_altecacao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_altecacao)
            Me.columnserienf = New Global.System.Data.DataColumn("serienf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserienf)
            Me.columndata_fechamento = New Global.System.Data.DataColumn("data_fechamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_fechamento)
            Me.columndata_transmissao = New Global.System.Data.DataColumn("data_transmissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_transmissao)
            Me.columndata_retorno = New Global.System.Data.DataColumn("data_retorno", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_retorno)
            Me.columncod_cliente = New Global.System.Data.DataColumn("cod_cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cliente)
            Me.columncod_empresa = New Global.System.Data.DataColumn("cod_empresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_empresa)
            Me.columnsituacaope = New Global.System.Data.DataColumn("situacaope", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsituacaope)
            Me.columnsituacaope_descricao = New Global.System.Data.DataColumn("situacaope_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsituacaope_descricao)
            Me.columnsituacao_pedido = New Global.System.Data.DataColumn("situacao_pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsituacao_pedido)
            Me.columnsituacao_pedido_descricao = New Global.System.Data.DataColumn("situacao_pedido_descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsituacao_pedido_descricao)
            Me.columncod_formapgto = New Global.System.Data.DataColumn("cod_formapgto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_formapgto)
            Me.columncod_prazo = New Global.System.Data.DataColumn("cod_prazo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_prazo)
            Me.columncod_segmento = New Global.System.Data.DataColumn("cod_segmento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_segmento)
            Me.columncod_representante = New Global.System.Data.DataColumn("cod_representante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_representante)
            Me.columnobservacoes = New Global.System.Data.DataColumn("observacoes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservacoes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncod_pedidope, Me.columncod_maquina, Me.columncod_cliente}, true))
            Me.columnlicenca.MaxLength = 50
            Me.columncod_pedidope.AllowDBNull = false
            Me.columncod_maquina.AllowDBNull = false
            Me.columncod_maquina.MaxLength = 50
            Me.columncod_cliente.AllowDBNull = false
            Me.columnsituacaope.MaxLength = 2
            Me.columnsituacaope_descricao.MaxLength = 200
            Me.columnsituacao_pedido.MaxLength = 2
            Me.columnsituacao_pedido_descricao.MaxLength = 200
            Me.columnobservacoes.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdpc_pedcabRow() As valbera_pedcabRow
            Return CType(Me.NewRow,valbera_pedcabRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New valbera_pedcabRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(valbera_pedcabRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent valbera_pedcabRowChanged(Me, New valbera_pedcabRowChangeEvent(CType(e.Row,valbera_pedcabRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent valbera_pedcabRowChanging(Me, New valbera_pedcabRowChangeEvent(CType(e.Row,valbera_pedcabRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent valbera_pedcabRowDeleted(Me, New valbera_pedcabRowChangeEvent(CType(e.Row,valbera_pedcabRow), e.Action))
        End Sub
        
    End Class
    
End Class
