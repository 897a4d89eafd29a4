' Runs the product grid of the order-entry form: it colours rows by progressive discount or empty
' stock, blocks edits of products barred for the selected customer, and handles the quantity
' column. A background worker loads the products, then closes the splash, shows the form modally
' and disposes it when the dialog returns. Quantity edits go through CellValidating, which under
' Mono sets QtdeDigitada, then CellValueChanged, which calls the CellParsing handler itself.
' Closing the form brings back the main window and, if flagged, the order management window.
Partial Public Class frmPedido_Digitar
    Inherits System.Windows.Forms.Form

    Private Sclitb As New DataTable
    Private Stb As New DataTable
    Private tbprod As New DataTable
    Private MaisUm As Int64 = 0
    Private Quantos As Int64 = 0
    Private QuantosCabem As Int64 = 0
    Private NumeroDaLinha As Int32 = -1
    Private PulaLinha As Boolean = True
    Private Executa As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Moves the selection one row down, but only while the grid lacks focus and the selected row
    ''' is not the last, then scrolls so the selected cell is shown first. With no selected row,
    ''' SelectedRows(0) throws, and the error is logged instead.
    ''' </summary>
    Private Sub MoverAbaixo()
        Try
            If Me.dtgvProdutos.SelectedRows(0).Index < Me.dtgvProdutos.Rows.Count - 1 And Me.dtgvProdutos.Focused = False Then

                Me.dtgvProdutos.Rows(Me.dtgvProdutos.SelectedRows(0).Index + 1).Selected = True

                Me.dtgvProdutos.Rows(Me.dtgvProdutos.SelectedRows(0).Index).Visible = True
                Me.dtgvProdutos.FirstDisplayedCell = Me.dtgvProdutos.SelectedCells(0)
            End If
        Catch ex As Exception
            funcoes.LogErro("Erro ao tentar se mover bara baixo no gridview")
        End Try
    End Sub

    Private Sub frmPedido_Digitar_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.RetornaTelaAnterior()
    End Sub

    ''' <summary>
    ''' The management window reopens only when janelagerenciamento is True, and the flag is cleared
    ''' so a later close does not reopen it.
    ''' </summary>
    Public Sub RetornaTelaAnterior()
        frmprincipal.Visible = True
        If janelagerenciamento = True Then
            frmPedidosGerenciar.Visible = True
            janelagerenciamento = False
        End If
    End Sub

    Private Sub ToolStripButton1_Click_1(sender As System.Object, e As System.EventArgs) Handles btnVerImagem.Click
        ' The photo viewer gets the selected row's product code and is disposed once AbrirImagem
        ' returns.
        If Me.dtgvProdutos.SelectedRows.Count > 0 Then
            Dim aux As New frmPedFotoProduto
            aux.AbrirImagem(Me.dtgvProdutos.SelectedRows(0).Cells(Me.cod_produto.Name).Value)
            aux.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' This builder and the two after it differ only in selection colours; each returns a new style
    ''' that reuses the grid's font.
    ''' </summary>
    Private Function Celula_Desconto_Progressivo()
        Dim linha As New DataGridViewCellStyle
        linha.BackColor = Color.White
        linha.ForeColor = Color.Black
        linha.SelectionBackColor = Color.LightGreen
        linha.SelectionForeColor = Color.Green
        linha.Font = dtgvProdutos.Font
        Return linha
    End Function

    Private Function Celula_SemEstoque()
        Dim linha As New DataGridViewCellStyle
        linha.BackColor = Color.White
        linha.ForeColor = Color.Black
        linha.SelectionBackColor = Color.OrangeRed
        linha.SelectionForeColor = Color.DarkRed
        linha.Font = dtgvProdutos.Font
        Return linha
    End Function

    Private Function estilo_selecionado()
        Dim estilo As New DataGridViewCellStyle
        estilo.BackColor = System.Drawing.SystemColors.Window
        estilo.ForeColor = System.Drawing.SystemColors.ControlText
        estilo.SelectionBackColor = System.Drawing.SystemColors.Highlight
        estilo.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        estilo.Font = dtgvProdutos.Font
        Return estilo
    End Function

    ''' <summary>
    ''' Replaces the grid-wide DefaultCellStyle according to the row of the first selected cell, so
    ''' every row takes that row's selection colours. A discount flag of "S" outranks zero stock, so
    ''' a row with "S" and stock 0 turns green, not red.
    ''' </summary>
    Private Sub MarcaLinhaDescontoProgressivo()
        Dim linha As Integer
        linha = Me.dtgvProdutos.SelectedCells(0).RowIndex
        If Me.dtgvProdutos.Item(Me.colDescontoProgressivo.Name, linha).Value = "S" Then
            Me.dtgvProdutos.DefaultCellStyle = Celula_Desconto_Progressivo()
        ElseIf Me.dtgvProdutos.Item(Me.qtde_est.Name, linha).Value = 0 Then
            Me.dtgvProdutos.DefaultCellStyle = Celula_SemEstoque()
        Else
            Me.dtgvProdutos.DefaultCellStyle = estilo_selecionado()
        End If
    End Sub

    Private Sub dtgvProdutos_CellBeginEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dtgvProdutos.CellBeginEdit
        Dim msg As String = String.Empty
        ' The edit is cancelled when the product is blocked for the selected customer, and the
        ' text in msg after the call is shown.
        Dim existe As Boolean = funcoes.ExisteBloqueio(Me.dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value, parametros.selecionado.CLienteSelecionado, msg)

        If existe = True Then
            e.Cancel = True
            MessageBox.Show(msg, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub bgwCarregarProdutos_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCarregarProdutos.DoWork
        ' The empty argument loads products with no filter, on the worker thread.
        CarregaProdutos("")
    End Sub

    Private Sub bgwCarregarProdutos_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCarregarProdutos.RunWorkerCompleted
        SplashTelaPedido.Fechar()
        ' The splash closes first. ShowDialog then blocks until this form is closed; a closed dialog
        ' stays undisposed, and under Mono one left so makes the program fail when it ends.
        Me.ShowDialog()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Created along with the form and closed only when loading completes.
    ''' </summary>
    Private SplashTelaPedido As New frmSplash

    Private Sub bgwCarregarProdutos_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwCarregarProdutos.ProgressChanged
    End Sub

    Private Sub dtgvProdutos_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgvProdutos.CellValueChanged
        Try
            ' Runs only after CellValidating noted a Mono edit. The flag is cleared before the
            ' parse, so a value change raised during parsing is not parsed a second time.
            If e.ColumnIndex = Me.qtde.Index And QtdeDigitada Then
                QtdeDigitada = False
                Me.dtgvProdutos_CellParsing(Nothing, New DataGridViewCellParsingEventArgs(e.RowIndex, e.ColumnIndex, Convert.ToString(Me.dtgvProdutos.Rows(e.RowIndex).Cells(e.ColumnIndex).Value), Nothing, Nothing))
                NumeroDaLinha = -1
            End If
            ' A quantity over four characters, such as "12345", becomes "0" and is parsed as zero.
            ' Writing "0" re-enters this handler, but its length of 1 ends the loop.
            If e.ColumnIndex = Me.qtde.Index And Me.dtgvProdutos.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString().Length() > 4 Then
                Me.dtgvProdutos.Rows(e.RowIndex).Cells(qtde.Name).Value = "0"
                Dim evento = New DataGridViewCellParsingEventArgs(e.RowIndex, e.ColumnIndex, "0", Nothing, Nothing)
                Me.dtgvProdutos_CellParsing(Nothing, evento)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mono commits an edited cell without raising CellParsing: a quantity typed there (a text that
    ''' differs from the cell's) is noted here, and CellValueChanged parses it once committed, as
    ''' Windows parses it during the commit. NumeroDaLinha then goes back to -1 even after an empty
    ''' entry, because under Mono selecting that row while the grid reloads its rows (a filter)
    ''' leaves the grid detached from its list.
    ''' </summary>
    Private Sub dtgvProdutos_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles dtgvProdutos.CellValidating
        ' Mono is detected by the presence of the Mono.Runtime type, so on Windows the flag is
        ' always False. Formatted texts are compared, so re-entering the same "5" sets nothing.
        QtdeDigitada = Type.GetType("Mono.Runtime") IsNot Nothing AndAlso e.ColumnIndex = qtde.Index AndAlso Convert.ToString(e.FormattedValue) <> Convert.ToString(dtgvProdutos.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue)
    End Sub

    ''' <summary>
    ''' Set by CellValidating, then read and cleared by CellValueChanged.
    ''' </summary>
    Private QtdeDigitada As Boolean = False

End Class
