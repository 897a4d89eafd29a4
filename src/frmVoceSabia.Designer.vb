<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVoceSabia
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtDica = New System.Windows.Forms.TextBox()
        Me.btnAnterior = New System.Windows.Forms.Button()
        Me.btnProxima = New System.Windows.Forms.Button()
        Me.btnNãoExibir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtDica
        '
        Me.txtDica.BackColor = System.Drawing.SystemColors.Info
        Me.txtDica.Location = New System.Drawing.Point(12, 12)
        Me.txtDica.Multiline = True
        Me.txtDica.Name = "txtDica"
        Me.txtDica.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDica.Size = New System.Drawing.Size(417, 200)
        Me.txtDica.TabIndex = 0
        '
        'btnAnterior
        '
        Me.btnAnterior.Location = New System.Drawing.Point(12, 218)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(75, 23)
        Me.btnAnterior.TabIndex = 1
        Me.btnAnterior.Text = "Anterior"
        Me.btnAnterior.UseVisualStyleBackColor = True
        '
        'btnProxima
        '
        Me.btnProxima.Location = New System.Drawing.Point(93, 218)
        Me.btnProxima.Name = "btnProxima"
        Me.btnProxima.Size = New System.Drawing.Size(75, 23)
        Me.btnProxima.TabIndex = 1
        Me.btnProxima.Text = "Próxima"
        Me.btnProxima.UseVisualStyleBackColor = True
        '
        'btnNãoExibir
        '
        Me.btnNãoExibir.Location = New System.Drawing.Point(262, 218)
        Me.btnNãoExibir.Name = "btnNãoExibir"
        Me.btnNãoExibir.Size = New System.Drawing.Size(167, 23)
        Me.btnNãoExibir.TabIndex = 1
        Me.btnNãoExibir.Text = "Não exibir esta dica novamente"
        Me.btnNãoExibir.UseVisualStyleBackColor = True
        '
        'frmVoceSabia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 247)
        Me.Controls.Add(Me.btnNãoExibir)
        Me.Controls.Add(Me.btnProxima)
        Me.Controls.Add(Me.btnAnterior)
        Me.Controls.Add(Me.txtDica)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVoceSabia"
        Me.Opacity = 0.9R
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Você sabia?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtDica As System.Windows.Forms.TextBox
    Friend WithEvents btnAnterior As System.Windows.Forms.Button
    Friend WithEvents btnProxima As System.Windows.Forms.Button
    Friend WithEvents btnNãoExibir As System.Windows.Forms.Button
End Class
