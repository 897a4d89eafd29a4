Option Strict Off
Option Explicit On

Partial Public Class brivomexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dpcv_pedidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of dpcv_pedidosRow)
        
        Private columnlicenca As Global.System.Data.DataColumn
        
        Private columncod_pedido As Global.System.Data.DataColumn
        
        Private columncod_pedidope As Global.System.Data.DataColumn
        
        Private columncod_maquina As Global.System.Data.DataColumn
        
        Private columncod_cliente As Global.System.Data.DataColumn
        
        Private columncod_tabela As Global.System.Data.DataColumn
        
        Private columncod_empresa As Global.System.Data.DataColumn
        
        Private columndata_abertura As Global.System.Data.DataColumn
        
        Private columndata_fechamento As Global.System.Data.DataColumn
        
        Private columndata_transmissao As Global.System.Data.DataColumn
        
        Private columndata_retorno As Global.System.Data.DataColumn
        
        Private columnsituacaope As Global.System.Data.DataColumn
        
        Private columnsituacao_pedido As Global.System.Data.DataColumn
        
        Private columnqtdprodutos As Global.System.Data.DataColumn
        
        Private columnqtditens As Global.System.Data.DataColumn
        
        Private columnqtditensret As Global.System.Data.DataColumn
        
        Private columntotaldesconto As Global.System.Data.DataColumn
        
        Private columntotalst As Global.System.Data.DataColumn
        
        Private columntotalstret As Global.System.Data.DataColumn
        
        Private columntotalbruto As Global.System.Data.DataColumn
        
        Private columntotalbrutoret As Global.System.Data.DataColumn
        
        Private columntotalliquido As Global.System.Data.DataColumn
        
        Private columntotalliquidoret As Global.System.Data.DataColumn
        
        Private columncod_formapgto As Global.System.Data.DataColumn
        
        Private columncod_segmento As Global.System.Data.DataColumn
        
        Private columncod_representante As Global.System.Data.DataColumn
        
        Private columncod_prazo As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_pedidosRowChanging As dpcv_pedidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_pedidosRowChanged As dpcv_pedidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_pedidosRowDeleting As dpcv_pedidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_pedidosRowDeleted As dpcv_pedidosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As dpcv_pedidosRow
            Get
                Return CType(Me.Rows(index),dpcv_pedidosRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddpcv_pedidosRow(ByVal row As dpcv_pedidosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddpcv_pedidosRow(ByVal licenca As String, ByVal cod_pedido As Integer, ByVal cod_pedidope As Integer, ByVal cod_maquina As String, ByVal cod_cliente As Integer, ByVal cod_tabela As Integer, ByVal cod_empresa As Integer, ByVal data_abertura As Date, ByVal data_fechamento As Date, ByVal data_transmissao As Date, ByVal data_retorno As Date, ByVal situacaope As String, ByVal situacao_pedido As String, ByVal qtdprodutos As Integer, ByVal qtditens As Double, ByVal qtditensret As Double, ByVal totaldesconto As Decimal, ByVal totalst As Decimal, ByVal totalstret As Decimal, ByVal totalbruto As Decimal, ByVal totalbrutoret As Decimal, ByVal totalliquido As Decimal, ByVal totalliquidoret As Decimal, ByVal cod_formapgto As Integer, ByVal cod_segmento As Integer, ByVal cod_representante As Integer, ByVal cod_prazo As Integer) As dpcv_pedidosRow
            Dim rowdpcv_pedidosRow As dpcv_pedidosRow = CType(Me.NewRow,dpcv_pedidosRow)
            Dim columnValuesArray() As Object = New Object() {licenca, cod_pedido, cod_pedidope, cod_maquina, cod_cliente, cod_tabela, cod_empresa, data_abertura, data_fechamento, data_transmissao, data_retorno, situacaope, situacao_pedido, qtdprodutos, qtditens, qtditensret, totaldesconto, totalst, totalstret, totalbruto, totalbrutoret, totalliquido, totalliquidoret, cod_formapgto, cod_segmento, cod_representante, cod_prazo}
            rowdpcv_pedidosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdpcv_pedidosRow)
            Return rowdpcv_pedidosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycod_pedidopecod_maquinacod_cliente(ByVal cod_pedidope As Integer, ByVal cod_maquina As String, ByVal cod_cliente As Integer) As dpcv_pedidosRow
            Return CType(Me.Rows.Find(New Object() {cod_pedidope, cod_maquina, cod_cliente}),dpcv_pedidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dpcv_pedidosDataTable = CType(MyBase.Clone,dpcv_pedidosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dpcv_pedidosDataTable()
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
        Public Function Newdpcv_pedidosRow() As dpcv_pedidosRow
            Return CType(Me.NewRow,dpcv_pedidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dpcv_pedidosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dpcv_pedidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dpcv_pedidosRowChanged(Me, New dpcv_pedidosRowChangeEvent(CType(e.Row,dpcv_pedidosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dpcv_pedidosRowChanging(Me, New dpcv_pedidosRowChangeEvent(CType(e.Row,dpcv_pedidosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dpcv_pedidosRowDeleted(Me, New dpcv_pedidosRowChangeEvent(CType(e.Row,dpcv_pedidosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dpcv_pedidosRowDeleting(Me, New dpcv_pedidosRowChangeEvent(CType(e.Row,dpcv_pedidosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedpcv_pedidosRow(ByVal row As dpcv_pedidosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As brivomexDataSet = New brivomexDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dpcv_pedidosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dpcv_pedidos_exibirDataTable
        Inherits Global.System.Data.TypedTableBase(Of dpcv_pedidos_exibirRow)
        
        Private columnlicenca As Global.System.Data.DataColumn
        
        Private columncod_pedido As Global.System.Data.DataColumn
        
        Private columncod_pedidope As Global.System.Data.DataColumn
        
        Private columncod_maquina As Global.System.Data.DataColumn
        
        Private columncod_cliente As Global.System.Data.DataColumn
        
        Private columncod_tabela As Global.System.Data.DataColumn
        
        Private columncod_empresa As Global.System.Data.DataColumn
        
        Private columndata_abertura As Global.System.Data.DataColumn
        
        Private columndata_fechamento As Global.System.Data.DataColumn
        
        Private columndata_transmissao As Global.System.Data.DataColumn
        
        Private columndata_retorno As Global.System.Data.DataColumn
        
        Private columnsituacaope As Global.System.Data.DataColumn
        
        Private columnsituacao_pedido As Global.System.Data.DataColumn
        
        Private columnqtdprodutos As Global.System.Data.DataColumn
        
        Private columnqtditens As Global.System.Data.DataColumn
        
        Private columnqtditensret As Global.System.Data.DataColumn
        
        Private columntotaldesconto As Global.System.Data.DataColumn
        
        Private columntotalst As Global.System.Data.DataColumn
        
        Private columntotalstret As Global.System.Data.DataColumn
        
        Private columntotalbruto As Global.System.Data.DataColumn
        
        Private columntotalbrutoret As Global.System.Data.DataColumn
        
        Private columntotalliquido As Global.System.Data.DataColumn
        
        Private columntotalliquidoret As Global.System.Data.DataColumn
        
        Private columncod_formapgto As Global.System.Data.DataColumn
        
        Private columncod_segmento As Global.System.Data.DataColumn
        
        Private columncod_representante As Global.System.Data.DataColumn
        
        Private columncod_prazo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dpcv_pedidos_exibir"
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
        
    End Class
    
End Class
