' Defines two typed DataTable classes nested in brivomexDataSet: an XML schema hook for
' dpcv_pedidos_exibirDataTable, and the full column layout, row factory and typed events of
' dpcv_peditensDataTable. The schema hook is called through XmlSchemaProviderAttribute; it builds
' a wrapper complex type and adds the dataset's own schema to the caller's XmlSchemaSet once,
' comparing serialized bytes to avoid duplicates. In dpcv_peditensDataTable, InitClass creates the
' columns and caches them in private fields, and InitVars re-binds those fields by column name
' after cloning or deserialization. Typed rows come from NewRowFromBuilder, so every cast to
' dpcv_peditensRow in the table depends on it.
Option Strict Off
Option Explicit On

Partial Public Class brivomexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dpcv_pedidos_exibirDataTable
        Inherits Global.System.Data.TypedTableBase(Of dpcv_pedidos_exibirRow)
        
        ''' <summary>
        ''' Returns the schema type an XML serializer uses for this table and registers the dataset
        ''' schema in xs as a side effect. The type has no fixed elements: a lax wildcard sequence
        ''' plus two fixed attributes that let a reader find the table type and dataset namespace.
        ''' Whichever branch runs, the same type object is returned; the branches differ only in
        ''' whether xs gains a schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, needed only for its Namespace and for
            ' GetSchemaSerializable below.
            Dim ds As brivomexDataSet = New brivomexDataSet()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, so
            ' an inline schema may or may not precede the data. Decimal.MaxValue stands in for an
            ' unbounded MaxOccurs.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DiffGram namespace.
            ' MaxOccurs is left at its default of one, so exactly one such element is expected.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed-value attributes travel with the type, so a consumer can match the payload to
            ' this dataset's namespace and to the table type name without reading the data.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dpcv_pedidos_exibirDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset's full schema. It is added to xs at most once per target namespace when
            ' an identical copy is already there.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for the same target namespace is a byte
            ' comparison worth doing; otherwise control falls through to the Add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and reused for every
                    ' candidate. Each candidate in that namespace is serialized into s2 in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write matters: if a previous candidate was 900
                        ' bytes and the current one 800, s2 would still report 900 without this,
                        ' and the length test below would compare stale bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot be identical, so the byte
                        ' loop runs only for equal lengths.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, one byte per pass, because each
                            ' ReadByte call moves its stream forward; the loop exits at the end of
                            ' s1 or when a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the candidate already in xs matches, so
                            ' the type is returned without adding a second copy of the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or none of its candidates matched,
            ' so the dataset schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dpcv_peditensDataTable
        Inherits Global.System.Data.TypedTableBase(Of dpcv_peditensRow)
        
        ''' <summary>
        ''' Cached column references, one per column, assigned by InitClass on construction and by
        ''' InitVars after cloning or deserialization. They stay Nothing until one of those runs.
        ''' </summary>
        Private columncod_pedidope As Global.System.Data.DataColumn
        
        Private columncod_maquina As Global.System.Data.DataColumn
        
        Private columncod_cliente As Global.System.Data.DataColumn
        
        Private columncod_empresa As Global.System.Data.DataColumn
        
        Private columncod_produto As Global.System.Data.DataColumn
        
        Private columnqtd_embvenda As Global.System.Data.DataColumn
        
        Private columnqtd_solicitada As Global.System.Data.DataColumn
        
        Private columnqtd_atendida As Global.System.Data.DataColumn
        
        Private columnvalor As Global.System.Data.DataColumn
        
        Private columndesconto As Global.System.Data.DataColumn
        
        Private columnst As Global.System.Data.DataColumn
        
        Private columntotalbruto As Global.System.Data.DataColumn
        
        Private columntotalbrutoret As Global.System.Data.DataColumn
        
        Private columntotalst As Global.System.Data.DataColumn
        
        Private columntotalstret As Global.System.Data.DataColumn
        
        Private columnqtditens As Global.System.Data.DataColumn
        
        Private columnqtditensret As Global.System.Data.DataColumn
        
        Private columntotalliquido As Global.System.Data.DataColumn
        
        Private columntotalliquidoret As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before the columns are built. BeginInit and EndInit bracket
        ''' InitClass so that the table treats the column setup as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dpcv_peditens"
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
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data. InitVars then
        ''' points the column fields at those restored columns, since InitClass is not run on this
        ''' path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field cached by InitClass or InitVars, so it gives
        ''' Nothing when called before either has run.
        ''' </summary>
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
        Public ReadOnly Property cod_produtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qtd_embvendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd_embvenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qtd_solicitadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd_solicitada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qtd_atendidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtd_atendida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnst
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
        
        ''' <summary>
        ''' Counts every row in Rows, deleted ones included until changes are accepted.
        ''' Browsable(false) keeps the property out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row of this table a
        ''' dpcv_peditensRow. An index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dpcv_peditensRow
            Get
                Return CType(Me.Rows(index),dpcv_peditensRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, each raised from the matching override below
        ''' with the row already cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_peditensRowChanging As dpcv_peditensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_peditensRowChanged As dpcv_peditensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_peditensRowDeleting As dpcv_peditensRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dpcv_peditensRowDeleted As dpcv_peditensRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddpcv_peditensRow(ByVal row As dpcv_peditensRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from one value per column and adds it in a single step. The parameters
        ''' follow the column order that InitClass sets up, and that order is what places each value
        ''' in the right column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddpcv_peditensRow( _
                    ByVal cod_pedidope As Integer,  _
                    ByVal cod_maquina As String,  _
                    ByVal cod_cliente As Integer,  _
                    ByVal cod_empresa As Integer,  _
                    ByVal cod_produto As Integer,  _
                    ByVal qtd_embvenda As Integer,  _
                    ByVal qtd_solicitada As Integer,  _
                    ByVal qtd_atendida As Integer,  _
                    ByVal valor As Decimal,  _
                    ByVal desconto As Decimal,  _
                    ByVal st As Decimal,  _
                    ByVal totalbruto As Decimal,  _
                    ByVal totalbrutoret As Decimal,  _
                    ByVal totalst As Decimal,  _
                    ByVal totalstret As Decimal,  _
                    ByVal qtditens As Double,  _
                    ByVal qtditensret As Double,  _
                    ByVal totalliquido As Decimal,  _
                    ByVal totalliquidoret As Decimal) As dpcv_peditensRow
            Dim rowdpcv_peditensRow As dpcv_peditensRow = CType(Me.NewRow,dpcv_peditensRow)
            ' ItemArray assigns by position, so this array order must match the Columns.Add order
            ' in InitClass: index 0 is cod_pedidope, index 1 the string cod_maquina, and index 18
            ' totalliquidoret. Each value is checked against its column's type, and cod_maquina
            ' against its 50-character limit, when the array is assigned.
            Dim columnValuesArray() As Object = New Object() {cod_pedidope, cod_maquina, cod_cliente, cod_empresa, cod_produto, qtd_embvenda, qtd_solicitada, qtd_atendida, valor, desconto, st, totalbruto, totalbrutoret, totalst, totalstret, qtditens, qtditensret, totalliquido, totalliquidoret}
            rowdpcv_peditensRow.ItemArray = columnValuesArray
            ' The row is filled before it is added, so the RowChanging and RowChanged handlers see
            ' the finished row once, with an Add action.
            Me.Rows.Add(rowdpcv_peditensRow)
            Return rowdpcv_peditensRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dpcv_peditensDataTable = CType(MyBase.Clone,dpcv_peditensDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dpcv_peditensDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing collection. A name not present there leaves
        ''' its field Nothing, so these names must stay in step with the ones InitClass creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncod_pedidope = MyBase.Columns("cod_pedidope")
            Me.columncod_maquina = MyBase.Columns("cod_maquina")
            Me.columncod_cliente = MyBase.Columns("cod_cliente")
            Me.columncod_empresa = MyBase.Columns("cod_empresa")
            Me.columncod_produto = MyBase.Columns("cod_produto")
            Me.columnqtd_embvenda = MyBase.Columns("qtd_embvenda")
            Me.columnqtd_solicitada = MyBase.Columns("qtd_solicitada")
            Me.columnqtd_atendida = MyBase.Columns("qtd_atendida")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columndesconto = MyBase.Columns("desconto")
            Me.columnst = MyBase.Columns("st")
            Me.columntotalbruto = MyBase.Columns("totalbruto")
            Me.columntotalbrutoret = MyBase.Columns("totalbrutoret")
            Me.columntotalst = MyBase.Columns("totalst")
            Me.columntotalstret = MyBase.Columns("totalstret")
            Me.columnqtditens = MyBase.Columns("qtditens")
            Me.columnqtditensret = MyBase.Columns("qtditensret")
            Me.columntotalliquido = MyBase.Columns("totalliquido")
            Me.columntotalliquidoret = MyBase.Columns("totalliquidoret")
        End Sub
        
        ''' <summary>
        ''' Creates the 19 columns in a fixed order, and that order defines the ordinal positions
        ''' used by Adddpcv_peditensRow. Each column has no expression and maps to an XML element,
        ''' so it is written as a child element in XML output.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncod_pedidope = New Global.System.Data.DataColumn("cod_pedidope", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pedidope)
            Me.columncod_maquina = New Global.System.Data.DataColumn("cod_maquina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_maquina)
            Me.columncod_cliente = New Global.System.Data.DataColumn("cod_cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cliente)
            Me.columncod_empresa = New Global.System.Data.DataColumn("cod_empresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_empresa)
            Me.columncod_produto = New Global.System.Data.DataColumn("cod_produto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produto)
            Me.columnqtd_embvenda = New Global.System.Data.DataColumn("qtd_embvenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_embvenda)
            Me.columnqtd_solicitada = New Global.System.Data.DataColumn("qtd_solicitada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_solicitada)
            Me.columnqtd_atendida = New Global.System.Data.DataColumn("qtd_atendida", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtd_atendida)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
            Me.columndesconto = New Global.System.Data.DataColumn("desconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesconto)
            Me.columnst = New Global.System.Data.DataColumn("st", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst)
            Me.columntotalbruto = New Global.System.Data.DataColumn("totalbruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalbruto)
            Me.columntotalbrutoret = New Global.System.Data.DataColumn("totalbrutoret", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalbrutoret)
            Me.columntotalst = New Global.System.Data.DataColumn("totalst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalst)
            Me.columntotalstret = New Global.System.Data.DataColumn("totalstret", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalstret)
            Me.columnqtditens = New Global.System.Data.DataColumn("qtditens", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtditens)
            Me.columnqtditensret = New Global.System.Data.DataColumn("qtditensret", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtditensret)
            Me.columntotalliquido = New Global.System.Data.DataColumn("totalliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalliquido)
            Me.columntotalliquidoret = New Global.System.Data.DataColumn("totalliquidoret", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalliquidoret)
            ' cod_maquina accepts strings of at most 50 characters. A longer value throws when it
            ' is assigned.
            Me.columncod_maquina.MaxLength = 50
            ' The six total columns are read-only, so assigning one of them on a row already in
            ' the table throws. Their values come from the row values passed when the row is
            ' created or loaded.
            Me.columntotalbruto.ReadOnly = true
            Me.columntotalbrutoret.ReadOnly = true
            Me.columntotalst.ReadOnly = true
            Me.columntotalstret.ReadOnly = true
            Me.columntotalliquido.ReadOnly = true
            Me.columntotalliquidoret.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdpcv_peditensRow() As dpcv_peditensRow
            Return CType(Me.NewRow,dpcv_peditensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dpcv_peditensRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dpcv_peditensRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dpcv_peditensRowChangedEvent) Is Nothing) Then
                RaiseEvent dpcv_peditensRowChanged(Me, New dpcv_peditensRowChangeEvent(CType(e.Row,dpcv_peditensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dpcv_peditensRowChangingEvent) Is Nothing) Then
                RaiseEvent dpcv_peditensRowChanging(Me, New dpcv_peditensRowChangeEvent(CType(e.Row,dpcv_peditensRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dpcv_peditensRowDeletedEvent) Is Nothing) Then
                RaiseEvent dpcv_peditensRowDeleted(Me, New dpcv_peditensRowChangeEvent(CType(e.Row,dpcv_peditensRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
