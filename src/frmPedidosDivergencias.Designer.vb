<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPedidosDivergencias
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dtgvProdutos = New System.Windows.Forms.DataGridView()
        Me.cod_produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_familia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.espec_detalhada_prod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_inclusao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_fornec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.categoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_barras = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtde_est = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.promocionado = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colCasadinha = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.qtd_embvenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tp_embalagem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlBruto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlDesconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlLiquido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.valorfaturar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtCondiçãodePagamento = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFormadePagamento = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTabela = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblEndereco = New System.Windows.Forms.Label()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtnroPedidope = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblValorUnitario = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblValorUnitarioST = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Spring = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblValorPedido = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblValorST = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblDescontos = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblVlFaturados = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtObservações = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dtgvProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dtgvProdutos, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.StatusStrip1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1042, 537)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'dtgvProdutos
        '
        Me.dtgvProdutos.AllowUserToAddRows = False
        Me.dtgvProdutos.AllowUserToDeleteRows = False
        Me.dtgvProdutos.AllowUserToResizeColumns = False
        Me.dtgvProdutos.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.MenuBar
        Me.dtgvProdutos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dtgvProdutos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dtgvProdutos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dtgvProdutos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgvProdutos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dtgvProdutos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgvProdutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod_produto, Me.cod_familia, Me.espec_detalhada_prod, Me.descricao, Me.dt_inclusao, Me.cod_fornec, Me.categoria, Me.cod_barras, Me.qtde_est, Me.promocionado, Me.colCasadinha, Me.qtd_embvenda, Me.tp_embalagem, Me.vlBruto, Me.vlDesconto, Me.vlST, Me.vlLiquido, Me.qtde, Me.qtda, Me.valorfaturar})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgvProdutos.DefaultCellStyle = DataGridViewCellStyle9
        Me.dtgvProdutos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgvProdutos.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dtgvProdutos.Location = New System.Drawing.Point(3, 104)
        Me.dtgvProdutos.MultiSelect = False
        Me.dtgvProdutos.Name = "dtgvProdutos"
        Me.dtgvProdutos.ReadOnly = True
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgvProdutos.RowHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.dtgvProdutos.RowHeadersWidth = 22
        Me.dtgvProdutos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgvProdutos.Size = New System.Drawing.Size(1036, 364)
        Me.dtgvProdutos.TabIndex = 3
        '
        'cod_produto
        '
        Me.cod_produto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cod_produto.DataPropertyName = "cod_produto"
        Me.cod_produto.HeaderText = "Codigo"
        Me.cod_produto.Name = "cod_produto"
        Me.cod_produto.ReadOnly = True
        Me.cod_produto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cod_produto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_produto.Width = 46
        '
        'cod_familia
        '
        Me.cod_familia.DataPropertyName = "cod_familia"
        Me.cod_familia.HeaderText = "cod_familia"
        Me.cod_familia.Name = "cod_familia"
        Me.cod_familia.ReadOnly = True
        Me.cod_familia.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_familia.Visible = False
        '
        'espec_detalhada_prod
        '
        Me.espec_detalhada_prod.DataPropertyName = "espec_detalhada_prod"
        Me.espec_detalhada_prod.HeaderText = "espec_detalhada_prod"
        Me.espec_detalhada_prod.Name = "espec_detalhada_prod"
        Me.espec_detalhada_prod.ReadOnly = True
        Me.espec_detalhada_prod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.espec_detalhada_prod.Visible = False
        '
        'descricao
        '
        Me.descricao.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.descricao.DataPropertyName = "descricao"
        Me.descricao.HeaderText = "Descrição"
        Me.descricao.Name = "descricao"
        Me.descricao.ReadOnly = True
        Me.descricao.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.descricao.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dt_inclusao
        '
        Me.dt_inclusao.DataPropertyName = "dt_inclusao"
        Me.dt_inclusao.HeaderText = "Data Inclusão"
        Me.dt_inclusao.Name = "dt_inclusao"
        Me.dt_inclusao.ReadOnly = True
        Me.dt_inclusao.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dt_inclusao.Visible = False
        '
        'cod_fornec
        '
        Me.cod_fornec.DataPropertyName = "cod_fornec"
        Me.cod_fornec.HeaderText = "Codigo Fornecedor"
        Me.cod_fornec.Name = "cod_fornec"
        Me.cod_fornec.ReadOnly = True
        Me.cod_fornec.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_fornec.Visible = False
        '
        'categoria
        '
        Me.categoria.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.categoria.DataPropertyName = "categoria"
        Me.categoria.HeaderText = "Categoria"
        Me.categoria.Name = "categoria"
        Me.categoria.ReadOnly = True
        Me.categoria.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.categoria.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.categoria.Visible = False
        '
        'cod_barras
        '
        Me.cod_barras.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cod_barras.DataPropertyName = "cod_barras"
        Me.cod_barras.HeaderText = "Cod. Barras"
        Me.cod_barras.Name = "cod_barras"
        Me.cod_barras.ReadOnly = True
        Me.cod_barras.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_barras.Visible = False
        '
        'qtde_est
        '
        Me.qtde_est.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.qtde_est.DataPropertyName = "qtde_est"
        Me.qtde_est.FalseValue = "0"
        Me.qtde_est.HeaderText = "Estoque"
        Me.qtde_est.IndeterminateValue = "x"
        Me.qtde_est.Name = "qtde_est"
        Me.qtde_est.ReadOnly = True
        Me.qtde_est.TrueValue = ""
        Me.qtde_est.Visible = False
        '
        'promocionado
        '
        Me.promocionado.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.promocionado.DataPropertyName = "promocionado"
        Me.promocionado.FalseValue = "N"
        Me.promocionado.HeaderText = "Promocionado"
        Me.promocionado.Name = "promocionado"
        Me.promocionado.ReadOnly = True
        Me.promocionado.TrueValue = "S"
        Me.promocionado.Visible = False
        '
        'colCasadinha
        '
        Me.colCasadinha.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colCasadinha.DataPropertyName = "casadinha"
        Me.colCasadinha.FalseValue = "0"
        Me.colCasadinha.HeaderText = "Casadinha"
        Me.colCasadinha.IndeterminateValue = "x"
        Me.colCasadinha.Name = "colCasadinha"
        Me.colCasadinha.ReadOnly = True
        Me.colCasadinha.ToolTipText = "Clique aqui para exibir a descrição completa desta casadinha."
        Me.colCasadinha.TrueValue = ""
        Me.colCasadinha.Visible = False
        '
        'qtd_embvenda
        '
        Me.qtd_embvenda.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.qtd_embvenda.DataPropertyName = "qtd_embvenda"
        Me.qtd_embvenda.HeaderText = "Qtde. na Caixa"
        Me.qtd_embvenda.Name = "qtd_embvenda"
        Me.qtd_embvenda.ReadOnly = True
        Me.qtd_embvenda.Width = 102
        '
        'tp_embalagem
        '
        Me.tp_embalagem.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.tp_embalagem.DataPropertyName = "tp_embalagem"
        Me.tp_embalagem.HeaderText = "Tipo"
        Me.tp_embalagem.Name = "tp_embalagem"
        Me.tp_embalagem.ReadOnly = True
        Me.tp_embalagem.Visible = False
        '
        'vlBruto
        '
        Me.vlBruto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vlBruto.DataPropertyName = "valoratendido"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "C2"
        DataGridViewCellStyle10.NullValue = "R$ 0,00"
        Me.vlBruto.DefaultCellStyle = DataGridViewCellStyle10
        Me.vlBruto.HeaderText = "Valor Bruto"
        Me.vlBruto.Name = "vlBruto"
        Me.vlBruto.ReadOnly = True
        Me.vlBruto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vlBruto.Width = 65
        '
        'vlDesconto
        '
        Me.vlDesconto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vlDesconto.DataPropertyName = "descontoatendido"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "C2"
        DataGridViewCellStyle11.NullValue = "0,00"
        Me.vlDesconto.DefaultCellStyle = DataGridViewCellStyle11
        Me.vlDesconto.HeaderText = "Desconto"
        Me.vlDesconto.Name = "vlDesconto"
        Me.vlDesconto.ReadOnly = True
        Me.vlDesconto.Width = 78
        '
        'vlST
        '
        Me.vlST.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vlST.DataPropertyName = "icmsstatendido"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "C2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.vlST.DefaultCellStyle = DataGridViewCellStyle12
        Me.vlST.HeaderText = "ST"
        Me.vlST.Name = "vlST"
        Me.vlST.ReadOnly = True
        Me.vlST.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vlST.Width = 27
        '
        'vlLiquido
        '
        Me.vlLiquido.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vlLiquido.DataPropertyName = "precoliquido"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "C2"
        DataGridViewCellStyle13.NullValue = "R$ 0,00"
        Me.vlLiquido.DefaultCellStyle = DataGridViewCellStyle13
        Me.vlLiquido.HeaderText = "Valor liquido"
        Me.vlLiquido.Name = "vlLiquido"
        Me.vlLiquido.ReadOnly = True
        Me.vlLiquido.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vlLiquido.Width = 70
        '
        'qtde
        '
        Me.qtde.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.qtde.DataPropertyName = "qtd_solicitada"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.NullValue = "0"
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Wheat
        Me.qtde.DefaultCellStyle = DataGridViewCellStyle14
        Me.qtde.HeaderText = "Qtd. Solicitada"
        Me.qtde.Name = "qtde"
        Me.qtde.ReadOnly = True
        Me.qtde.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.qtde.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.qtde.Width = 82
        '
        'qtda
        '
        Me.qtda.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.qtda.DataPropertyName = "qtd_atendida"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle15.NullValue = "0"
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.qtda.DefaultCellStyle = DataGridViewCellStyle15
        Me.qtda.HeaderText = "Qtd. Atendida"
        Me.qtda.Name = "qtda"
        Me.qtda.ReadOnly = True
        Me.qtda.Width = 97
        '
        'valorfaturar
        '
        Me.valorfaturar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.valorfaturar.DataPropertyName = "precofaturar"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "C2"
        DataGridViewCellStyle16.NullValue = "R$ 0,00"
        Me.valorfaturar.DefaultCellStyle = DataGridViewCellStyle16
        Me.valorfaturar.HeaderText = "Valor a Faturar"
        Me.valorfaturar.Name = "valorfaturar"
        Me.valorfaturar.ReadOnly = True
        Me.valorfaturar.Width = 101
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1036, 95)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel10, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(158, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(875, 89)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.8!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.2!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 466.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.txtCondiçãodePagamento, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtFormadePagamento, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtTabela, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 48)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 39.47368!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.52632!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(869, 38)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'txtCondiçãodePagamento
        '
        Me.txtCondiçãodePagamento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCondiçãodePagamento.Location = New System.Drawing.Point(405, 17)
        Me.txtCondiçãodePagamento.Name = "txtCondiçãodePagamento"
        Me.txtCondiçãodePagamento.ReadOnly = True
        Me.txtCondiçãodePagamento.Size = New System.Drawing.Size(461, 20)
        Me.txtCondiçãodePagamento.TabIndex = 1
        Me.txtCondiçãodePagamento.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Unidade"
        '
        'txtFormadePagamento
        '
        Me.txtFormadePagamento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFormadePagamento.Location = New System.Drawing.Point(215, 17)
        Me.txtFormadePagamento.Name = "txtFormadePagamento"
        Me.txtFormadePagamento.ReadOnly = True
        Me.txtFormadePagamento.Size = New System.Drawing.Size(184, 20)
        Me.txtFormadePagamento.TabIndex = 1
        Me.txtFormadePagamento.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(215, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Forma de pagamento"
        '
        'txtTabela
        '
        Me.txtTabela.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTabela.Location = New System.Drawing.Point(3, 17)
        Me.txtTabela.Name = "txtTabela"
        Me.txtTabela.ReadOnly = True
        Me.txtTabela.Size = New System.Drawing.Size(206, 20)
        Me.txtTabela.TabIndex = 1
        Me.txtTabela.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(405, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 14)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Condição de pagamento"
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.lblEndereco, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.lblCliente, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(869, 39)
        Me.TableLayoutPanel10.TabIndex = 2
        '
        'lblEndereco
        '
        Me.lblEndereco.AutoSize = True
        Me.lblEndereco.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblEndereco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndereco.Location = New System.Drawing.Point(813, 21)
        Me.lblEndereco.Name = "lblEndereco"
        Me.lblEndereco.Size = New System.Drawing.Size(53, 18)
        Me.lblEndereco.TabIndex = 1
        Me.lblEndereco.Text = "Endereço"
        Me.lblEndereco.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblCliente
        '
        Me.lblCliente.AutoSize = True
        Me.lblCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.ForeColor = System.Drawing.Color.Navy
        Me.lblCliente.Location = New System.Drawing.Point(3, 0)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(863, 21)
        Me.lblCliente.TabIndex = 0
        Me.lblCliente.Text = "Label1"
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.txtnroPedidope, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.80899!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.85393!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.33708!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(149, 89)
        Me.TableLayoutPanel5.TabIndex = 2
        '
        'txtnroPedidope
        '
        Me.txtnroPedidope.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtnroPedidope.Location = New System.Drawing.Point(3, 64)
        Me.txtnroPedidope.Name = "txtnroPedidope"
        Me.txtnroPedidope.ReadOnly = True
        Me.txtnroPedidope.Size = New System.Drawing.Size(143, 20)
        Me.txtnroPedidope.TabIndex = 3
        Me.txtnroPedidope.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Número do Pedido."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblValorUnitario, Me.lblValorUnitarioST, Me.Spring, Me.lblValorPedido, Me.lblValorST, Me.lblDescontos, Me.lblVlFaturados})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 517)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1042, 20)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblValorUnitario
        '
        Me.lblValorUnitario.Font = New System.Drawing.Font("Segoe UI", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorUnitario.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblValorUnitario.Name = "lblValorUnitario"
        Me.lblValorUnitario.Size = New System.Drawing.Size(137, 15)
        Me.lblValorUnitario.Text = "Valor Unitario: R$ 0,00"
        '
        'lblValorUnitarioST
        '
        Me.lblValorUnitarioST.Font = New System.Drawing.Font("Segoe UI", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorUnitarioST.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblValorUnitarioST.Name = "lblValorUnitarioST"
        Me.lblValorUnitarioST.Size = New System.Drawing.Size(178, 15)
        Me.lblValorUnitarioST.Text = "Valor unitario com ST: R$ 0,00"
        '
        'Spring
        '
        Me.Spring.Name = "Spring"
        Me.Spring.Size = New System.Drawing.Size(231, 15)
        Me.Spring.Spring = True
        '
        'lblValorPedido
        '
        Me.lblValorPedido.Font = New System.Drawing.Font("Segoe UI", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPedido.ForeColor = System.Drawing.Color.Navy
        Me.lblValorPedido.Name = "lblValorPedido"
        Me.lblValorPedido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblValorPedido.Size = New System.Drawing.Size(127, 15)
        Me.lblValorPedido.Text = "Valor pedido: R$ 0,00"
        '
        'lblValorST
        '
        Me.lblValorST.Font = New System.Drawing.Font("Segoe UI", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorST.ForeColor = System.Drawing.Color.Navy
        Me.lblValorST.Name = "lblValorST"
        Me.lblValorST.Size = New System.Drawing.Size(102, 15)
        Me.lblValorST.Text = "Valor ST: R$ 0,00"
        '
        'lblDescontos
        '
        Me.lblDescontos.Font = New System.Drawing.Font("Segoe UI", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescontos.ForeColor = System.Drawing.Color.Navy
        Me.lblDescontos.Name = "lblDescontos"
        Me.lblDescontos.Size = New System.Drawing.Size(112, 15)
        Me.lblDescontos.Text = "Descontos: R$ 0,00"
        '
        'lblVlFaturados
        '
        Me.lblVlFaturados.Font = New System.Drawing.Font("Segoe UI", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVlFaturados.ForeColor = System.Drawing.Color.Navy
        Me.lblVlFaturados.Name = "lblVlFaturados"
        Me.lblVlFaturados.Size = New System.Drawing.Size(140, 15)
        Me.lblVlFaturados.Text = "Valor Faturado: R$ 0,00"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.18147!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.txtObservações, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 474)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.5!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1036, 40)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Observações do pedido"
        '
        'txtObservações
        '
        Me.txtObservações.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObservações.Location = New System.Drawing.Point(3, 18)
        Me.txtObservações.Multiline = True
        Me.txtObservações.Name = "txtObservações"
        Me.txtObservações.ReadOnly = True
        Me.txtObservações.Size = New System.Drawing.Size(1030, 19)
        Me.txtObservações.TabIndex = 3
        Me.txtObservações.TabStop = False
        '
        'frmPedidosDivergencias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1042, 537)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPedidosDivergencias"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quantidades Atendidas."
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dtgvProdutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtCondiçãodePagamento As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFormadePagamento As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTabela As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblEndereco As System.Windows.Forms.Label
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dtgvProdutos As System.Windows.Forms.DataGridView
    Friend WithEvents lblValorUnitarioST As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Spring As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblValorPedido As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblValorST As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblDescontos As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblVlFaturados As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblValorUnitario As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtnroPedidope As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cod_produto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_familia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents espec_detalhada_prod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descricao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dt_inclusao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_fornec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents categoria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_barras As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qtde_est As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents promocionado As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colCasadinha As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents qtd_embvenda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tp_embalagem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlBruto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlDesconto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlLiquido As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qtde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qtda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valorfaturar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtObservações As System.Windows.Forms.TextBox
End Class
