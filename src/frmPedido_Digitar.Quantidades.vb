' Handles quantity entry in the order item grid. The entry is reduced to digits and checked
' against a four-digit limit and a product block for the selected client. It is then mirrored into
' valbera_peditem as a delete, update or insert, and an update or insert also refreshes the order
' header's change date. Afterwards the row's discount and net value are recalculated and
' Totalizador refreshes the grid totals. Every SQL statement goes through ComandoComParametros,
' and database steps are bracketed by RestauraIdiomadoAPP2 and DefiniIdiomaDoAPP2 calls while the
' form field NumeroDaLinha holds the edited row.
Imports System.Text.RegularExpressions
Imports System.Data.OleDb

Partial Public Class frmPedido_Digitar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for every grid column, not only qtde. For a quantity the cleaned entry picks the
    ''' outcome: no digits deletes the item at once, exactly "0" deletes it after computing the
    ''' discount, and anything else updates or inserts it.
    ''' </summary>
    Private Sub dtgvProdutos_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles dtgvProdutos.CellParsing
        If e.RowIndex >= 0 Then
            ' This counts only the digits, so "1.000" is accepted as 1000. A rejected entry
            ' keeps the cell's previous value. Exit Sub also skips the final DefiniIdiomaDoAPP2
            ' call and the reset of NumeroDaLinha.
            If e.ColumnIndex = qtde.Index And Regex.Replace(e.Value.ToString, "[^0-9]", "").Length > 4 Then
                MessageBox.Show("A quantidade não pode ser maior que 9.999 itens.", "Verfique", MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Value = dtgvProdutos(e.ColumnIndex, e.RowIndex).Value
                e.ParsingApplied = True
                Exit Sub
            Else
                Dim Desconto As Double = 0
                Dim Retorno As String = String.Empty

                ' Checked before the column is tested, so a blocked product has its edited value
                ' replaced by 0 in whatever column was edited (see the ElseIf Bloqueado branch).
                Dim Bloqueado As Boolean = funcoes.ExisteBloqueio(CInt(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), CUInt(parametros.selecionado.CLienteSelecionado), Retorno)
                If dtgvProdutos.Columns(e.ColumnIndex).Name = qtde.Name And Not Bloqueado Then
                    Dim Altera As Boolean = True
                    ' The field is reset to -1 at the end of the handler, but the exits after the
                    ' no-digit delete and after a failed item write leave it holding this row
                    ' index.
                    NumeroDaLinha = e.RowIndex
                    Dim ValorAnterior As Object = dtgvProdutos(e.ColumnIndex, e.RowIndex).Value
                    Dim NewData As String = CType(e.Value, String)
                    'Creio que este regex serve apenas para números
                    NewData = Regex.Replace(NewData, "[^0-9]", "")
                    If NewData = "" Then
                        Altera = False
                        NewData = "0"
                    End If
                    'Verifica se os dados foram alterados. Isso evita loops infinitos
                    If NewData <> e.Value.ToString Then
                        ' For example, typing "12a" stores "12" in both the parsed value and the
                        ' cell, while typing "12" leaves everything as entered.
                        e.Value = NewData
                        e.ParsingApplied = True
                        dtgvProdutos(e.ColumnIndex, NumeroDaLinha).Value = NewData
                    End If
                    If Altera = False Then
                        Altera = True
                        PulaLinha = False
                        principal.RestauraIdiomadoAPP2()

                        ' The item is matched by order number, product code and package size, the
                        ' same key used by the lookup, update and delete below.
                        Dim comm As OleDbCommand = ComandoComParametros("delete from valbera_peditem Where cod_pedidope = ? and cod_produto = ? and qtd_embvenda = ?", CInt(txtPedido.Text), CInt(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), dtgvProdutos.Rows(e.RowIndex).Cells("qtd_embvenda").Value)
                        comm.ExecuteNonQuery()
                        principal.DefiniIdiomaDoAPP2()

                        Me.Refresh()
                        Totalizador()
                        ' Leaves before vlDesconto and vlLiquido are recalculated and before focus
                        ' is returned, so those cells keep their previous contents; only the
                        ' totals are refreshed.
                        Exit Sub
                    ElseIf e.Value <> String.Empty And e.Value <> "0" Then
                        principal.RestauraIdiomadoAPP2()
                        Dim Query As String = String.Empty
                        Dim Valores() As Object = Nothing
                        ' Captured once before the writes and passed as a formatted string
                        ' parameter for the header's change date.
                        Dim DataAlteracao As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
                        Dim SQL_AlterData As String = "update valbera_pedcab set data_altecacao = ? where cod_pedidope = ?"
                        Dim dsVer As New DataTable
                        principal.DefiniIdiomaDoAPP2()
                        Dim commVer As OleDbCommand = ComandoComParametros("select * from valbera_peditem Where cod_pedidope = ? and cod_produto = ? and qtd_embvenda = ?", CInt(txtPedido.Text), CInt(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), dtgvProdutos.Rows(e.RowIndex).Cells("qtd_embvenda").Value)
                        Dim daVer As New OleDbDataAdapter(commVer)
                        ' Only the row count of this lookup is used, to choose between update and
                        ' insert.
                        daVer.Fill(dsVer)
                        Dim fdp As New frmDescProgress


                        'ESTE É O VALOR CORRETO A SER GRAVADO
                        If fdp.ExistemDescontosProgressivos(CStr(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), parametros.selecionado.EmpresaSelecionada, dtgvProdutos.Rows(e.RowIndex).Cells("vlBruto").Value.ToString.Replace("R$", "").Replace(",", principal.sd)) = "S" Then
                            ' The typed quantity is passed along, so the progressive discount
                            ' depends on how many units were entered.
                            Desconto = CDbl(fdp.PegaDescontoProgress(CStr(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), parametros.selecionado.EmpresaSelecionada, dtgvProdutos.Rows(e.RowIndex).Cells("vlBruto").Value.ToString.Replace("R$", "").Replace(",", principal.sd), CStr(e.Value)).ToString.Replace("R$", "").Replace(",", principal.sd))
                        Else
                            ' Without progressive discounts the grid's current discount is kept,
                            ' rounded to four decimals before conversion.
                            Desconto = CDbl(FormatNumber(dtgvProdutos.Rows(e.RowIndex).Cells("vlDesconto").Value, 4))
                        End If

                        principal.RestauraIdiomadoAPP2()

                        ' Order number, product code and package size identify the item. An
                        ' existing row is updated, otherwise a new one is inserted.
                        If dsVer.Rows.Count > 0 Then
                            'Update
                            Query = "Update valbera_peditem set qtd_solicitada = ?,  desconto = ? Where cod_pedidope = ? and cod_produto = ? and qtd_embvenda = ?"
                            ' The order of these five values must match the five ? markers:
                            ' quantity and discount to set, then the three key columns.
                            Valores = New Object() {CInt(e.Value), CStr(Desconto), CInt(txtPedido.Text), CInt(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), dtgvProdutos.Rows(e.RowIndex).Cells("qtd_embvenda").Value}
                        Else
                            'Insert
                            Query = "insert into valbera_peditem values(?, ?, ?, ?, ?, ?, ?, ?, 0 , ?, ?, ?, ?, '', '', '', ?, ?, ?, 'S')"
                            Dim strVlBruto As String = dtgvProdutos.Rows(e.RowIndex).Cells("vlBruto").Value.ToString.Replace("R$", "").Replace(",", principal.sd)
                            Dim strDesconto As String = Desconto.ToString.Replace("R$", "").Replace(",", principal.sd)
                            Dim strVlST As String = dtgvProdutos.Rows(e.RowIndex).Cells("vlST").Value.ToString.Replace("R$", "").Replace(",", principal.sd)
                            ' Fifteen values for the fifteen ? markers, in column order; the
                            ' literal 0, the three empty strings and 'S' in the statement fill the
                            ' remaining columns, and price, discount and vlST text each appear
                            ' twice.
                            Valores = New Object() {CInt(txtPedido.Text), _
                               parametros.selecionado.EmpresaSelecionada, _
                               parametros.selecionado.CLienteSelecionado, _
                               parametros.selecionado.TabelaSelecionada, _
                               CInt(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), _
                               Convert.ToString(dtgvProdutos.Rows(e.RowIndex).Cells("tp_embalagem").Value), _
                               dtgvProdutos.Rows(e.RowIndex).Cells("qtd_embvenda").Value, _
                               CInt(e.Value), _
                               strVlBruto, _
                               strDesconto, _
                               strVlST, _
                               funcoes.PegaInfoMaquina.idmaquina & "", _
                               strVlBruto, _
                               strDesconto, _
                               strVlST}
                        End If

                        ' The order's change date is only written if the item write succeeds,
                        ' because both are in the same Try. A failure is shown to the user; if the
                        ' item itself was not written, the cell keeps its previous value and the
                        ' grid is not recalculated.
                        Dim Gravado As Boolean = False
                        Try
                            'Update ou Insert de item
                            Dim comm As OleDbCommand = ComandoComParametros(Query, Valores)
                            comm.ExecuteNonQuery()
                            ' Set between the two commands so the Catch can tell an item failure
                            ' from a change-date failure.
                            Gravado = True
                            'update data de ultima alteração
                            Dim commUpdatedata As OleDbCommand = ComandoComParametros(SQL_AlterData, DataAlteracao, CInt(txtPedido.Text))
                            commUpdatedata.ExecuteNonQuery()
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                            If Not Gravado Then
                                principal.DefiniIdiomaDoAPP2()
                                ' Both the parsed value and the cell are put back, and this Exit
                                ' Sub also skips the focus call and the reset of NumeroDaLinha.
                                e.Value = ValorAnterior
                                e.ParsingApplied = True
                                dtgvProdutos(e.ColumnIndex, e.RowIndex).Value = ValorAnterior
                                Exit Sub
                            End If
                        End Try
                        principal.DefiniIdiomaDoAPP2()
                    Else
                        'Delete
                        principal.DefiniIdiomaDoAPP2()
                        '*** verifica se tem desconto progressivo. NUNCA TIRAR!
                        Dim fdp As New frmDescProgress
                        ' The discount is still computed for a zero quantity because it is written
                        ' to vlDesconto and used for vlLiquido after the delete.
                        If fdp.ExistemDescontosProgressivos(CStr(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), parametros.selecionado.EmpresaSelecionada, dtgvProdutos.Rows(e.RowIndex).Cells("vlBruto").Value.ToString.Replace("R$", "").Replace(",", principal.sd)) = "S" Then
                            Desconto = CDbl(fdp.PegaDescontoProgress(CStr(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), parametros.selecionado.EmpresaSelecionada, dtgvProdutos.Rows(e.RowIndex).Cells("vlBruto").Value.ToString.Replace("R$", "").Replace(",", principal.sd), CStr(e.Value)).ToString.Replace("R$", "").Replace(",", principal.sd))
                        Else
                            Desconto = CDbl(FormatNumber(dtgvProdutos.Rows(e.RowIndex).Cells("vlDesconto").Value, 4))
                        End If
                        principal.RestauraIdiomadoAPP2()

                        Dim comm As OleDbCommand = ComandoComParametros("delete from valbera_peditem Where cod_pedidope = ? and cod_produto = ? and qtd_embvenda = ?", CInt(txtPedido.Text), CInt(dtgvProdutos.Rows(e.RowIndex).Cells("cod_produto").Value), dtgvProdutos.Rows(e.RowIndex).Cells("qtd_embvenda").Value)
                        comm.ExecuteNonQuery()
                        ' The cell ends up holding 0 after the item is removed.
                        e.Value = 0
                        principal.DefiniIdiomaDoAPP2()
                        Me.Refresh()
                    End If

                    '*** somar grid
                    Dim strVlSTCel As String = CStr(dtgvProdutos.CurrentRow.Cells(vlST.Name).Value)
                    ' Read from CurrentRow rather than e.RowIndex, so these lines rely on the
                    ' edited row being the grid's current row.
                    Dim strVlBrutoCel As String = CStr(dtgvProdutos.CurrentRow.Cells(vlBruto.Name).Value)
                    '*** Atribuindo Valor de Desconto
                    dtgvProdutos.CurrentRow.Cells(vlDesconto.Name).Value = Desconto
                    ' Net value is gross minus discount plus vlST, for example 100 - 10 + 5 gives
                    ' 95, formatted as currency with two decimals.
                    dtgvProdutos.CurrentRow.Cells(vlLiquido.Name).Value = FormatCurrency(CDbl(strVlBrutoCel) - Desconto + CDbl(strVlSTCel), 2)
                    '*** totaliza o grid 
                    Totalizador()


                ElseIf Bloqueado Then
                    ' A blocked product gets 0 instead of the entry and writes nothing to the
                    ' database.
                    e.Value = 0
                End If

                ' Once parsing has finished, focus goes back to the edited row's quantity cell in
                ' edit mode, ready for the next entry.
                Me.BeginInvoke(New Action(Of Integer)(AddressOf FocaQuantidade), e.RowIndex)

            End If
        End If
        ' Reached by every path except the three Exit Sub statements, which each have already made
        ' or skipped this call.
        principal.DefiniIdiomaDoAPP2()
        NumeroDaLinha = -1
    End Sub

    Private Sub FocaQuantidade(ByVal linha As Integer)
        ' The deferred call runs after the edit finishes, so the row index is checked again in
        ' case the grid no longer has that row.
        If linha >= 0 AndAlso linha < dtgvProdutos.Rows.Count Then
            dtgvProdutos.CurrentCell = dtgvProdutos.Rows(linha).Cells("qtde")
            dtgvProdutos.BeginEdit(True)
        End If
    End Sub

    ''' <summary>
    ''' Creates a command on the client connection and adds one parameter per value; OLE DB binds ?
    ''' markers by position, so values must be given in the same order as the markers.
    ''' </summary>
    Private Function ComandoComParametros(ByVal sql As String, ByVal ParamArray valores() As Object) As OleDbCommand
        Dim comm As OleDbCommand = AtualizacaoWS.Command(sql, principal.ConexãoBD_Cliente.RetConexão)
        For Each valor As Object In valores
            ' AddWithValue takes the type from each value, so strings such as strVlBruto are sent
            ' as text and converted by the database.
            comm.Parameters.AddWithValue("?", valor)
        Next
        Return comm
    End Function

End Class
