<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCasadinha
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
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dtgvCasadinhaPro = New System.Windows.Forms.DataGridView()
        Me.Cod_Produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtdEmbVenda_pro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quantidadepro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblInformativoPro = New System.Windows.Forms.Label()
        Me.lblInformativoPre = New System.Windows.Forms.Label()
        Me.dtgvCasadinhaPre = New System.Windows.Forms.DataGridView()
        Me.cod_bonif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod_produtopre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descricaopre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtd_embvenda_pre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quantidadepre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dtgvCasadinhaPro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgvCasadinhaPre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtgvCasadinhaPro
        '
        Me.dtgvCasadinhaPro.AllowUserToAddRows = False
        Me.dtgvCasadinhaPro.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dtgvCasadinhaPro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dtgvCasadinhaPro.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dtgvCasadinhaPro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dtgvCasadinhaPro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgvCasadinhaPro.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cod_Produto, Me.descricao, Me.qtdEmbVenda_pro, Me.quantidadepro})
        Me.dtgvCasadinhaPro.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dtgvCasadinhaPro.Location = New System.Drawing.Point(12, 61)
        Me.dtgvCasadinhaPro.MultiSelect = False
        Me.dtgvCasadinhaPro.Name = "dtgvCasadinhaPro"
        Me.dtgvCasadinhaPro.ReadOnly = True
        Me.dtgvCasadinhaPro.RowHeadersVisible = False
        Me.dtgvCasadinhaPro.RowHeadersWidth = 22
        Me.dtgvCasadinhaPro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgvCasadinhaPro.Size = New System.Drawing.Size(543, 139)
        Me.dtgvCasadinhaPro.TabIndex = 5
        '
        'Cod_Produto
        '
        Me.Cod_Produto.DataPropertyName = "cod_produto"
        Me.Cod_Produto.HeaderText = "Cod. Produto"
        Me.Cod_Produto.Name = "Cod_Produto"
        Me.Cod_Produto.ReadOnly = True
        '
        'descricao
        '
        Me.descricao.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.descricao.DataPropertyName = "descricao"
        Me.descricao.HeaderText = "Descricao"
        Me.descricao.Name = "descricao"
        Me.descricao.ReadOnly = True
        '
        'qtdEmbVenda_pro
        '
        Me.qtdEmbVenda_pro.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.qtdEmbVenda_pro.DataPropertyName = "qtd_embvenda"
        Me.qtdEmbVenda_pro.HeaderText = "Qtd. Emb."
        Me.qtdEmbVenda_pro.Name = "qtdEmbVenda_pro"
        Me.qtdEmbVenda_pro.ReadOnly = True
        Me.qtdEmbVenda_pro.Width = 79
        '
        'quantidadepro
        '
        Me.quantidadepro.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.quantidadepro.DataPropertyName = "quantidade"
        Me.quantidadepro.HeaderText = "Qtd."
        Me.quantidadepro.Name = "quantidadepro"
        Me.quantidadepro.ReadOnly = True
        Me.quantidadepro.Width = 52
        '
        'lblInformativoPro
        '
        Me.lblInformativoPro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInformativoPro.Location = New System.Drawing.Point(12, 9)
        Me.lblInformativoPro.Name = "lblInformativoPro"
        Me.lblInformativoPro.Size = New System.Drawing.Size(543, 49)
        Me.lblInformativoPro.TabIndex = 6
        Me.lblInformativoPro.Text = "Comprando qualquer um destes itens nas quantidades especificadas abaixo."
        '
        'lblInformativoPre
        '
        Me.lblInformativoPre.AutoSize = True
        Me.lblInformativoPre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInformativoPre.Location = New System.Drawing.Point(8, 203)
        Me.lblInformativoPre.Name = "lblInformativoPre"
        Me.lblInformativoPre.Size = New System.Drawing.Size(232, 20)
        Me.lblInformativoPre.TabIndex = 6
        Me.lblInformativoPre.Text = "Você Ganha o(s) iten(s) abaixo."
        '
        'dtgvCasadinhaPre
        '
        Me.dtgvCasadinhaPre.AllowUserToAddRows = False
        Me.dtgvCasadinhaPre.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dtgvCasadinhaPre.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dtgvCasadinhaPre.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dtgvCasadinhaPre.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dtgvCasadinhaPre.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgvCasadinhaPre.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod_bonif, Me.cod_produtopre, Me.descricaopre, Me.qtd_embvenda_pre, Me.quantidadepre})
        Me.dtgvCasadinhaPre.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dtgvCasadinhaPre.Location = New System.Drawing.Point(12, 226)
        Me.dtgvCasadinhaPre.MultiSelect = False
        Me.dtgvCasadinhaPre.Name = "dtgvCasadinhaPre"
        Me.dtgvCasadinhaPre.ReadOnly = True
        Me.dtgvCasadinhaPre.RowHeadersVisible = False
        Me.dtgvCasadinhaPre.RowHeadersWidth = 22
        Me.dtgvCasadinhaPre.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgvCasadinhaPre.Size = New System.Drawing.Size(543, 70)
        Me.dtgvCasadinhaPre.TabIndex = 5
        '
        'cod_bonif
        '
        Me.cod_bonif.DataPropertyName = "cod_bonif"
        Me.cod_bonif.HeaderText = "Cod. Bonificação"
        Me.cod_bonif.Name = "cod_bonif"
        Me.cod_bonif.ReadOnly = True
        Me.cod_bonif.Visible = False
        '
        'cod_produtopre
        '
        Me.cod_produtopre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.cod_produtopre.DataPropertyName = "cod_produto"
        Me.cod_produtopre.HeaderText = "Cod. Produto"
        Me.cod_produtopre.Name = "cod_produtopre"
        Me.cod_produtopre.ReadOnly = True
        Me.cod_produtopre.Width = 94
        '
        'descricaopre
        '
        Me.descricaopre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.descricaopre.DataPropertyName = "descricao"
        Me.descricaopre.HeaderText = "Descrição"
        Me.descricaopre.Name = "descricaopre"
        Me.descricaopre.ReadOnly = True
        '
        'qtd_embvenda_pre
        '
        Me.qtd_embvenda_pre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.qtd_embvenda_pre.DataPropertyName = "qtd_embvenda"
        Me.qtd_embvenda_pre.HeaderText = "Qtd. Emb."
        Me.qtd_embvenda_pre.Name = "qtd_embvenda_pre"
        Me.qtd_embvenda_pre.ReadOnly = True
        Me.qtd_embvenda_pre.Width = 79
        '
        'quantidadepre
        '
        Me.quantidadepre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.quantidadepre.DataPropertyName = "quantidade"
        Me.quantidadepre.HeaderText = "Qtd."
        Me.quantidadepre.Name = "quantidadepre"
        Me.quantidadepre.ReadOnly = True
        Me.quantidadepre.Width = 52
        '
        'frmCasadinha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 308)
        Me.Controls.Add(Me.lblInformativoPre)
        Me.Controls.Add(Me.lblInformativoPro)
        Me.Controls.Add(Me.dtgvCasadinhaPre)
        Me.Controls.Add(Me.dtgvCasadinhaPro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCasadinha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Casadinhas"
        CType(Me.dtgvCasadinhaPro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgvCasadinhaPre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtgvCasadinhaPro As System.Windows.Forms.DataGridView
    Friend WithEvents lblInformativoPro As System.Windows.Forms.Label
    Friend WithEvents lblInformativoPre As System.Windows.Forms.Label
    Friend WithEvents dtgvCasadinhaPre As System.Windows.Forms.DataGridView
    Friend WithEvents Cod_Produto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descricao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qtdEmbVenda_pro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quantidadepro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_bonif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_produtopre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descricaopre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qtd_embvenda_pre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quantidadepre As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
