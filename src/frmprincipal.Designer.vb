<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmprincipal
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmprincipal))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DigitarPedidosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GerenciarPedidosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSair = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSuporte = New System.Windows.Forms.ToolStripSplitButton()
        Me.NotasDeVersãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSincronizar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnConfigurações = New System.Windows.Forms.ToolStripButton()
        Me.btnTitulosemAberto = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblIDmaquina = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblLicença = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblWS = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblVersão = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grMensagens = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.txtposttit4 = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.txtposttit3 = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.txtposttit2 = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.txtposttit1 = New System.Windows.Forms.TextBox()
        Me.tmRetorno = New System.Windows.Forms.Timer(Me.components)
        Me.wbfuncojpg = New System.Windows.Forms.PictureBox()
        Me.ServiceController1 = New System.ServiceProcess.ServiceController()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.grMensagens.SuspendLayout()
        CType(Me.wbfuncojpg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.btnSair, Me.ToolStripSeparator1, Me.btnSuporte, Me.btnSincronizar, Me.ToolStripSeparator2, Me.btnConfigurações, Me.btnTitulosemAberto})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1020, 54)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DigitarPedidosToolStripMenuItem, Me.GerenciarPedidosToolStripMenuItem})
        Me.ToolStripButton4.Image = Global.ElnoNix.My.Resources.Resources.new_icon
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(62, 51)
        Me.ToolStripButton4.Text = "Pedidos"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton4.ToolTipText = " Opções relacionadas aos pedidos"
        '
        'DigitarPedidosToolStripMenuItem
        '
        Me.DigitarPedidosToolStripMenuItem.Name = "DigitarPedidosToolStripMenuItem"
        Me.DigitarPedidosToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.DigitarPedidosToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DigitarPedidosToolStripMenuItem.Text = "Digitar Pedidos"
        Me.DigitarPedidosToolStripMenuItem.ToolTipText = "Digitar Pedidos"
        '
        'GerenciarPedidosToolStripMenuItem
        '
        Me.GerenciarPedidosToolStripMenuItem.Name = "GerenciarPedidosToolStripMenuItem"
        Me.GerenciarPedidosToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.GerenciarPedidosToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.GerenciarPedidosToolStripMenuItem.Text = "Gerenciar Pedidos"
        Me.GerenciarPedidosToolStripMenuItem.ToolTipText = "Gerenciar os pedidos digitados"
        '
        'btnSair
        '
        Me.btnSair.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSair.Image = Global.ElnoNix.My.Resources.Resources.gnome_session_logout_321
        Me.btnSair.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(119, 51)
        Me.btnSair.Text = "Sair do sistema - F12"
        Me.btnSair.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSair.ToolTipText = "Finalizar o sistema de pedidos."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 54)
        '
        'btnSuporte
        '
        Me.btnSuporte.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSuporte.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotasDeVersãoToolStripMenuItem})
        Me.btnSuporte.Image = Global.ElnoNix.My.Resources.Resources.help
        Me.btnSuporte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSuporte.Name = "btnSuporte"
        Me.btnSuporte.Size = New System.Drawing.Size(87, 51)
        Me.btnSuporte.Text = "Suporte - F1"
        Me.btnSuporte.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSuporte.ToolTipText = "Utilizado para enviar informações a VALBERA sobre o atual estado do sistema."
        '
        'NotasDeVersãoToolStripMenuItem
        '
        Me.NotasDeVersãoToolStripMenuItem.Name = "NotasDeVersãoToolStripMenuItem"
        Me.NotasDeVersãoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.NotasDeVersãoToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.NotasDeVersãoToolStripMenuItem.Text = "Notas de Versão"
        '
        'btnSincronizar
        '
        Me.btnSincronizar.Image = Global.ElnoNix.My.Resources.Resources._26_iSync
        Me.btnSincronizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSincronizar.Name = "btnSincronizar"
        Me.btnSincronizar.Size = New System.Drawing.Size(92, 51)
        Me.btnSincronizar.Text = "Sincronizar - F4"
        Me.btnSincronizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSincronizar.ToolTipText = "Atualizar itens, valores e transmitir pedidos."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 54)
        '
        'btnConfigurações
        '
        Me.btnConfigurações.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnConfigurações.Image = Global.ElnoNix.My.Resources.Resources.configure_32
        Me.btnConfigurações.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConfigurações.Name = "btnConfigurações"
        Me.btnConfigurações.Size = New System.Drawing.Size(111, 51)
        Me.btnConfigurações.Text = "Configurações - F6"
        Me.btnConfigurações.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnConfigurações.ToolTipText = "Modificar configurações do sistema"
        '
        'btnTitulosemAberto
        '
        Me.btnTitulosemAberto.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnTitulosemAberto.Image = Global.ElnoNix.My.Resources.Resources.barcode_128
        Me.btnTitulosemAberto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTitulosemAberto.Name = "btnTitulosemAberto"
        Me.btnTitulosemAberto.Size = New System.Drawing.Size(127, 51)
        Me.btnTitulosemAberto.Text = "Títulos em aberto - F5"
        Me.btnTitulosemAberto.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnTitulosemAberto.ToolTipText = "Exibir titulos em aberto."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblIDmaquina, Me.LblLicença, Me.ToolStripStatusLabel3, Me.lblWS, Me.lblVersão})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 672)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1020, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblIDmaquina
        '
        Me.lblIDmaquina.Name = "lblIDmaquina"
        Me.lblIDmaquina.Size = New System.Drawing.Size(98, 17)
        Me.lblIDmaquina.Text = "Id desta maquina"
        '
        'LblLicença
        '
        Me.LblLicença.Name = "LblLicença"
        Me.LblLicença.Size = New System.Drawing.Size(77, 17)
        Me.LblLicença.Text = "Licença Ativa"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(651, 17)
        Me.ToolStripStatusLabel3.Spring = True
        '
        'lblWS
        '
        Me.lblWS.Name = "lblWS"
        Me.lblWS.Size = New System.Drawing.Size(137, 17)
        Me.lblWS.Text = "Endereço do WebService"
        '
        'lblVersão
        '
        Me.lblVersão.Name = "lblVersão"
        Me.lblVersão.Size = New System.Drawing.Size(42, 17)
        Me.lblVersão.Text = "Versão"
        '
        'grMensagens
        '
        Me.grMensagens.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.grMensagens.Controls.Add(Me.RadioButton4)
        Me.grMensagens.Controls.Add(Me.txtposttit4)
        Me.grMensagens.Controls.Add(Me.RadioButton3)
        Me.grMensagens.Controls.Add(Me.txtposttit3)
        Me.grMensagens.Controls.Add(Me.RadioButton2)
        Me.grMensagens.Controls.Add(Me.txtposttit2)
        Me.grMensagens.Controls.Add(Me.RadioButton1)
        Me.grMensagens.Controls.Add(Me.txtposttit1)
        Me.grMensagens.Dock = System.Windows.Forms.DockStyle.Right
        Me.grMensagens.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grMensagens.Location = New System.Drawing.Point(898, 54)
        Me.grMensagens.Name = "grMensagens"
        Me.grMensagens.Size = New System.Drawing.Size(122, 618)
        Me.grMensagens.TabIndex = 4
        Me.grMensagens.TabStop = False
        Me.grMensagens.Text = "Mensagens"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.Location = New System.Drawing.Point(9, 498)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton4.TabIndex = 7
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'txtposttit4
        '
        Me.txtposttit4.BackColor = System.Drawing.SystemColors.Info
        Me.txtposttit4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtposttit4.Location = New System.Drawing.Point(6, 494)
        Me.txtposttit4.Multiline = True
        Me.txtposttit4.Name = "txtposttit4"
        Me.txtposttit4.ReadOnly = True
        Me.txtposttit4.Size = New System.Drawing.Size(110, 118)
        Me.txtposttit4.TabIndex = 6
        Me.txtposttit4.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.Location = New System.Drawing.Point(9, 336)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton3.TabIndex = 5
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'txtposttit3
        '
        Me.txtposttit3.BackColor = System.Drawing.SystemColors.Info
        Me.txtposttit3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtposttit3.Location = New System.Drawing.Point(6, 332)
        Me.txtposttit3.Multiline = True
        Me.txtposttit3.Name = "txtposttit3"
        Me.txtposttit3.ReadOnly = True
        Me.txtposttit3.Size = New System.Drawing.Size(110, 118)
        Me.txtposttit3.TabIndex = 4
        Me.txtposttit3.TabStop = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(8, 180)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'txtposttit2
        '
        Me.txtposttit2.BackColor = System.Drawing.SystemColors.Info
        Me.txtposttit2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtposttit2.Location = New System.Drawing.Point(5, 176)
        Me.txtposttit2.Multiline = True
        Me.txtposttit2.Name = "txtposttit2"
        Me.txtposttit2.ReadOnly = True
        Me.txtposttit2.Size = New System.Drawing.Size(110, 118)
        Me.txtposttit2.TabIndex = 2
        Me.txtposttit2.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(8, 21)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'txtposttit1
        '
        Me.txtposttit1.BackColor = System.Drawing.SystemColors.Info
        Me.txtposttit1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtposttit1.Location = New System.Drawing.Point(5, 17)
        Me.txtposttit1.Multiline = True
        Me.txtposttit1.Name = "txtposttit1"
        Me.txtposttit1.ReadOnly = True
        Me.txtposttit1.Size = New System.Drawing.Size(110, 118)
        Me.txtposttit1.TabIndex = 0
        Me.txtposttit1.TabStop = False
        Me.txtposttit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tmRetorno
        '
        Me.tmRetorno.Interval = 60000
        '
        'wbfuncojpg
        '
        Me.wbfuncojpg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbfuncojpg.Location = New System.Drawing.Point(0, 54)
        Me.wbfuncojpg.Name = "wbfuncojpg"
        Me.wbfuncojpg.Size = New System.Drawing.Size(898, 618)
        Me.wbfuncojpg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.wbfuncojpg.TabIndex = 8
        Me.wbfuncojpg.TabStop = False
        Me.wbfuncojpg.Visible = False
        '
        'ServiceController1
        '
        Me.ServiceController1.MachineName = "estacao01.example"
        Me.ServiceController1.ServiceName = "wmiApSrv"
        '
        'frmprincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1020, 694)
        Me.Controls.Add(Me.wbfuncojpg)
        Me.Controls.Add(Me.grMensagens)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "frmprincipal"
        Me.Text = "BrivoMex Client"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.grMensagens.ResumeLayout(False)
        Me.grMensagens.PerformLayout()
        CType(Me.wbfuncojpg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnConfigurações As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnSair As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblIDmaquina As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnSincronizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents grMensagens As System.Windows.Forms.GroupBox
    Friend WithEvents txtposttit1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents txtposttit4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents txtposttit3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents txtposttit2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblVersão As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnTitulosemAberto As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DigitarPedidosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GerenciarPedidosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wbfuncojpg As System.Windows.Forms.PictureBox
    Friend WithEvents tmRetorno As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LblLicença As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblWS As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnSuporte As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents NotasDeVersãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServiceController1 As System.ServiceProcess.ServiceController

End Class
