Partial Class frmPedido_Digitar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPedido_Digitar))
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtDescricaoDetalhada = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtFornecedor = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblBarCode = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCodigodeBarras = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtLiquido = New System.Windows.Forms.TextBox()
        Me.txtDesconto = New System.Windows.Forms.TextBox()
        Me.txtST = New System.Windows.Forms.TextBox()
        Me.txtBruto = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtValorUnitario = New System.Windows.Forms.TextBox()
        Me.txtValorUnitarioST = New System.Windows.Forms.TextBox()
        Me.lblVlrUnitSt = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnFechar = New System.Windows.Forms.ToolStripButton()
        Me.btnFinalizar = New System.Windows.Forms.ToolStripButton()
        Me.btnItens = New System.Windows.Forms.ToolStripButton()
        Me.btnTrocarCabeçalho = New System.Windows.Forms.ToolStripButton()
        Me.btnExibirCasadinhas = New System.Windows.Forms.ToolStripButton()
        Me.btnVerImagem = New System.Windows.Forms.ToolStripButton()
        Me.btnPesquisar = New System.Windows.Forms.ToolStripSplitButton()
        Me.btnPesquisarComeçando = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnPesquisarContendo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtPesquisar = New System.Windows.Forms.ToolStripTextBox()
        Me.cboCategorias = New System.Windows.Forms.ToolStripComboBox()
        Me.cboFiltros = New System.Windows.Forms.ToolStripComboBox()
        Me.cboFornecedores = New System.Windows.Forms.ToolStripComboBox()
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
        Me.colDescontoProgressivo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.qtd_embvenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tp_embalagem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlBruto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlDesconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vlLiquido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.valorfaturar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsProdutos = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblEstoque = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblPromocionado = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblCasadinha = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TxtQtdProdutos = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TxtQtdItens = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtPedidoMinimo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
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
        Me.txtPedido = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bgwCarregarProdutos = New System.ComponentModel.BackgroundWorker()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.dtgvProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel6)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel8)
        Me.SplitContainer2.TabStop = False
        '
        'TableLayoutPanel6
        '
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.txtDescricaoDetalhada, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label9, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.txtFornecedor, 0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.TabStop = True
        '
        'txtDescricaoDetalhada
        '
        resources.ApplyResources(Me.txtDescricaoDetalhada, "txtDescricaoDetalhada")
        Me.txtDescricaoDetalhada.Name = "txtDescricaoDetalhada"
        Me.txtDescricaoDetalhada.ReadOnly = True
        Me.txtDescricaoDetalhada.TabStop = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'txtFornecedor
        '
        resources.ApplyResources(Me.txtFornecedor, "txtFornecedor")
        Me.txtFornecedor.ForeColor = System.Drawing.Color.RoyalBlue
        Me.txtFornecedor.Name = "txtFornecedor"
        Me.ToolTip1.SetToolTip(Me.txtFornecedor, resources.GetString("txtFornecedor.ToolTip"))
        '
        'TableLayoutPanel8
        '
        resources.ApplyResources(Me.TableLayoutPanel8, "TableLayoutPanel8")
        Me.TableLayoutPanel8.Controls.Add(Me.GroupBox3, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.GroupBox2, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.GroupBox1, 1, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.TabStop = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel11)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TableLayoutPanel11
        '
        resources.ApplyResources(Me.TableLayoutPanel11, "TableLayoutPanel11")
        Me.TableLayoutPanel11.Controls.Add(Me.lblBarCode, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.lblCodigodeBarras, 0, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.TabStop = True
        '
        'lblBarCode
        '
        resources.ApplyResources(Me.lblBarCode, "lblBarCode")
        Me.lblBarCode.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lblBarCode.Name = "lblBarCode"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopiarToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'CopiarToolStripMenuItem
        '
        Me.CopiarToolStripMenuItem.Image = Global.ElnoNix.My.Resources.Resources.copy
        Me.CopiarToolStripMenuItem.Name = "CopiarToolStripMenuItem"
        resources.ApplyResources(Me.CopiarToolStripMenuItem, "CopiarToolStripMenuItem")
        '
        'lblCodigodeBarras
        '
        Me.lblCodigodeBarras.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.lblCodigodeBarras, "lblCodigodeBarras")
        Me.lblCodigodeBarras.Name = "lblCodigodeBarras"
        Me.lblCodigodeBarras.ReadOnly = True
        Me.lblCodigodeBarras.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel7)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'TableLayoutPanel7
        '
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.txtLiquido, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.txtDesconto, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.txtST, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.txtBruto, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label5, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label8, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        '
        'txtLiquido
        '
        resources.ApplyResources(Me.txtLiquido, "txtLiquido")
        Me.txtLiquido.Name = "txtLiquido"
        Me.txtLiquido.ReadOnly = True
        Me.txtLiquido.TabStop = False
        '
        'txtDesconto
        '
        resources.ApplyResources(Me.txtDesconto, "txtDesconto")
        Me.txtDesconto.Name = "txtDesconto"
        Me.txtDesconto.ReadOnly = True
        Me.txtDesconto.TabStop = False
        '
        'txtST
        '
        resources.ApplyResources(Me.txtST, "txtST")
        Me.txtST.Name = "txtST"
        Me.txtST.ReadOnly = True
        Me.txtST.TabStop = False
        '
        'txtBruto
        '
        resources.ApplyResources(Me.txtBruto, "txtBruto")
        Me.txtBruto.Name = "txtBruto"
        Me.txtBruto.ReadOnly = True
        Me.txtBruto.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel9)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TableLayoutPanel9
        '
        resources.ApplyResources(Me.TableLayoutPanel9, "TableLayoutPanel9")
        Me.TableLayoutPanel9.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.txtValorUnitario, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.txtValorUnitarioST, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.lblVlrUnitSt, 1, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'txtValorUnitario
        '
        resources.ApplyResources(Me.txtValorUnitario, "txtValorUnitario")
        Me.txtValorUnitario.Name = "txtValorUnitario"
        Me.txtValorUnitario.ReadOnly = True
        Me.txtValorUnitario.TabStop = False
        '
        'txtValorUnitarioST
        '
        resources.ApplyResources(Me.txtValorUnitarioST, "txtValorUnitarioST")
        Me.txtValorUnitarioST.Name = "txtValorUnitarioST"
        Me.txtValorUnitarioST.ReadOnly = True
        Me.txtValorUnitarioST.TabStop = False
        '
        'lblVlrUnitSt
        '
        resources.ApplyResources(Me.lblVlrUnitSt, "lblVlrUnitSt")
        Me.lblVlrUnitSt.Name = "lblVlrUnitSt"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnFechar, Me.btnFinalizar, Me.btnItens, Me.btnTrocarCabeçalho, Me.btnExibirCasadinhas, Me.btnVerImagem, Me.btnPesquisar, Me.ToolStripSeparator2, Me.txtPesquisar, Me.cboCategorias, Me.cboFiltros, Me.cboFornecedores})
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.TabStop = True
        '
        'btnFechar
        '
        Me.btnFechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnFechar.Image = Global.ElnoNix.My.Resources.Resources.Perspective_Button_Shutdown_icon
        resources.ApplyResources(Me.btnFechar, "btnFechar")
        Me.btnFechar.Name = "btnFechar"
        '
        'btnFinalizar
        '
        Me.btnFinalizar.Image = Global.ElnoNix.My.Resources.Resources.Check_321
        resources.ApplyResources(Me.btnFinalizar, "btnFinalizar")
        Me.btnFinalizar.Name = "btnFinalizar"
        '
        'btnItens
        '
        Me.btnItens.Image = Global.ElnoNix.My.Resources.Resources.Gnome_Applications_Other_48
        resources.ApplyResources(Me.btnItens, "btnItens")
        Me.btnItens.Name = "btnItens"
        '
        'btnTrocarCabeçalho
        '
        Me.btnTrocarCabeçalho.Image = Global.ElnoNix.My.Resources.Resources.TextDocument_128
        resources.ApplyResources(Me.btnTrocarCabeçalho, "btnTrocarCabeçalho")
        Me.btnTrocarCabeçalho.Name = "btnTrocarCabeçalho"
        '
        'btnExibirCasadinhas
        '
        resources.ApplyResources(Me.btnExibirCasadinhas, "btnExibirCasadinhas")
        Me.btnExibirCasadinhas.Image = Global.ElnoNix.My.Resources.Resources.Gift03_64
        Me.btnExibirCasadinhas.Name = "btnExibirCasadinhas"
        '
        'btnVerImagem
        '
        resources.ApplyResources(Me.btnVerImagem, "btnVerImagem")
        Me.btnVerImagem.Name = "btnVerImagem"
        '
        'btnPesquisar
        '
        Me.btnPesquisar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPesquisarComeçando, Me.btnPesquisarContendo})
        Me.btnPesquisar.Image = Global.ElnoNix.My.Resources.Resources.search_48
        resources.ApplyResources(Me.btnPesquisar, "btnPesquisar")
        Me.btnPesquisar.Name = "btnPesquisar"
        '
        'btnPesquisarComeçando
        '
        resources.ApplyResources(Me.btnPesquisarComeçando, "btnPesquisarComeçando")
        Me.btnPesquisarComeçando.Name = "btnPesquisarComeçando"
        '
        'btnPesquisarContendo
        '
        Me.btnPesquisarContendo.Checked = True
        Me.btnPesquisarContendo.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.btnPesquisarContendo, "btnPesquisarContendo")
        Me.btnPesquisarContendo.Name = "btnPesquisarContendo"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'txtPesquisar
        '
        Me.txtPesquisar.BackColor = System.Drawing.SystemColors.Info
        Me.txtPesquisar.CausesValidation = False
        Me.txtPesquisar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPesquisar.Name = "txtPesquisar"
        resources.ApplyResources(Me.txtPesquisar, "txtPesquisar")
        '
        'cboCategorias
        '
        resources.ApplyResources(Me.cboCategorias, "cboCategorias")
        Me.cboCategorias.BackColor = System.Drawing.SystemColors.Info
        Me.cboCategorias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategorias.Name = "cboCategorias"
        '
        'cboFiltros
        '
        resources.ApplyResources(Me.cboFiltros, "cboFiltros")
        Me.cboFiltros.BackColor = System.Drawing.SystemColors.Info
        Me.cboFiltros.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFiltros.Items.AddRange(New Object() {resources.GetString("cboFiltros.Items"), resources.GetString("cboFiltros.Items1"), resources.GetString("cboFiltros.Items2")})
        Me.cboFiltros.Name = "cboFiltros"
        '
        'cboFornecedores
        '
        Me.cboFornecedores.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboFornecedores.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboFornecedores.AutoToolTip = True
        Me.cboFornecedores.BackColor = System.Drawing.SystemColors.Info
        Me.cboFornecedores.DropDownHeight = 150
        Me.cboFornecedores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboFornecedores, "cboFornecedores")
        Me.cboFornecedores.Name = "cboFornecedores"
        '
        'dtgvProdutos
        '
        Me.dtgvProdutos.AllowUserToAddRows = False
        Me.dtgvProdutos.AllowUserToDeleteRows = False
        Me.dtgvProdutos.AllowUserToResizeColumns = False
        Me.dtgvProdutos.AllowUserToResizeRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.MenuBar
        Me.dtgvProdutos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.dtgvProdutos.AutoGenerateColumns = False
        Me.dtgvProdutos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dtgvProdutos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dtgvProdutos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgvProdutos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dtgvProdutos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgvProdutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod_produto, Me.cod_familia, Me.espec_detalhada_prod, Me.descricao, Me.dt_inclusao, Me.cod_fornec, Me.categoria, Me.cod_barras, Me.qtde_est, Me.promocionado, Me.colCasadinha, Me.colDescontoProgressivo, Me.qtd_embvenda, Me.tp_embalagem, Me.vlBruto, Me.vlDesconto, Me.vlST, Me.vlLiquido, Me.qtde, Me.valorfaturar})
        Me.dtgvProdutos.DataSource = Me.bsProdutos
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgvProdutos.DefaultCellStyle = DataGridViewCellStyle27
        resources.ApplyResources(Me.dtgvProdutos, "dtgvProdutos")
        Me.dtgvProdutos.MultiSelect = False
        Me.dtgvProdutos.Name = "dtgvProdutos"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgvProdutos.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.dtgvProdutos.RowHeadersVisible = False
        Me.dtgvProdutos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgvProdutos.StandardTab = True
        '
        'cod_produto
        '
        Me.cod_produto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cod_produto.DataPropertyName = "cod_produto"
        resources.ApplyResources(Me.cod_produto, "cod_produto")
        Me.cod_produto.Name = "cod_produto"
        Me.cod_produto.ReadOnly = True
        Me.cod_produto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cod_produto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cod_familia
        '
        Me.cod_familia.DataPropertyName = "cod_familia"
        resources.ApplyResources(Me.cod_familia, "cod_familia")
        Me.cod_familia.Name = "cod_familia"
        Me.cod_familia.ReadOnly = True
        Me.cod_familia.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'espec_detalhada_prod
        '
        Me.espec_detalhada_prod.DataPropertyName = "espec_detalhada_prod"
        resources.ApplyResources(Me.espec_detalhada_prod, "espec_detalhada_prod")
        Me.espec_detalhada_prod.Name = "espec_detalhada_prod"
        Me.espec_detalhada_prod.ReadOnly = True
        Me.espec_detalhada_prod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'descricao
        '
        Me.descricao.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.descricao.DataPropertyName = "descricao"
        resources.ApplyResources(Me.descricao, "descricao")
        Me.descricao.Name = "descricao"
        Me.descricao.ReadOnly = True
        Me.descricao.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.descricao.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dt_inclusao
        '
        Me.dt_inclusao.DataPropertyName = "dt_inclusao"
        resources.ApplyResources(Me.dt_inclusao, "dt_inclusao")
        Me.dt_inclusao.Name = "dt_inclusao"
        Me.dt_inclusao.ReadOnly = True
        Me.dt_inclusao.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cod_fornec
        '
        Me.cod_fornec.DataPropertyName = "cod_fornec"
        resources.ApplyResources(Me.cod_fornec, "cod_fornec")
        Me.cod_fornec.Name = "cod_fornec"
        Me.cod_fornec.ReadOnly = True
        Me.cod_fornec.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'categoria
        '
        Me.categoria.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.categoria.DataPropertyName = "categoria"
        resources.ApplyResources(Me.categoria, "categoria")
        Me.categoria.Name = "categoria"
        Me.categoria.ReadOnly = True
        Me.categoria.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.categoria.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cod_barras
        '
        Me.cod_barras.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cod_barras.DataPropertyName = "cod_barras"
        resources.ApplyResources(Me.cod_barras, "cod_barras")
        Me.cod_barras.Name = "cod_barras"
        Me.cod_barras.ReadOnly = True
        Me.cod_barras.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'qtde_est
        '
        Me.qtde_est.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.qtde_est.DataPropertyName = "qtde_est"
        Me.qtde_est.FalseValue = "0"
        resources.ApplyResources(Me.qtde_est, "qtde_est")
        Me.qtde_est.IndeterminateValue = "x"
        Me.qtde_est.Name = "qtde_est"
        Me.qtde_est.ReadOnly = True
        Me.qtde_est.TrueValue = ""
        '
        'promocionado
        '
        Me.promocionado.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.promocionado.DataPropertyName = "promocionado"
        Me.promocionado.FalseValue = "N"
        resources.ApplyResources(Me.promocionado, "promocionado")
        Me.promocionado.Name = "promocionado"
        Me.promocionado.ReadOnly = True
        Me.promocionado.TrueValue = "S"
        '
        'colCasadinha
        '
        Me.colCasadinha.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colCasadinha.DataPropertyName = "casadinha"
        Me.colCasadinha.FalseValue = "0"
        resources.ApplyResources(Me.colCasadinha, "colCasadinha")
        Me.colCasadinha.IndeterminateValue = "x"
        Me.colCasadinha.Name = "colCasadinha"
        Me.colCasadinha.ReadOnly = True
        Me.colCasadinha.TrueValue = ""
        '
        'colDescontoProgressivo
        '
        Me.colDescontoProgressivo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colDescontoProgressivo.DataPropertyName = "descprogressivo"
        Me.colDescontoProgressivo.FalseValue = "N"
        resources.ApplyResources(Me.colDescontoProgressivo, "colDescontoProgressivo")
        Me.colDescontoProgressivo.Name = "colDescontoProgressivo"
        Me.colDescontoProgressivo.ReadOnly = True
        Me.colDescontoProgressivo.TrueValue = "S"
        '
        'qtd_embvenda
        '
        Me.qtd_embvenda.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.qtd_embvenda.DataPropertyName = "qtd_embvenda"
        resources.ApplyResources(Me.qtd_embvenda, "qtd_embvenda")
        Me.qtd_embvenda.Name = "qtd_embvenda"
        Me.qtd_embvenda.ReadOnly = True
        Me.qtd_embvenda.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tp_embalagem
        '
        Me.tp_embalagem.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.tp_embalagem.DataPropertyName = "tp_embalagem"
        resources.ApplyResources(Me.tp_embalagem, "tp_embalagem")
        Me.tp_embalagem.Name = "tp_embalagem"
        Me.tp_embalagem.ReadOnly = True
        Me.tp_embalagem.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'vlBruto
        '
        Me.vlBruto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vlBruto.DataPropertyName = "preco"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "C2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.vlBruto.DefaultCellStyle = DataGridViewCellStyle29
        resources.ApplyResources(Me.vlBruto, "vlBruto")
        Me.vlBruto.Name = "vlBruto"
        Me.vlBruto.ReadOnly = True
        Me.vlBruto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'vlDesconto
        '
        Me.vlDesconto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vlDesconto.DataPropertyName = "desconto"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "C2"
        DataGridViewCellStyle30.NullValue = "0,00"
        Me.vlDesconto.DefaultCellStyle = DataGridViewCellStyle30
        resources.ApplyResources(Me.vlDesconto, "vlDesconto")
        Me.vlDesconto.Name = "vlDesconto"
        Me.vlDesconto.ReadOnly = True
        Me.vlDesconto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'vlST
        '
        Me.vlST.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vlST.DataPropertyName = "st"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "C2"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.vlST.DefaultCellStyle = DataGridViewCellStyle31
        resources.ApplyResources(Me.vlST, "vlST")
        Me.vlST.Name = "vlST"
        Me.vlST.ReadOnly = True
        Me.vlST.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'vlLiquido
        '
        Me.vlLiquido.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vlLiquido.DataPropertyName = "precoliquido"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "C2"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.vlLiquido.DefaultCellStyle = DataGridViewCellStyle32
        resources.ApplyResources(Me.vlLiquido, "vlLiquido")
        Me.vlLiquido.Name = "vlLiquido"
        Me.vlLiquido.ReadOnly = True
        Me.vlLiquido.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'qtde
        '
        Me.qtde.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.qtde.DataPropertyName = "qtd_solicitada"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.NullValue = "0"
        Me.qtde.DefaultCellStyle = DataGridViewCellStyle33
        resources.ApplyResources(Me.qtde, "qtde")
        Me.qtde.Name = "qtde"
        Me.qtde.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.qtde.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'valorfaturar
        '
        Me.valorfaturar.DataPropertyName = "precofaturar"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "C2"
        DataGridViewCellStyle34.NullValue = "R$ 0,00"
        Me.valorfaturar.DefaultCellStyle = DataGridViewCellStyle34
        resources.ApplyResources(Me.valorfaturar, "valorfaturar")
        Me.valorfaturar.Name = "valorfaturar"
        Me.valorfaturar.ReadOnly = True
        Me.valorfaturar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'bsProdutos
        '
        Me.bsProdutos.AllowNew = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblEstoque, Me.lblPromocionado, Me.lblCasadinha, Me.ToolStripStatusLabel1, Me.TxtQtdProdutos, Me.ToolStripStatusLabel4, Me.TxtQtdItens, Me.ToolStripStatusLabel5, Me.txtPedidoMinimo})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'lblEstoque
        '
        resources.ApplyResources(Me.lblEstoque, "lblEstoque")
        Me.lblEstoque.Image = Global.ElnoNix.My.Resources.Resources.estoque_16
        Me.lblEstoque.Name = "lblEstoque"
        '
        'lblPromocionado
        '
        resources.ApplyResources(Me.lblPromocionado, "lblPromocionado")
        Me.lblPromocionado.Image = Global.ElnoNix.My.Resources.Resources.buy_16
        Me.lblPromocionado.Name = "lblPromocionado"
        '
        'lblCasadinha
        '
        Me.lblCasadinha.Image = Global.ElnoNix.My.Resources.Resources.Gift03_16
        Me.lblCasadinha.Name = "lblCasadinha"
        resources.ApplyResources(Me.lblCasadinha, "lblCasadinha")
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        Me.ToolStripStatusLabel1.Spring = True
        '
        'TxtQtdProdutos
        '
        Me.TxtQtdProdutos.Name = "TxtQtdProdutos"
        resources.ApplyResources(Me.TxtQtdProdutos, "TxtQtdProdutos")
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        '
        'TxtQtdItens
        '
        Me.TxtQtdItens.Name = "TxtQtdItens"
        resources.ApplyResources(Me.TxtQtdItens, "TxtQtdItens")
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        resources.ApplyResources(Me.ToolStripStatusLabel5, "ToolStripStatusLabel5")
        '
        'txtPedidoMinimo
        '
        Me.txtPedidoMinimo.AutoToolTip = True
        Me.txtPedidoMinimo.Name = "txtPedidoMinimo"
        resources.ApplyResources(Me.txtPedidoMinimo, "txtPedidoMinimo")
        Me.txtPedidoMinimo.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.StatusStrip1, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.dtgvProdutos, 0, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel10, 0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.txtCondiçãodePagamento, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtFormadePagamento, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtTabela, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'txtCondiçãodePagamento
        '
        resources.ApplyResources(Me.txtCondiçãodePagamento, "txtCondiçãodePagamento")
        Me.txtCondiçãodePagamento.Name = "txtCondiçãodePagamento"
        Me.txtCondiçãodePagamento.ReadOnly = True
        Me.txtCondiçãodePagamento.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtCondiçãodePagamento, resources.GetString("txtCondiçãodePagamento.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtFormadePagamento
        '
        resources.ApplyResources(Me.txtFormadePagamento, "txtFormadePagamento")
        Me.txtFormadePagamento.Name = "txtFormadePagamento"
        Me.txtFormadePagamento.ReadOnly = True
        Me.txtFormadePagamento.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtFormadePagamento, resources.GetString("txtFormadePagamento.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'txtTabela
        '
        resources.ApplyResources(Me.txtTabela, "txtTabela")
        Me.txtTabela.Name = "txtTabela"
        Me.txtTabela.ReadOnly = True
        Me.txtTabela.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtTabela, resources.GetString("txtTabela.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TableLayoutPanel10
        '
        resources.ApplyResources(Me.TableLayoutPanel10, "TableLayoutPanel10")
        Me.TableLayoutPanel10.Controls.Add(Me.lblEndereco, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.lblCliente, 0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        '
        'lblEndereco
        '
        resources.ApplyResources(Me.lblEndereco, "lblEndereco")
        Me.lblEndereco.Name = "lblEndereco"
        '
        'lblCliente
        '
        resources.ApplyResources(Me.lblCliente, "lblCliente")
        Me.lblCliente.ForeColor = System.Drawing.Color.Navy
        Me.lblCliente.Name = "lblCliente"
        Me.ToolTip1.SetToolTip(Me.lblCliente, resources.GetString("lblCliente.ToolTip"))
        '
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.txtPedido, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'txtPedido
        '
        resources.ApplyResources(Me.txtPedido, "txtPedido")
        Me.txtPedido.Name = "txtPedido"
        Me.txtPedido.ReadOnly = True
        Me.txtPedido.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtPedido, resources.GetString("txtPedido.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 180000
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        resources.ApplyResources(Me.DataGridViewImageColumn1, "DataGridViewImageColumn1")
        Me.DataGridViewImageColumn1.Image = Global.ElnoNix.My.Resources.Resources.Gift03_16
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'bgwCarregarProdutos
        '
        Me.bgwCarregarProdutos.WorkerReportsProgress = True
        Me.bgwCarregarProdutos.WorkerSupportsCancellation = True
        '
        'frmPedido_Digitar
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "frmPedido_Digitar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.dtgvProdutos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsProdutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
