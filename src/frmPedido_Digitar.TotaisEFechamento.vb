' This partial form class finishes order entry: it shows details for the selected product, totals
' the order, and decides the order's fate when the form closes. Selecting a grid row fills the
' unit price, supplier, barcode and indicator labels, then restores the selection using the shared
' NumeroDaLinha and PulaLinha fields. Totalizador reads the order summary from the client database
' and is called again after the header is changed. Closing the form by any path goes through
' Pedido_Digitar_FormClosing, which finalizes, saves, deletes or keeps the order open according to
' the dialog's answer. Dados_St looks up ST data by key, first in Sclitb and then in Stb.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Math
Partial Public Class frmPedido_Digitar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows.Find searches by primary key, so both tables need one. A hit in Sclitb fills only the
    ''' customer, table, product and percentage fields. Only a fallback hit in Stb fills the full
    ''' set, with cod_cliente forced to 0. If neither table has the key, an empty inf_dm_st is
    ''' returned.
    ''' </summary>
    Private Function Dados_St(ByVal valor As Int64) As inf_dm_st
        Dim retorno As New inf_dm_st
        Dim res As DataRow
        res = Sclitb.Rows.Find(valor)
        If Not res Is Nothing Then
            retorno.cod_cliente = res("cod_cliente")
            retorno.cod_tabela = res("cod_tabela")
            retorno.cod_produto = res("cod_produto")
            retorno.percentual = res("percentual")
        Else
            res = Stb.Rows.Find(valor)
            If Not res Is Nothing Then
                retorno.cod_cliente = 0
                retorno.cod_empresa = res("cod_empresa")
                retorno.cod_tabela = res("cod_tabela")
                retorno.cod_produto = res("cod_produto")
                retorno.percentual = res("percentual")
                retorno.aliquota_st_bc = res("aliquota_st_bc")
                retorno.base_calculo = res("base_calculo")
                retorno.tp_aplica_base = res("tp_aplica_base").ToString
                retorno.nrotributacao = res("nrotributacao").ToString
                retorno.ufdestino = res("ufdestino").ToString
                retorno.tipo = res("tipo").ToString
                retorno.mva = res("mva").ToString
                retorno.aliqicms = res("aliqicms").ToString
                retorno.reducao_vpe = res("reducao_vpe").ToString
                retorno.ind_calc_vpe = res("ind_calc_vpe").ToString
                retorno.aliqvpe = res("aliqvpe").ToString
                retorno.aliqst = res("aliqst").ToString
                retorno.vlr_pauta = res("vlr_pauta").ToString
            End If
        End If
        Return retorno
    End Function
 
    ''' <summary>
    ''' Both toolbar buttons only close the form, so saving or finalizing is decided by the dialog
    ''' in the FormClosing handler.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalizar.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub dtgvProdutos_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgvProdutos.SelectionChanged
        ' Any barr.png at this path is deleted on every selection change, so no earlier image is
        ' left behind when a different row is chosen.
        Dim fsBarr As String = CurDir() + "barr.png"
        If (IO.File.Exists(fsBarr)) Then
            IO.File.Delete(fsBarr)
        End If
        If Me.dtgvProdutos.SelectedRows.Count > 0 Then
            ' When the row has no ST value, the ST unit price and its label are hidden, and column
            ' 1 of TableLayoutPanel9 is collapsed to zero width. Otherwise the width is restored
            ' to 52.49.
            If Me.dtgvProdutos.SelectedRows(0).Cells(vlST.Name).Value = 0 Then
                txtValorUnitarioST.Visible = False
                lblVlrUnitSt.Visible = False
                TableLayoutPanel9.ColumnStyles.Item(1).Width = 0
            Else
                txtValorUnitarioST.Visible = True
                lblVlrUnitSt.Visible = True
                TableLayoutPanel9.ColumnStyles.Item(1).Width = 52.49
            End If
            Me.txtDescricaoDetalhada.Text = Me.dtgvProdutos.SelectedRows(0).Cells(espec_detalhada_prod.Name).Value
            ' The supplier text comes from the remote database and joins the trade name and the
            ' legal name with " - ". Only suppliers with status 'A' are matched.
            Me.txtFornecedor.Text = AtualizacaoWS.Command("select f.fantasia_fornec & ' - ' &  f.razao_fornec as fornecedor from valbera_fornecedor f where f.status = 'A' and cod_fornec = " & CLng(Me.dtgvProdutos.SelectedRows(0).Cells(cod_fornec.Name).Value), ConexãoBD_Remoto.RetConexão).ExecuteScalar
            ' The unit price is the net value per sale package: for bruto 120, desconto 20 and
            ' qtd_embvenda 10, the result is (120 - 20) / 10 = R$ 10,00.
            Me.txtValorUnitario.Text = FormatCurrency(((Me.dtgvProdutos.SelectedRows(0).Cells(vlBruto.Name).Value - Me.dtgvProdutos.SelectedRows(0).Cells(vlDesconto.Name).Value) / Me.dtgvProdutos.SelectedRows(0).Cells(qtd_embvenda.Name).Value), 2)
            ' Same as above plus ST: with vlST 5, (120 - 20 + 5) / 10 = R$ 10,50.
            Me.txtValorUnitarioST.Text = FormatCurrency(((Me.dtgvProdutos.SelectedRows(0).Cells(vlBruto.Name).Value - Me.dtgvProdutos.SelectedRows(0).Cells(vlDesconto.Name).Value + Me.dtgvProdutos.SelectedRows(0).Cells(vlST.Name).Value) / Me.dtgvProdutos.SelectedRows(0).Cells(qtd_embvenda.Name).Value), 2)
            If Me.dtgvProdutos.SelectedRows(0).Cells("promocionado").Value = "S" Then
                Me.lblPromocionado.Enabled = True
            Else
                Me.lblPromocionado.Enabled = False
            End If
            If Me.dtgvProdutos.SelectedRows(0).Cells("qtde_est").Value <> 0 Then
                Me.lblEstoque.Enabled = True
            Else
                Me.lblEstoque.Enabled = False
            End If

            If Not Me.dtgvProdutos.SelectedRows(0).Index < 0 Then
                ' The combo button is enabled only when the row's colCasadinha count is at least
                ' 1.
                If Me.dtgvProdutos.SelectedRows(0).Cells(colCasadinha.Name).Value >= 1 Then
                    Me.btnExibirCasadinhas.Enabled = True
                Else
                    Me.btnExibirCasadinhas.Enabled = False
                End If
            End If
            ' Barcode errors are swallowed, so a bad code leaves lblBarCode and lblCodigodeBarras
            ' as they were.
            Try
                ConvertLabelToUPC(Me.lblBarCode, Me.dtgvProdutos.SelectedRows(0).Cells(cod_barras.Name).Value)
                Me.lblCodigodeBarras.Text = Me.dtgvProdutos.SelectedRows(0).Cells(cod_barras.Name).Value
            Catch ex As Exception

            End Try
            Try
                MarcaLinhaDescontoProgressivo()
            Catch ex As Exception

            End Try
        Else
            Me.txtDescricaoDetalhada.Text = ""
            Me.txtFornecedor.Text = ""
        End If

        ' NumeroDaLinha is -1 when there is no row to restore. The first time, the stored row and
        ' its qtde cell are selected. After that, PulaLinha is True, so the row of the first
        ' selected cell is reselected instead. If selecting throws, the sub exits before PulaLinha
        ' is set, so the next selection change tries the stored row again.
        If NumeroDaLinha > -1 Then
            If Not PulaLinha Then
                Try
                    Me.dtgvProdutos.Rows(NumeroDaLinha).Selected = True
                    Me.dtgvProdutos.Rows(NumeroDaLinha).Cells("qtde").Selected = True
                Catch ex As Exception
                    Exit Sub
                End Try
            Else
                Try
                    Me.dtgvProdutos.Rows(Me.dtgvProdutos.SelectedCells(0).RowIndex).Selected = True
                    Me.dtgvProdutos.Rows(Me.dtgvProdutos.SelectedCells(0).RowIndex).Cells("qtde").Selected = True
                Catch ex As Exception
                    Exit Sub
                End Try
            End If
            PulaLinha = True
        End If
    End Sub

    Private Sub Totalizador()
        Dim TabelaPedCABItem As New DataTable
        ' The dpcv_pedidos SQL text is wrapped as a subquery and filtered by the order number
        ' typed in txtPedido.
        DataAdapter("Select * from (" & dpcv_pedidos & ") dpcv_pedidos where cod_pedidope = " & CLng(Me.txtPedido.Text), ConexãoBD_Cliente.RetConexão).Fill(TabelaPedCABItem)
        ' A missing summary row, or zero products, shows all totals as zero.
        If TabelaPedCABItem.Rows.Count > 0 AndAlso CDbl(TabelaPedCABItem.Rows(0).Item("qtdprodutos").ToString) > 0 Then
            ' When the totalliquido field reads exactly "2", the *ret columns are shown instead of
            ' the plain totals. The discount and product count come from the same columns in both
            ' branches.
            If TabelaPedCABItem.Rows(0).Item("totalliquido").ToString = "2" Then
                Me.txtDesconto.Text = FormatCurrency(TabelaPedCABItem.Rows(0).Item("totaldesconto").ToString, 2)
                Me.txtBruto.Text = FormatCurrency(TabelaPedCABItem.Rows(0).Item("totalbrutoret").ToString, 2)
                Me.txtST.Text = FormatCurrency(TabelaPedCABItem.Rows(0).Item("totalstret").ToString, 2)
                Me.txtLiquido.Text = FormatCurrency(TabelaPedCABItem.Rows(0).Item("totalliquidoret").ToString, 2)
                Me.TxtQtdProdutos.Text = "Itens " & TabelaPedCABItem.Rows(0).Item("qtdprodutos").ToString
                Me.TxtQtdItens.Text = "Volumes " & TabelaPedCABItem.Rows(0).Item("qtditensret").ToString
            Else
                Me.txtDesconto.Text = FormatCurrency(TabelaPedCABItem.Rows(0).Item("totaldesconto").ToString, 2)
                Me.txtBruto.Text = FormatCurrency(TabelaPedCABItem.Rows(0).Item("totalbruto").ToString, 2)
                Me.txtST.Text = FormatCurrency(TabelaPedCABItem.Rows(0).Item("totalst").ToString, 2)
                Me.txtLiquido.Text = FormatCurrency(TabelaPedCABItem.Rows(0).Item("totalliquido").ToString, 2)
                Me.TxtQtdProdutos.Text = "Itens " & TabelaPedCABItem.Rows(0).Item("qtdprodutos").ToString
                Me.TxtQtdItens.Text = "Volumes " & TabelaPedCABItem.Rows(0).Item("qtditens").ToString
            End If
        Else
            Me.txtDesconto.Text = "R$ 0,00"
            Me.txtBruto.Text = "R$ 0,00"
            Me.txtST.Text = "R$ 0,00"
            Me.txtLiquido.Text = "R$ 0,00"
            Me.TxtQtdProdutos.Text = "Itens 0"
            Me.TxtQtdItens.Text = "Volumes 0"
        End If
    End Sub

    Private Sub Pedido_Digitar_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim tela As New frmDialogo
        If Application.OpenForms.Count = 2 Then
        End If
        Dim TabelaPedCABItem As New DataTable
        ' The close decision is based on the order's stored net total, not on the text boxes.
        DataAdapter("Select * from (" & dpcv_pedidos & ") dpcv_pedidos where cod_pedidope = " & CLng(Me.txtPedido.Text), ConexãoBD_Cliente.RetConexão).Fill(TabelaPedCABItem)
        Dim totalliquido As Double = 0
        ' A null net total counts as 0, which leads to the "E" branch below.
        If Not IsDBNull(TabelaPedCABItem.Rows(0).Item("totalliquido")) Then
            totalliquido = TabelaPedCABItem.Rows(0).Item("totalliquido")
        End If

        Dim res As String = "C"
        ' An order with a zero net total is deleted without the dialog being shown. Otherwise
        ' oQueFazer receives PedidoMinimo and the total and returns C, F, S or E.
        If totalliquido = 0 Then
            res = "E"
        Else
            res = tela.oQueFazer(PedidoMinimo, totalliquido)
        End If
        If res = "C" Then
            ' "C" keeps the form open and leaves the order untouched.
            e.Cancel = True
        ElseIf res = "F" Then
            Try
                ' Finalizing sets situacaope to 'F' and writes the current time to both the change
                ' date and the closing date.
                Dim sql As String = "update valbera_pedcab" _
                                                   & " set data_altecacao = '" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "'" _
                                                   & ", situacaope = 'F', data_fechamento = '" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "'" _
                                                   & " where cod_pedidope = " & CLng(Me.txtPedido.Text)

                Dim cmdUp As OleDbCommand = AtualizacaoWS.Command(sql, ConexãoBD_Cliente.RetConexão)
                cmdUp.ExecuteNonQuery()
            Catch ex As Exception
                ' Errors are logged and shown, and the form stays open with the order in its
                ' previous state.
                LogErro("Erro ao Finalizar o pedido " & Me.txtPedido.Text)
                MessageBox.Show("Erro ao Finalizar o pedido " & Me.txtPedido.Text & vbCrLf & ex.Message)
                e.Cancel = True
            End Try

        ElseIf res = "S" Then
            Try
                ' Saving sets situacaope to 'E' and updates only the change date.
                Dim sql As String = "update valbera_pedcab" _
                                              & " set data_altecacao = '" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "'" _
                                              & ", situacaope = 'E'" _
                                              & " where cod_pedidope = " & CLng(Me.txtPedido.Text)

                Dim cmdUp As OleDbCommand = AtualizacaoWS.Command(sql, ConexãoBD_Cliente.RetConexão)
                cmdUp.ExecuteNonQuery()
            Catch ex As Exception
                ' A save failure is only logged, and the form still closes.
                LogErro("Erro ao Salvar o pedido " & Me.txtPedido.Text)
            End Try
        ElseIf res = "E" Then
            Try
                ' Items are deleted before the header, so no item rows are left for an order
                ' without a header. A failure is only logged, and the form still closes.
                Dim cmdDI As OleDbCommand = AtualizacaoWS.Command("delete from valbera_peditem where cod_pedidope = " & CLng(Me.txtPedido.Text), ConexãoBD_Cliente.RetConexão)
                Dim cmdDC As OleDbCommand = AtualizacaoWS.Command("delete from valbera_pedcab where cod_pedidope = " & CLng(Me.txtPedido.Text), ConexãoBD_Cliente.RetConexão)
                cmdDI.ExecuteNonQuery()
                cmdDC.ExecuteNonQuery()
            Catch ex As Exception
                LogErro("Erro ao Excluir o pedido " & Me.txtPedido.Text)
            End Try
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Errors from Imagens are shown in a message box on each tick they occur.
            Imagens()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub lblCliente_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCliente.MouseHover, txtTabela.MouseHover, txtCondiçãodePagamento.MouseHover, txtFormadePagamento.MouseHover, lblEndereco.MouseHover
        ' These header fields all open the header selection on click, so the hand cursor marks
        ' them as clickable.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblCliente_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCliente.MouseLeave, txtTabela.MouseLeave, txtCondiçãodePagamento.MouseLeave, txtFormadePagamento.MouseLeave, lblEndereco.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCliente.Click, txtTabela.Click, txtCondiçãodePagamento.Click, txtFormadePagamento.Click, btnTrocarCabeçalho.Click, lblEndereco.Click
        Dim frm As New frmSelecionaInformações
        ' Reloading happens only when the selection dialog reports changed data. Conditions, ST
        ' data and categories are reloaded before the order and its products, and totals run last
        ' so they reflect the reloaded items.
        If frm.AlterarDados Then
            Me.Cursor = Cursors.WaitCursor
            Me.CarregaCondições()
            Me.carrega_st_cliente()
            Me.CarregaCategorias()
            Me.AtualizaPedido(Me.txtPedido.Text)
            Me.CarregaProdutos(Me.txtPedido.Text)
            Totalizador()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnItens.Click
        Try
            ' Pending grid edits are committed first, so a quantity just typed is in the data
            ' before the filter is applied. Commit errors are ignored.
            Me.dtgvProdutos.CommitEdit(DataGridViewDataErrorContexts.Commit)
        Catch ex As Exception

        End Try


        ' The button text holds the toggle state. From "Meus itens", the label changes and the
        ' list is filtered to products with a requested quantity. The other way, the label reverts
        ' and FiltraProdutos(0) sets the listing again.
        If sender.Text = "Meus itens - F3" Then
            sender.Text = "Todos os Itens - F3"
            If btnItens.Text = "Todos os Itens - F3" Then
                bsProdutos.Filter = "qtd_solicitada > 0"
            End If
        Else
            sender.Text = "Meus itens - F3"
            FiltraProdutos(0)
        End If
    End Sub

End Class
