<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPedidosGerenciar
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkRazaoSocial = New System.Windows.Forms.CheckBox
        Me.chkDT = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkEnviados = New System.Windows.Forms.CheckBox
        Me.chkFechados = New System.Windows.Forms.CheckBox
        Me.chkEmAberto = New System.Windows.Forms.CheckBox
        Me.dtFinal = New System.Windows.Forms.DateTimePicker
        Me.dtInicial = New System.Windows.Forms.DateTimePicker
        Me.cboClientes = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnTransmitir = New System.Windows.Forms.ToolStripButton
        Me.BtnAlterar = New System.Windows.Forms.ToolStripButton
        Me.btnFechar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnExcluir = New System.Windows.Forms.ToolStripButton
        Me.BtnVerItens = New System.Windows.Forms.ToolStripButton
        Me.btnGerarPDF = New System.Windows.Forms.ToolStripButton
        Me.btnDivergencias = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.dttransmissão = New System.Windows.Forms.ToolStripStatusLabel
        Me.lbldtTransmissão = New System.Windows.Forms.ToolStripStatusLabel
        Me.dtretorno = New System.Windows.Forms.ToolStripStatusLabel
        Me.lbldtRetorno = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.nomerepresentante = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblRepresentante = New System.Windows.Forms.ToolStripStatusLabel
        Me.scInfoPedidos = New System.Windows.Forms.SplitContainer
        Me.dtgvPedidos = New System.Windows.Forms.DataGridView
        Me.bsPedidos = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtMotivo = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.licencapg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.observacoes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cod_pedidope = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cod_maquina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cod_pedido = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.data_abertura = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dtabertura = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.notafiscal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.serienf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.data_alteração = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.data_fechamento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.data_transmissão = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.data_retorno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cod_cliente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cod_empresa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.situacaope = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.situacaope_descricao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.situacao_pedido = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.situacao_pedido_descricao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cod_formapgto = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.cod_prazo = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.cod_segmento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Total_Itens = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Valor_Total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cod_representante = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.col_preçoCorrigido = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.scInfoPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scInfoPedidos.Panel1.SuspendLayout()
        Me.scInfoPedidos.Panel2.SuspendLayout()
        Me.scInfoPedidos.SuspendLayout()
        CType(Me.dtgvPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.StatusStrip1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.scInfoPedidos, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1114, 527)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1108, 71)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkRazaoSocial)
        Me.GroupBox1.Controls.Add(Me.chkDT)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.dtFinal)
        Me.GroupBox1.Controls.Add(Me.dtInicial)
        Me.GroupBox1.Controls.Add(Me.cboClientes)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 71)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Pesquisa"
        '
        'chkRazaoSocial
        '
        Me.chkRazaoSocial.AutoSize = True
        Me.chkRazaoSocial.Location = New System.Drawing.Point(5, 17)
        Me.chkRazaoSocial.Name = "chkRazaoSocial"
        Me.chkRazaoSocial.Size = New System.Drawing.Size(128, 17)
        Me.chkRazaoSocial.TabIndex = 0
        Me.chkRazaoSocial.Text = "Filtrar por razão social"
        Me.chkRazaoSocial.UseVisualStyleBackColor = True
        '
        'chkDT
        '
        Me.chkDT.AutoSize = True
        Me.chkDT.Location = New System.Drawing.Point(376, 17)
        Me.chkDT.Name = "chkDT"
        Me.chkDT.Size = New System.Drawing.Size(150, 17)
        Me.chkDT.TabIndex = 0
        Me.chkDT.Text = "Filtrar por data de abertura"
        Me.ToolTip1.SetToolTip(Me.chkDT, "Clique aqui para ativar ou desativar o filtro por data inicial ")
        Me.chkDT.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkEnviados)
        Me.GroupBox2.Controls.Add(Me.chkFechados)
        Me.GroupBox2.Controls.Add(Me.chkEmAberto)
        Me.GroupBox2.Location = New System.Drawing.Point(578, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(255, 46)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filtrar por situação"
        '
        'chkEnviados
        '
        Me.chkEnviados.AutoSize = True
        Me.chkEnviados.Location = New System.Drawing.Point(165, 19)
        Me.chkEnviados.Name = "chkEnviados"
        Me.chkEnviados.Size = New System.Drawing.Size(85, 17)
        Me.chkEnviados.TabIndex = 0
        Me.chkEnviados.Text = "Transmitidos"
        Me.chkEnviados.UseVisualStyleBackColor = True
        '
        'chkFechados
        '
        Me.chkFechados.AutoSize = True
        Me.chkFechados.Location = New System.Drawing.Point(79, 19)
        Me.chkFechados.Name = "chkFechados"
        Me.chkFechados.Size = New System.Drawing.Size(78, 17)
        Me.chkFechados.TabIndex = 0
        Me.chkFechados.Text = "Finalizados"
        Me.chkFechados.UseVisualStyleBackColor = True
        '
        'chkEmAberto
        '
        Me.chkEmAberto.AutoSize = True
        Me.chkEmAberto.Location = New System.Drawing.Point(5, 19)
        Me.chkEmAberto.Name = "chkEmAberto"
        Me.chkEmAberto.Size = New System.Drawing.Size(68, 17)
        Me.chkEmAberto.TabIndex = 0
        Me.chkEmAberto.Text = "Editando"
        Me.chkEmAberto.UseVisualStyleBackColor = True
        '
        'dtFinal
        '
        Me.dtFinal.Enabled = False
        Me.dtFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFinal.Location = New System.Drawing.Point(477, 36)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Size = New System.Drawing.Size(95, 20)
        Me.dtFinal.TabIndex = 1
        '
        'dtInicial
        '
        Me.dtInicial.Enabled = False
        Me.dtInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtInicial.Location = New System.Drawing.Point(376, 36)
        Me.dtInicial.Name = "dtInicial"
        Me.dtInicial.Size = New System.Drawing.Size(95, 20)
        Me.dtInicial.TabIndex = 1
        '
        'cboClientes
        '
        Me.cboClientes.Enabled = False
        Me.cboClientes.FormattingEnabled = True
        Me.cboClientes.Location = New System.Drawing.Point(5, 35)
        Me.cboClientes.Name = "cboClientes"
        Me.cboClientes.Size = New System.Drawing.Size(365, 21)
        Me.cboClientes.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1108, 56)
        Me.Panel2.TabIndex = 6
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnTransmitir, Me.BtnAlterar, Me.btnFechar, Me.ToolStripSeparator1, Me.btnExcluir, Me.BtnVerItens, Me.btnGerarPDF, Me.btnDivergencias})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1108, 54)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnTransmitir
        '
        Me.btnTransmitir.Image = My.Resources.Resources.network_icon
        Me.btnTransmitir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTransmitir.Name = "btnTransmitir"
        Me.btnTransmitir.Size = New System.Drawing.Size(114, 51)
        Me.btnTransmitir.Text = "&Sincronizar Pedidos"
        Me.btnTransmitir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnTransmitir.Visible = False
        '
        'BtnAlterar
        '
        Me.BtnAlterar.Image = My.Resources.Resources.TextDocument_128
        Me.BtnAlterar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAlterar.Name = "BtnAlterar"
        Me.BtnAlterar.Size = New System.Drawing.Size(109, 51)
        Me.BtnAlterar.Text = "Alterar Pedido - F2"
        Me.BtnAlterar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnFechar
        '
        Me.btnFechar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnFechar.Image = My.Resources.Resources.Perspective_Button_Shutdown_icon
        Me.btnFechar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 51)
        Me.btnFechar.Text = "Fechar - F12"
        Me.btnFechar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnFechar.ToolTipText = "Fechar esta janela"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 54)
        '
        'btnExcluir
        '
        Me.btnExcluir.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnExcluir.Image = My.Resources.Resources.delete
        Me.btnExcluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Size = New System.Drawing.Size(113, 51)
        Me.btnExcluir.Text = "Excluir Pedido - Del"
        Me.btnExcluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BtnVerItens
        '
        Me.BtnVerItens.Image = My.Resources.Resources.Gnome_Applications_Other_48
        Me.BtnVerItens.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnVerItens.Name = "BtnVerItens"
        Me.BtnVerItens.Size = New System.Drawing.Size(78, 51)
        Me.BtnVerItens.Text = "Ver itens - F3"
        Me.BtnVerItens.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnVerItens.Visible = False
        '
        'btnGerarPDF
        '
        Me.btnGerarPDF.Image = My.Resources.Resources.Gnome_Document_Print_Preview_48
        Me.btnGerarPDF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGerarPDF.Name = "btnGerarPDF"
        Me.btnGerarPDF.Size = New System.Drawing.Size(80, 51)
        Me.btnGerarPDF.Text = "Imprimir - F4"
        Me.btnGerarPDF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnGerarPDF.ToolTipText = "Gerar PDF do pedido na pasta consulta posterior."
        Me.btnGerarPDF.Visible = False
        '
        'btnDivergencias
        '
        Me.btnDivergencias.Image = My.Resources.Resources.arrows_green
        Me.btnDivergencias.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDivergencias.Name = "btnDivergencias"
        Me.btnDivergencias.Size = New System.Drawing.Size(120, 51)
        Me.btnDivergencias.Text = "Ver Divergências - F5"
        Me.btnDivergencias.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDivergencias.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dttransmissão, Me.lbldtTransmissão, Me.dtretorno, Me.lbldtRetorno, Me.ToolStripStatusLabel1, Me.nomerepresentante, Me.lblRepresentante})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 505)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1114, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'dttransmissão
        '
        Me.dttransmissão.Name = "dttransmissão"
        Me.dttransmissão.Size = New System.Drawing.Size(121, 17)
        Me.dttransmissão.Text = "Data de Transmissão: "
        '
        'lbldtTransmissão
        '
        Me.lbldtTransmissão.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldtTransmissão.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbldtTransmissão.Name = "lbldtTransmissão"
        Me.lbldtTransmissão.Size = New System.Drawing.Size(12, 17)
        Me.lbldtTransmissão.Text = " "
        '
        'dtretorno
        '
        Me.dtretorno.Name = "dtretorno"
        Me.dtretorno.Size = New System.Drawing.Size(98, 17)
        Me.dtretorno.Text = "Data de Retorno: "
        '
        'lbldtRetorno
        '
        Me.lbldtRetorno.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldtRetorno.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbldtRetorno.Name = "lbldtRetorno"
        Me.lbldtRetorno.Size = New System.Drawing.Size(12, 17)
        Me.lbldtRetorno.Text = " "
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(756, 17)
        Me.ToolStripStatusLabel1.Spring = True
        '
        'nomerepresentante
        '
        Me.nomerepresentante.Name = "nomerepresentante"
        Me.nomerepresentante.Size = New System.Drawing.Size(88, 17)
        Me.nomerepresentante.Text = "Representante: "
        '
        'lblRepresentante
        '
        Me.lblRepresentante.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRepresentante.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblRepresentante.Name = "lblRepresentante"
        Me.lblRepresentante.Size = New System.Drawing.Size(12, 17)
        Me.lblRepresentante.Text = " "
        '
        'scInfoPedidos
        '
        Me.scInfoPedidos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scInfoPedidos.Location = New System.Drawing.Point(3, 142)
        Me.scInfoPedidos.Name = "scInfoPedidos"
        Me.scInfoPedidos.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scInfoPedidos.Panel1
        '
        Me.scInfoPedidos.Panel1.Controls.Add(Me.dtgvPedidos)
        '
        'scInfoPedidos.Panel2
        '
        Me.scInfoPedidos.Panel2.Controls.Add(Me.GroupBox3)
        Me.scInfoPedidos.Panel2Collapsed = True
        Me.scInfoPedidos.Size = New System.Drawing.Size(1108, 360)
        Me.scInfoPedidos.SplitterDistance = 265
        Me.scInfoPedidos.TabIndex = 8
        '
        'dtgvPedidos
        '
        Me.dtgvPedidos.AllowUserToAddRows = False
        Me.dtgvPedidos.AllowUserToDeleteRows = False
        Me.dtgvPedidos.AllowUserToResizeColumns = False
        Me.dtgvPedidos.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dtgvPedidos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dtgvPedidos.AutoGenerateColumns = False
        Me.dtgvPedidos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dtgvPedidos.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgvPedidos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dtgvPedidos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgvPedidos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.licencapg, Me.observacoes, Me.cod_pedidope, Me.cod_maquina, Me.cod_pedido, Me.data_abertura, Me.dtabertura, Me.notafiscal, Me.serienf, Me.data_alteração, Me.data_fechamento, Me.data_transmissão, Me.data_retorno, Me.cod_cliente, Me.cod_empresa, Me.situacaope, Me.situacaope_descricao, Me.situacao_pedido, Me.situacao_pedido_descricao, Me.cod_formapgto, Me.cod_prazo, Me.cod_segmento, Me.Total_Itens, Me.Valor_Total, Me.cod_representante, Me.col_preçoCorrigido})
        Me.dtgvPedidos.DataSource = Me.bsPedidos
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgvPedidos.DefaultCellStyle = DataGridViewCellStyle3
        Me.dtgvPedidos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgvPedidos.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dtgvPedidos.Location = New System.Drawing.Point(0, 0)
        Me.dtgvPedidos.MultiSelect = False
        Me.dtgvPedidos.Name = "dtgvPedidos"
        Me.dtgvPedidos.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgvPedidos.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dtgvPedidos.RowHeadersVisible = False
        Me.dtgvPedidos.RowHeadersWidth = 22
        Me.dtgvPedidos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgvPedidos.Size = New System.Drawing.Size(1108, 360)
        Me.dtgvPedidos.TabIndex = 5
        '
        'bsPedidos
        '
        Me.bsPedidos.AllowNew = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtMotivo)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(150, 46)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Motivo"
        '
        'txtMotivo
        '
        Me.txtMotivo.BackColor = System.Drawing.SystemColors.Info
        Me.txtMotivo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMotivo.Location = New System.Drawing.Point(3, 16)
        Me.txtMotivo.Multiline = True
        Me.txtMotivo.Name = "txtMotivo"
        Me.txtMotivo.ReadOnly = True
        Me.txtMotivo.Size = New System.Drawing.Size(144, 27)
        Me.txtMotivo.TabIndex = 0
        '
        'licencapg
        '
        Me.licencapg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.licencapg.DataPropertyName = "licenca"
        Me.licencapg.FillWeight = 50.0!
        Me.licencapg.HeaderText = "licenca"
        Me.licencapg.Name = "licencapg"
        Me.licencapg.ReadOnly = True
        Me.licencapg.Visible = False
        Me.licencapg.Width = 47
        '
        'observacoes
        '
        Me.observacoes.DataPropertyName = "observacoes"
        Me.observacoes.HeaderText = "Observação"
        Me.observacoes.Name = "observacoes"
        Me.observacoes.ReadOnly = True
        Me.observacoes.Visible = False
        '
        'cod_pedidope
        '
        Me.cod_pedidope.DataPropertyName = "cod_pedidope"
        Me.cod_pedidope.HeaderText = "cod_pedidope"
        Me.cod_pedidope.Name = "cod_pedidope"
        Me.cod_pedidope.ReadOnly = True
        Me.cod_pedidope.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cod_pedidope.Visible = False
        '
        'cod_maquina
        '
        Me.cod_maquina.DataPropertyName = "cod_maquina"
        Me.cod_maquina.HeaderText = "cod_maquina"
        Me.cod_maquina.Name = "cod_maquina"
        Me.cod_maquina.ReadOnly = True
        Me.cod_maquina.Visible = False
        '
        'cod_pedido
        '
        Me.cod_pedido.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.cod_pedido.DataPropertyName = "cod_pedido"
        Me.cod_pedido.HeaderText = "Cod. Pedido"
        Me.cod_pedido.Name = "cod_pedido"
        Me.cod_pedido.ReadOnly = True
        Me.cod_pedido.Width = 90
        '
        'data_abertura
        '
        Me.data_abertura.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.data_abertura.DataPropertyName = "data_abertura"
        Me.data_abertura.HeaderText = "Data Abertura"
        Me.data_abertura.Name = "data_abertura"
        Me.data_abertura.ReadOnly = True
        Me.data_abertura.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.data_abertura.Width = 79
        '
        'dtabertura
        '
        Me.dtabertura.DataPropertyName = "dtabertura"
        Me.dtabertura.HeaderText = "dtabertura"
        Me.dtabertura.Name = "dtabertura"
        Me.dtabertura.ReadOnly = True
        Me.dtabertura.Visible = False
        '
        'notafiscal
        '
        Me.notafiscal.DataPropertyName = "notafiscal"
        Me.notafiscal.HeaderText = "notafiscal"
        Me.notafiscal.Name = "notafiscal"
        Me.notafiscal.ReadOnly = True
        Me.notafiscal.Visible = False
        '
        'serienf
        '
        Me.serienf.DataPropertyName = "serienf"
        Me.serienf.HeaderText = "serienf"
        Me.serienf.Name = "serienf"
        Me.serienf.ReadOnly = True
        Me.serienf.Visible = False
        '
        'data_alteração
        '
        Me.data_alteração.DataPropertyName = "data_alteracao"
        Me.data_alteração.HeaderText = "Data Alteração"
        Me.data_alteração.Name = "data_alteração"
        Me.data_alteração.ReadOnly = True
        Me.data_alteração.Visible = False
        '
        'data_fechamento
        '
        Me.data_fechamento.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.data_fechamento.DataPropertyName = "data_fechamento"
        Me.data_fechamento.HeaderText = "Data Fechamento"
        Me.data_fechamento.Name = "data_fechamento"
        Me.data_fechamento.ReadOnly = True
        Me.data_fechamento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.data_fechamento.Width = 88
        '
        'data_transmissão
        '
        Me.data_transmissão.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.data_transmissão.DataPropertyName = "data_transmissao"
        Me.data_transmissão.HeaderText = "Data Transmissão"
        Me.data_transmissão.Name = "data_transmissão"
        Me.data_transmissão.ReadOnly = True
        Me.data_transmissão.Visible = False
        Me.data_transmissão.Width = 107
        '
        'data_retorno
        '
        Me.data_retorno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.data_retorno.DataPropertyName = "data_retorno"
        Me.data_retorno.HeaderText = "Data de Retorno"
        Me.data_retorno.Name = "data_retorno"
        Me.data_retorno.ReadOnly = True
        Me.data_retorno.Visible = False
        Me.data_retorno.Width = 102
        '
        'cod_cliente
        '
        Me.cod_cliente.DataPropertyName = "cod_cliente"
        Me.cod_cliente.HeaderText = "cod_cliente"
        Me.cod_cliente.Name = "cod_cliente"
        Me.cod_cliente.ReadOnly = True
        Me.cod_cliente.Visible = False
        '
        'cod_empresa
        '
        Me.cod_empresa.DataPropertyName = "cod_empresa"
        Me.cod_empresa.HeaderText = "cod_empresa"
        Me.cod_empresa.Name = "cod_empresa"
        Me.cod_empresa.ReadOnly = True
        Me.cod_empresa.Visible = False
        '
        'situacaope
        '
        Me.situacaope.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.situacaope.DataPropertyName = "situacaope"
        Me.situacaope.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.situacaope.HeaderText = "Situação P.E."
        Me.situacaope.Name = "situacaope"
        Me.situacaope.ReadOnly = True
        Me.situacaope.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'situacaope_descricao
        '
        Me.situacaope_descricao.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.situacaope_descricao.DataPropertyName = "situacaope_descricao"
        Me.situacaope_descricao.HeaderText = "Situação P.E. Descrição"
        Me.situacaope_descricao.Name = "situacaope_descricao"
        Me.situacaope_descricao.ReadOnly = True
        Me.situacaope_descricao.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.situacaope_descricao.Visible = False
        Me.situacaope_descricao.Width = 135
        '
        'situacao_pedido
        '
        Me.situacao_pedido.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.situacao_pedido.DataPropertyName = "situacao_pedido"
        Me.situacao_pedido.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.situacao_pedido.HeaderText = "Situação do pedido na VALBERA"
        Me.situacao_pedido.Name = "situacao_pedido"
        Me.situacao_pedido.ReadOnly = True
        Me.situacao_pedido.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'situacao_pedido_descricao
        '
        Me.situacao_pedido_descricao.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.situacao_pedido_descricao.DataPropertyName = "situacao_pedido_descricao"
        Me.situacao_pedido_descricao.HeaderText = "Situação do pedido na VALBERA Descrição"
        Me.situacao_pedido_descricao.Name = "situacao_pedido_descricao"
        Me.situacao_pedido_descricao.ReadOnly = True
        Me.situacao_pedido_descricao.Visible = False
        Me.situacao_pedido_descricao.Width = 130
        '
        'cod_formapgto
        '
        Me.cod_formapgto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cod_formapgto.DataPropertyName = "cod_formapgto"
        Me.cod_formapgto.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cod_formapgto.HeaderText = "Forma de pagamento"
        Me.cod_formapgto.Name = "cod_formapgto"
        Me.cod_formapgto.ReadOnly = True
        Me.cod_formapgto.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cod_formapgto.Width = 102
        '
        'cod_prazo
        '
        Me.cod_prazo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cod_prazo.DataPropertyName = "cod_prazo"
        Me.cod_prazo.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cod_prazo.HeaderText = "Condição de Pagamento"
        Me.cod_prazo.Name = "cod_prazo"
        Me.cod_prazo.ReadOnly = True
        Me.cod_prazo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cod_prazo.Width = 117
        '
        'cod_segmento
        '
        Me.cod_segmento.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cod_segmento.DataPropertyName = "cod_segmento"
        Me.cod_segmento.HeaderText = "cod_segmento"
        Me.cod_segmento.Name = "cod_segmento"
        Me.cod_segmento.ReadOnly = True
        Me.cod_segmento.Visible = False
        Me.cod_segmento.Width = 102
        '
        'Total_Itens
        '
        Me.Total_Itens.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Total_Itens.DataPropertyName = "qtdprodutos"
        Me.Total_Itens.HeaderText = "Qtd. Itens"
        Me.Total_Itens.Name = "Total_Itens"
        Me.Total_Itens.ReadOnly = True
        Me.Total_Itens.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Total_Itens.Width = 40
        '
        'Valor_Total
        '
        Me.Valor_Total.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Valor_Total.DataPropertyName = "totalliquidoret"
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = "R$ 0,00"
        Me.Valor_Total.DefaultCellStyle = DataGridViewCellStyle5
        Me.Valor_Total.HeaderText = "Valor Total"
        Me.Valor_Total.Name = "Valor_Total"
        Me.Valor_Total.ReadOnly = True
        Me.Valor_Total.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Valor_Total.Width = 58
        '
        'cod_representante
        '
        Me.cod_representante.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cod_representante.DataPropertyName = "cod_representante"
        Me.cod_representante.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cod_representante.HeaderText = "Representante"
        Me.cod_representante.Name = "cod_representante"
        Me.cod_representante.ReadOnly = True
        Me.cod_representante.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cod_representante.Visible = False
        Me.cod_representante.Width = 83
        '
        'col_preçoCorrigido
        '
        Me.col_preçoCorrigido.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.col_preçoCorrigido.DataPropertyName = "precocorrigido"
        Me.col_preçoCorrigido.FalseValue = "N"
        Me.col_preçoCorrigido.HeaderText = "Preço Corrigido"
        Me.col_preçoCorrigido.Name = "col_preçoCorrigido"
        Me.col_preçoCorrigido.ReadOnly = True
        Me.col_preçoCorrigido.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.col_preçoCorrigido.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.col_preçoCorrigido.ToolTipText = "Quando marcado indica que o pedido teve os preços corrigidos e aprovados por você" & _
            "."
        Me.col_preçoCorrigido.TrueValue = "S"
        Me.col_preçoCorrigido.Width = 50
        '
        'frmPedidosGerenciar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1114, 527)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPedidosGerenciar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gerenciar pedidos"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.scInfoPedidos.Panel1.ResumeLayout(False)
        Me.scInfoPedidos.Panel2.ResumeLayout(False)
        CType(Me.scInfoPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scInfoPedidos.ResumeLayout(False)
        CType(Me.dtgvPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkEnviados As System.Windows.Forms.CheckBox
    Friend WithEvents chkFechados As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmAberto As System.Windows.Forms.CheckBox
    Friend WithEvents dtFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtInicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClientes As System.Windows.Forms.ComboBox
    Friend WithEvents bsPedidos As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkDT As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnTransmitir As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnAlterar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnExcluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lbldtTransmissão As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbldtRetorno As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblRepresentante As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dttransmissão As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dtretorno As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents nomerepresentante As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents chkRazaoSocial As System.Windows.Forms.CheckBox
    Friend WithEvents btnFechar As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnVerItens As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnGerarPDF As System.Windows.Forms.ToolStripButton
    Friend WithEvents scInfoPedidos As System.Windows.Forms.SplitContainer
    Friend WithEvents dtgvPedidos As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMotivo As System.Windows.Forms.TextBox
    Friend WithEvents btnDivergencias As System.Windows.Forms.ToolStripButton
    Friend WithEvents licencapg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents observacoes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_pedidope As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_maquina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_pedido As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data_abertura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dtabertura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents notafiscal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serienf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data_alteração As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data_fechamento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data_transmissão As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents data_retorno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_cliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_empresa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents situacaope As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents situacaope_descricao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents situacao_pedido As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents situacao_pedido_descricao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_formapgto As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cod_prazo As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cod_segmento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total_Itens As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Valor_Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_representante As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents col_preçoCorrigido As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
