''' <summary>
''' Shows an order's header and item grid in a modal dialog and returns the user's choice as a
''' one-letter code. Divergencias fills the fields from the first row of the "Cabeçalho" table and
''' from the "Itens" table, then waits in ShowDialog until a button sets resposta and closes the
''' form. FormClosing refuses to close while resposta is empty. Selecting a grid row copies its
''' client and server amounts into currency text boxes. Rows flagged "S" in the divergente column
''' are painted light green.
''' </summary>
Public Class frmPedidoDivOnline

    ''' <summary>
    ''' Holds the answer Divergencias returns. Button2 sets "T" and Button1 sets "C". Empty means no
    ''' choice has been made yet, which FormClosing uses to block closing.
    ''' </summary>
    Private resposta As String = String.Empty

    ''' <summary>
    ''' Declared without an As clause, so the return type is Object holding the string. "Cabeçalho"
    ''' must have at least one row, or Rows(0) throws, since that access is outside any Try.
    ''' </summary>
    Public Function Divergencias(ByVal diver As DataSet, Optional ByVal ExibirBotoes As Boolean = True)
        Try
            ' A missing "Itens" table is swallowed here, which leaves the grid empty.
            dtgvProdutos.DataSource = diver.Tables.Item("Itens")
        Catch ex As Exception

        End Try
        txtnroPedidope.Text = diver.Tables.Item("Cabeçalho").Rows(0).Item("cod_pedido").ToString()
        txtTabela.Text = diver.Tables.Item("Cabeçalho").Rows(0).Item("unidade").ToString()

        ' Tries the formapgto column first and falls back to formapagamento. If neither column
        ' exists, the fallback throws.
        Try
            txtFormadePagamento.Text = diver.Tables.Item("Cabeçalho").Rows(0).Item("formapgto").ToString()
        Catch ex As Exception
            txtFormadePagamento.Text = diver.Tables.Item("Cabeçalho").Rows(0).Item("formapagamento").ToString()
        End Try


        txtCondiçãodePagamento.Text = diver.Tables.Item("Cabeçalho").Rows(0).Item("condicao").ToString()
        lblCliente.Text = diver.Tables.Item("Cabeçalho").Rows(0).Item("cliente").ToString()
        lblEndereco.Text = diver.Tables.Item("Cabeçalho").Rows(0).Item("endereco").ToString()

        ' In view-only mode, presetting "C" lets the window's close box close the form, and the
        ' call returns "C".
        If Not ExibirBotoes Then
            Button2.Visible = False
            Button1.Text = "Fechar Visualização"
            resposta = "C"
        End If

        ' Blocks until the form closes, so resposta is read only after the user's choice.
        Me.ShowDialog()
        Return resposta
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        resposta = "T"
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        resposta = "C"
        Me.Close()
    End Sub

    Private Sub dtgvProdutos_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgvProdutos.SelectionChanged
        If dtgvProdutos.RowCount > 0 Then
            If dtgvProdutos.SelectedRows.Count > 0 Then
                ' Only the first selected row is used. Each amount is formatted with 2 decimals
                ' and the current culture's currency symbol.
                txtValorCL.Text = FormatCurrency(dtgvProdutos.SelectedRows.Item(0).Cells.Item(valor_cl.Name).Value, 2)
                txtValorCS.Text = FormatCurrency(dtgvProdutos.SelectedRows.Item(0).Cells.Item(valor_cs.Name).Value, 2)
                txtDescontoCL.Text = FormatCurrency(dtgvProdutos.SelectedRows.Item(0).Cells.Item(desconto_cl.Name).Value, 2)
                txtDescontoCS.Text = FormatCurrency(dtgvProdutos.SelectedRows.Item(0).Cells.Item(desconto_cs.Name).Value, 2)
                txtSTCL.Text = FormatCurrency(dtgvProdutos.SelectedRows.Item(0).Cells.Item(icmsst_cl.Name).Value, 2)
                txtSTCS.Text = FormatCurrency(dtgvProdutos.SelectedRows.Item(0).Cells.Item(icmsst_cs.Name).Value, 2)
                txtTotalCL.Text = FormatCurrency(dtgvProdutos.SelectedRows.Item(0).Cells.Item(total_cl.Name).Value, 2)
                txtTotalCS.Text = FormatCurrency(dtgvProdutos.SelectedRows.Item(0).Cells.Item(total_cs.Name).Value, 2)
            End If
        End If
    End Sub

    Private Sub dtgvProdutos_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dtgvProdutos.RowPostPaint
        Try
            ' Rows that are not "S" only get black text. Their background is left as it was.
            If dtgvProdutos.Rows(e.RowIndex).Cells.Item(divergente.Name).Value = "S" Then
                dtgvProdutos.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
                dtgvProdutos.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightGreen
            Else
                dtgvProdutos.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub frmPedidoDivOnline_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If resposta = String.Empty Then
            e.Cancel = True
            MessageBox.Show("Selecione no canto inferior direito da tela o que deseja fazer com relação a este pedido", principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Question)
        End If
    End Sub

    Private Sub frmPedidoDivOnline_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Call New frmVoceSabia().Carregar(Me.Name)
    End Sub

End Class
