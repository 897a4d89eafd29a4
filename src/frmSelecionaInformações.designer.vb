<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelecionaInformações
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnconfirmar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboCliente = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboTabela = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboFormadePagamento = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboCondiçãodePagamento = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboSegmentos = New System.Windows.Forms.ComboBox()
        Me.chkPadrão = New System.Windows.Forms.CheckBox()
        Me.lblEndereço = New System.Windows.Forms.Label()
        Me.txtDescricaoCondicao = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(339, 261)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Cancelar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnconfirmar
        '
        Me.btnconfirmar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnconfirmar.Enabled = False
        Me.btnconfirmar.Location = New System.Drawing.Point(258, 261)
        Me.btnconfirmar.Name = "btnconfirmar"
        Me.btnconfirmar.Size = New System.Drawing.Size(75, 23)
        Me.btnconfirmar.TabIndex = 7
        Me.btnconfirmar.Text = "Confirmar"
        Me.btnconfirmar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(218, 13)
        Me.Label1.TabIndex = 999
        Me.Label1.Text = "Especificar as informações para este pedido."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 999
        Me.Label2.Text = "Razão Social"
        '
        'cboCliente
        '
        Me.cboCliente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCliente.FormattingEnabled = True
        Me.cboCliente.Location = New System.Drawing.Point(12, 46)
        Me.cboCliente.Name = "cboCliente"
        Me.cboCliente.Size = New System.Drawing.Size(402, 21)
        Me.cboCliente.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 999
        Me.Label3.Text = "Unidade"
        '
        'cboTabela
        '
        Me.cboTabela.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTabela.Enabled = False
        Me.cboTabela.FormattingEnabled = True
        Me.cboTabela.Location = New System.Drawing.Point(12, 148)
        Me.cboTabela.Name = "cboTabela"
        Me.cboTabela.Size = New System.Drawing.Size(402, 21)
        Me.cboTabela.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 13)
        Me.Label4.TabIndex = 999
        Me.Label4.Text = "Forma de pagamento"
        '
        'cboFormadePagamento
        '
        Me.cboFormadePagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormadePagamento.Enabled = False
        Me.cboFormadePagamento.FormattingEnabled = True
        Me.cboFormadePagamento.Location = New System.Drawing.Point(12, 188)
        Me.cboFormadePagamento.Name = "cboFormadePagamento"
        Me.cboFormadePagamento.Size = New System.Drawing.Size(402, 21)
        Me.cboFormadePagamento.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 212)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 13)
        Me.Label5.TabIndex = 999
        Me.Label5.Text = "Condição de pagamento"
        '
        'cboCondiçãodePagamento
        '
        Me.cboCondiçãodePagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCondiçãodePagamento.Enabled = False
        Me.cboCondiçãodePagamento.FormattingEnabled = True
        Me.cboCondiçãodePagamento.Location = New System.Drawing.Point(12, 228)
        Me.cboCondiçãodePagamento.Name = "cboCondiçãodePagamento"
        Me.cboCondiçãodePagamento.Size = New System.Drawing.Size(402, 21)
        Me.cboCondiçãodePagamento.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 999
        Me.Label6.Text = "Segmento"
        '
        'cboSegmentos
        '
        Me.cboSegmentos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSegmentos.Enabled = False
        Me.cboSegmentos.FormattingEnabled = True
        Me.cboSegmentos.Location = New System.Drawing.Point(12, 108)
        Me.cboSegmentos.Name = "cboSegmentos"
        Me.cboSegmentos.Size = New System.Drawing.Size(402, 21)
        Me.cboSegmentos.TabIndex = 2
        '
        'chkPadrão
        '
        Me.chkPadrão.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPadrão.AutoSize = True
        Me.chkPadrão.Location = New System.Drawing.Point(12, 265)
        Me.chkPadrão.Name = "chkPadrão"
        Me.chkPadrão.Size = New System.Drawing.Size(157, 17)
        Me.chkPadrão.TabIndex = 6
        Me.chkPadrão.Text = "Manter estas configurações"
        Me.chkPadrão.UseVisualStyleBackColor = True
        '
        'lblEndereço
        '
        Me.lblEndereço.AutoSize = True
        Me.lblEndereço.Location = New System.Drawing.Point(9, 70)
        Me.lblEndereço.Name = "lblEndereço"
        Me.lblEndereço.Size = New System.Drawing.Size(53, 13)
        Me.lblEndereço.TabIndex = 999
        Me.lblEndereço.Text = "Endereço"
        '
        'txtDescricaoCondicao
        '
        Me.txtDescricaoCondicao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescricaoCondicao.BackColor = System.Drawing.SystemColors.Info
        Me.txtDescricaoCondicao.Enabled = False
        Me.txtDescricaoCondicao.Location = New System.Drawing.Point(12, 173)
        Me.txtDescricaoCondicao.Multiline = True
        Me.txtDescricaoCondicao.Name = "txtDescricaoCondicao"
        Me.txtDescricaoCondicao.Size = New System.Drawing.Size(402, 82)
        Me.txtDescricaoCondicao.TabIndex = 1000
        Me.txtDescricaoCondicao.Visible = False
        '
        'frmSelecionaInformações
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 296)
        Me.Controls.Add(Me.chkPadrão)
        Me.Controls.Add(Me.cboSegmentos)
        Me.Controls.Add(Me.cboCondiçãodePagamento)
        Me.Controls.Add(Me.cboFormadePagamento)
        Me.Controls.Add(Me.cboTabela)
        Me.Controls.Add(Me.cboCliente)
        Me.Controls.Add(Me.lblEndereço)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnconfirmar)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtDescricaoCondicao)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelecionaInformações"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selecionar Informações"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnconfirmar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboCliente As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboTabela As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboFormadePagamento As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboCondiçãodePagamento As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboSegmentos As System.Windows.Forms.ComboBox
    Friend WithEvents chkPadrão As System.Windows.Forms.CheckBox
    Friend WithEvents lblEndereço As System.Windows.Forms.Label
    Friend WithEvents txtDescricaoCondicao As System.Windows.Forms.TextBox
End Class
