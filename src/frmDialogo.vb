''' <summary>
''' Shows a modal message comparing an order total with a minimum and enables finishing only when
''' the total reaches it. It returns the Tag of the button that closed it, or "C" if the window
''' closed another way.
''' </summary>
Public Class frmDialogo


    Private ret As String = "C"

    Public Function oQueFazer(ByVal valormin As Decimal, ByVal valorped As Decimal)

        Me.Text = NomedoPrograma

        If valorped >= valormin Then
            lblMenssagem.Text = "O valor total do seu pedido é igual a " & FormatCurrency(valorped, 2)
            btnFinalizar.Enabled = True
        Else
            lblMenssagem.Text = "Seu pedido não atingiu o valor minimo" & vbCrLf & _
                                "O valor minimo para esta condição é " & FormatCurrency(valormin, 2) & vbCrLf & _
                                "O valor do seu pedido é " & FormatCurrency(valorped, 2)
            btnFinalizar.Enabled = False
        End If

        ret = "C"
        Me.ShowDialog()
        Return ret
    End Function

    ''' <summary>
    ''' One handler serves all four buttons, so each button's Tag decides what oQueFazer returns.
    ''' </summary>
    Private Sub btnFinalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click, btnExcluir.Click, btnFinalizar.Click, btnCancelar.Click
        ret = sender.tag
        Me.Close()
    End Sub
End Class
