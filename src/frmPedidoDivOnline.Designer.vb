<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPedidoDivOnline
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtCondiçãodePagamento = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtFormadePagamento = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTabela = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblEndereco = New System.Windows.Forms.Label()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtnroPedidope = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtgvProdutos = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTotalCL = New System.Windows.Forms.TextBox()
        Me.txtTotalCS = New System.Windows.Forms.TextBox()
        Me.txtSTCL = New System.Windows.Forms.TextBox()
        Me.txtSTCS = New System.Windows.Forms.TextBox()
        Me.txtDescontoCL = New System.Windows.Forms.TextBox()
        Me.txtDescontoCS = New System.Windows.Forms.TextBox()
        Me.txtValorCL = New System.Windows.Forms.TextBox()
        Me.txtValorCS = New System.Windows.Forms.TextBox()
        Me.cod_pedido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.licenca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtd_embvenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.divergente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.valor_cl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.valor_cs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.desconto_cl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.desconto_cs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.icmsst_cl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.icmsst_cs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.total_cl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.total_cs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.dtgvProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 93.49113!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.508876!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1160, 507)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 182.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 217.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Button1, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 477)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1154, 27)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(940, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(211, 21)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Cancelar transmissão para editar pedido"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(758, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(176, 21)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Transmitir com correções"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.dtgvProdutos, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1154, 468)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel6, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel8, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(1148, 91)
        Me.TableLayoutPanel5.TabIndex = 6
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel7, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel10, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(158, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(987, 85)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.8!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.2!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.txtCondiçãodePagamento, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.txtFormadePagamento, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label8, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.txtTabela, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 44)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 39.47368!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.52632!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(981, 38)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'txtCondiçãodePagamento
        '
        Me.txtCondiçãodePagamento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCondiçãodePagamento.Location = New System.Drawing.Point(511, 17)
        Me.txtCondiçãodePagamento.Name = "txtCondiçãodePagamento"
        Me.txtCondiçãodePagamento.ReadOnly = True
        Me.txtCondiçãodePagamento.Size = New System.Drawing.Size(467, 20)
        Me.txtCondiçãodePagamento.TabIndex = 1
        Me.txtCondiçãodePagamento.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 14)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Unidade"
        '
        'txtFormadePagamento
        '
        Me.txtFormadePagamento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFormadePagamento.Location = New System.Drawing.Point(271, 17)
        Me.txtFormadePagamento.Name = "txtFormadePagamento"
        Me.txtFormadePagamento.ReadOnly = True
        Me.txtFormadePagamento.Size = New System.Drawing.Size(234, 20)
        Me.txtFormadePagamento.TabIndex = 1
        Me.txtFormadePagamento.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(271, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 14)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Forma de pagamento"
        '
        'txtTabela
        '
        Me.txtTabela.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTabela.Location = New System.Drawing.Point(3, 17)
        Me.txtTabela.Name = "txtTabela"
        Me.txtTabela.ReadOnly = True
        Me.txtTabela.Size = New System.Drawing.Size(262, 20)
        Me.txtTabela.TabIndex = 1
        Me.txtTabela.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(511, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 14)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Condição de pagamento"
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
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(981, 35)
        Me.TableLayoutPanel10.TabIndex = 2
        '
        'lblEndereco
        '
        Me.lblEndereco.AutoSize = True
        Me.lblEndereco.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblEndereco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndereco.Location = New System.Drawing.Point(925, 19)
        Me.lblEndereco.Name = "lblEndereco"
        Me.lblEndereco.Size = New System.Drawing.Size(53, 16)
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
        Me.lblCliente.Size = New System.Drawing.Size(975, 19)
        Me.lblCliente.TabIndex = 0
        Me.lblCliente.Text = "Label1"
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.txtnroPedidope, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label10, 0, 1)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 3
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.80899!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.85393!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.33708!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(149, 85)
        Me.TableLayoutPanel8.TabIndex = 2
        '
        'txtnroPedidope
        '
        Me.txtnroPedidope.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtnroPedidope.Location = New System.Drawing.Point(3, 61)
        Me.txtnroPedidope.Name = "txtnroPedidope"
        Me.txtnroPedidope.ReadOnly = True
        Me.txtnroPedidope.Size = New System.Drawing.Size(143, 20)
        Me.txtnroPedidope.TabIndex = 3
        Me.txtnroPedidope.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Número do Pedido."
        '
        'dtgvProdutos
        '
        Me.dtgvProdutos.AllowUserToAddRows = False
        Me.dtgvProdutos.AllowUserToDeleteRows = False
        Me.dtgvProdutos.AllowUserToResizeColumns = False
        Me.dtgvProdutos.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.dtgvProdutos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dtgvProdutos.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dtgvProdutos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dtgvProdutos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgvProdutos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dtgvProdutos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgvProdutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod_pedido, Me.licenca, Me.cod_produto, Me.descricao, Me.qtd_embvenda, Me.qtde, Me.divergente, Me.valor_cl, Me.valor_cs, Me.desconto_cl, Me.desconto_cs, Me.icmsst_cl, Me.icmsst_cs, Me.total_cl, Me.total_cs})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgvProdutos.DefaultCellStyle = DataGridViewCellStyle3
        Me.dtgvProdutos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgvProdutos.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dtgvProdutos.Location = New System.Drawing.Point(3, 100)
        Me.dtgvProdutos.MultiSelect = False
        Me.dtgvProdutos.Name = "dtgvProdutos"
        Me.dtgvProdutos.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgvProdutos.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dtgvProdutos.RowHeadersWidth = 22
        Me.dtgvProdutos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgvProdutos.Size = New System.Drawing.Size(1148, 291)
        Me.dtgvProdutos.TabIndex = 4
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 5
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 138.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 107.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtTotalCL, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.txtTotalCS, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.txtSTCL, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.txtSTCS, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.txtDescontoCL, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.txtDescontoCS, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.txtValorCL, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.txtValorCS, 1, 2)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 397)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1148, 68)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(574, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Valor Correto do item"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(573, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Valor anterior do item"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(763, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Valor"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(879, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Desconto"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1011, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "S.T."
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1114, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Total"
        '
        'txtTotalCL
        '
        Me.txtTotalCL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalCL.ForeColor = System.Drawing.Color.DarkOrange
        Me.txtTotalCL.Location = New System.Drawing.Point(1044, 25)
        Me.txtTotalCL.Name = "txtTotalCL"
        Me.txtTotalCL.ReadOnly = True
        Me.txtTotalCL.Size = New System.Drawing.Size(101, 20)
        Me.txtTotalCL.TabIndex = 1
        Me.txtTotalCL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalCS
        '
        Me.txtTotalCS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalCS.ForeColor = System.Drawing.Color.DarkKhaki
        Me.txtTotalCS.Location = New System.Drawing.Point(1044, 48)
        Me.txtTotalCS.Name = "txtTotalCS"
        Me.txtTotalCS.ReadOnly = True
        Me.txtTotalCS.Size = New System.Drawing.Size(101, 20)
        Me.txtTotalCS.TabIndex = 1
        Me.txtTotalCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSTCL
        '
        Me.txtSTCL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSTCL.ForeColor = System.Drawing.Color.DarkOrange
        Me.txtSTCL.Location = New System.Drawing.Point(938, 25)
        Me.txtSTCL.Name = "txtSTCL"
        Me.txtSTCL.ReadOnly = True
        Me.txtSTCL.Size = New System.Drawing.Size(100, 20)
        Me.txtSTCL.TabIndex = 1
        Me.txtSTCL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSTCS
        '
        Me.txtSTCS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSTCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSTCS.ForeColor = System.Drawing.Color.DarkKhaki
        Me.txtSTCS.Location = New System.Drawing.Point(938, 48)
        Me.txtSTCS.Name = "txtSTCS"
        Me.txtSTCS.ReadOnly = True
        Me.txtSTCS.Size = New System.Drawing.Size(100, 20)
        Me.txtSTCS.TabIndex = 1
        Me.txtSTCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDescontoCL
        '
        Me.txtDescontoCL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescontoCL.ForeColor = System.Drawing.Color.DarkOrange
        Me.txtDescontoCL.Location = New System.Drawing.Point(800, 25)
        Me.txtDescontoCL.Name = "txtDescontoCL"
        Me.txtDescontoCL.ReadOnly = True
        Me.txtDescontoCL.Size = New System.Drawing.Size(132, 20)
        Me.txtDescontoCL.TabIndex = 1
        Me.txtDescontoCL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDescontoCS
        '
        Me.txtDescontoCS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescontoCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescontoCS.ForeColor = System.Drawing.Color.DarkKhaki
        Me.txtDescontoCS.Location = New System.Drawing.Point(800, 48)
        Me.txtDescontoCS.Name = "txtDescontoCS"
        Me.txtDescontoCS.ReadOnly = True
        Me.txtDescontoCS.Size = New System.Drawing.Size(132, 20)
        Me.txtDescontoCS.TabIndex = 1
        Me.txtDescontoCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorCL
        '
        Me.txtValorCL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtValorCL.ForeColor = System.Drawing.Color.DarkOrange
        Me.txtValorCL.Location = New System.Drawing.Point(685, 25)
        Me.txtValorCL.Name = "txtValorCL"
        Me.txtValorCL.ReadOnly = True
        Me.txtValorCL.Size = New System.Drawing.Size(109, 20)
        Me.txtValorCL.TabIndex = 1
        Me.txtValorCL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorCS
        '
        Me.txtValorCS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtValorCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorCS.ForeColor = System.Drawing.Color.DarkKhaki
        Me.txtValorCS.Location = New System.Drawing.Point(685, 48)
        Me.txtValorCS.Name = "txtValorCS"
        Me.txtValorCS.ReadOnly = True
        Me.txtValorCS.Size = New System.Drawing.Size(109, 20)
        Me.txtValorCS.TabIndex = 1
        Me.txtValorCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cod_pedido
        '
        Me.cod_pedido.DataPropertyName = "cod_pedido"
        Me.cod_pedido.HeaderText = "Cod. Pedido"
        Me.cod_pedido.Name = "cod_pedido"
        Me.cod_pedido.ReadOnly = True
        Me.cod_pedido.Visible = False
        '
        'licenca
        '
        Me.licenca.DataPropertyName = "licenca"
        Me.licenca.HeaderText = "licenca"
        Me.licenca.Name = "licenca"
        Me.licenca.ReadOnly = True
        Me.licenca.Visible = False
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
        'descricao
        '
        Me.descricao.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.descricao.DataPropertyName = "produto"
        Me.descricao.HeaderText = "Descrição"
        Me.descricao.Name = "descricao"
        Me.descricao.ReadOnly = True
        Me.descricao.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.descricao.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'qtd_embvenda
        '
        Me.qtd_embvenda.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.qtd_embvenda.DataPropertyName = "qtdembalagem"
        Me.qtd_embvenda.HeaderText = "Qtde. na Caixa"
        Me.qtd_embvenda.Name = "qtd_embvenda"
        Me.qtd_embvenda.ReadOnly = True
        Me.qtd_embvenda.Width = 102
        '
        'qtde
        '
        Me.qtde.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.qtde.DataPropertyName = "quantidadesolicitada"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.NullValue = "0"
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Wheat
        Me.qtde.DefaultCellStyle = DataGridViewCellStyle5
        Me.qtde.HeaderText = "Qtd. Solicitada"
        Me.qtde.Name = "qtde"
        Me.qtde.ReadOnly = True
        Me.qtde.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.qtde.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.qtde.Width = 82
        '
        'divergente
        '
        Me.divergente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.divergente.DataPropertyName = "divergente"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = "R$ 0,00"
        Me.divergente.DefaultCellStyle = DataGridViewCellStyle6
        Me.divergente.HeaderText = "Divergente"
        Me.divergente.Name = "divergente"
        Me.divergente.ReadOnly = True
        Me.divergente.Visible = False
        Me.divergente.Width = 84
        '
        'valor_cl
        '
        Me.valor_cl.DataPropertyName = "valor_cl"
        Me.valor_cl.HeaderText = "valor_cl"
        Me.valor_cl.Name = "valor_cl"
        Me.valor_cl.ReadOnly = True
        Me.valor_cl.Visible = False
        '
        'valor_cs
        '
        Me.valor_cs.DataPropertyName = "valor_cs"
        Me.valor_cs.HeaderText = "valor_cs"
        Me.valor_cs.Name = "valor_cs"
        Me.valor_cs.ReadOnly = True
        Me.valor_cs.Visible = False
        '
        'desconto_cl
        '
        Me.desconto_cl.DataPropertyName = "desconto_cl"
        Me.desconto_cl.HeaderText = "desconto_cl"
        Me.desconto_cl.Name = "desconto_cl"
        Me.desconto_cl.ReadOnly = True
        Me.desconto_cl.Visible = False
        '
        'desconto_cs
        '
        Me.desconto_cs.DataPropertyName = "desconto_cs"
        Me.desconto_cs.HeaderText = "desconto_cs"
        Me.desconto_cs.Name = "desconto_cs"
        Me.desconto_cs.ReadOnly = True
        Me.desconto_cs.Visible = False
        '
        'icmsst_cl
        '
        Me.icmsst_cl.DataPropertyName = "icmsst_cl"
        Me.icmsst_cl.HeaderText = "icmsst_cl"
        Me.icmsst_cl.Name = "icmsst_cl"
        Me.icmsst_cl.ReadOnly = True
        Me.icmsst_cl.Visible = False
        '
        'icmsst_cs
        '
        Me.icmsst_cs.DataPropertyName = "icmsst_cs"
        Me.icmsst_cs.HeaderText = "icmsst_cs"
        Me.icmsst_cs.Name = "icmsst_cs"
        Me.icmsst_cs.ReadOnly = True
        Me.icmsst_cs.Visible = False
        '
        'total_cl
        '
        Me.total_cl.DataPropertyName = "total_cl"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = "0"
        Me.total_cl.DefaultCellStyle = DataGridViewCellStyle7
        Me.total_cl.HeaderText = "Valor Transmitido"
        Me.total_cl.Name = "total_cl"
        Me.total_cl.ReadOnly = True
        Me.total_cl.ToolTipText = "Este é o valor desatualizado que se econtra em sua base local."
        '
        'total_cs
        '
        Me.total_cs.DataPropertyName = "total_cs"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.NullValue = "0"
        Me.total_cs.DefaultCellStyle = DataGridViewCellStyle8
        Me.total_cs.HeaderText = "Valor Atualizado"
        Me.total_cs.Name = "total_cs"
        Me.total_cs.ReadOnly = True
        Me.total_cs.ToolTipText = "Se aceito este será o valor acatado no pedido."
        '
        'frmPedidoDivOnline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1160, 507)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPedidoDivOnline"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preços Atualizados"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.dtgvProdutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dtgvProdutos As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTotalCL As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalCS As System.Windows.Forms.TextBox
    Friend WithEvents txtSTCL As System.Windows.Forms.TextBox
    Friend WithEvents txtSTCS As System.Windows.Forms.TextBox
    Friend WithEvents txtDescontoCL As System.Windows.Forms.TextBox
    Friend WithEvents txtDescontoCS As System.Windows.Forms.TextBox
    Friend WithEvents txtValorCL As System.Windows.Forms.TextBox
    Friend WithEvents txtValorCS As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtCondiçãodePagamento As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFormadePagamento As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTabela As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblEndereco As System.Windows.Forms.Label
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtnroPedidope As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cod_pedido As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents licenca As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_produto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descricao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qtd_embvenda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qtde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents divergente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valor_cl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valor_cs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents desconto_cl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents desconto_cs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents icmsst_cl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents icmsst_cs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents total_cl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents total_cs As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
