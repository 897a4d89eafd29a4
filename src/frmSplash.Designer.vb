<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplash))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.MensagemSistemaL = New System.Windows.Forms.Label()
        Me.MensagemSistemaP = New System.Windows.Forms.Panel()
        Me.MensagemSistemaP.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 260)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(427, 26)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 0
        Me.ProgressBar1.Value = 100
        '
        'MensagemSistemaL
        '
        Me.MensagemSistemaL.BackColor = System.Drawing.Color.Transparent
        Me.MensagemSistemaL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MensagemSistemaL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MensagemSistemaL.Location = New System.Drawing.Point(0, 0)
        Me.MensagemSistemaL.Name = "MensagemSistemaL"
        Me.MensagemSistemaL.Padding = New System.Windows.Forms.Padding(20)
        Me.MensagemSistemaL.Size = New System.Drawing.Size(427, 257)
        Me.MensagemSistemaL.TabIndex = 0
        Me.MensagemSistemaL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MensagemSistemaP
        '
        Me.MensagemSistemaP.BackColor = System.Drawing.Color.Transparent
        Me.MensagemSistemaP.BackgroundImage = My.Resources.Resources.transparencia
        Me.MensagemSistemaP.Controls.Add(Me.MensagemSistemaL)
        Me.MensagemSistemaP.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.MensagemSistemaP.Dock = System.Windows.Forms.DockStyle.Top
        Me.MensagemSistemaP.Location = New System.Drawing.Point(0, 0)
        Me.MensagemSistemaP.Name = "MensagemSistemaP"
        Me.MensagemSistemaP.Size = New System.Drawing.Size(427, 257)
        Me.MensagemSistemaP.TabIndex = 1
        Me.MensagemSistemaP.Visible = False
        '
        'frmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Splash_padrão
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(427, 286)
        Me.Controls.Add(Me.MensagemSistemaP)
        Me.Controls.Add(Me.ProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inicializando..."
        Me.MensagemSistemaP.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Private WithEvents MensagemSistemaL As System.Windows.Forms.Label
    Private WithEvents MensagemSistemaP As System.Windows.Forms.Panel
End Class
