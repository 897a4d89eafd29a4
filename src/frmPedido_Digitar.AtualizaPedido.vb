' Refreshes an order that was already saved so it matches the current selection of client, price
' table, company, segment, payment form and condition, and holds the product grid's event
' handlers. AtualizaPedido reads the order's items from the client database and takes each
' product's data and adjusted price from the remote database. It then computes the tax and net
' price, counts combo ("casadinha") entries, rewrites the header and the matched items, and sets
' each item's incluido flag from the special payment-condition rules. The grid handlers colour
' rows by stock, let only digits into the quantity cell and compute the line total. The search and
' combo handlers send filtering to FiltraProdutos or FiltroComeçandoCom, using the Executa flag so
' that resetting one combo does not set off the others' filtering.
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Partial Public Class frmPedido_Digitar
    Inherits Form

    Public Sub AtualizaPedido(ByVal Cod_pedidope As Integer)
        ' This call is paired with DefiniIdiomaDoAPP2 in the Finally block, so the second call
        ' still runs when an exception leaves the method.
        principal.RestauraIdiomadoAPP2()
        Try
            Dim Strp_Produtos As String = "select p.cod_produto, " & _
                                    "p.cod_familia, " & _
                                    "p.espec_detalhada_prod, " & _
                                    "p.descricao, " & _
                                    "p.dt_inclusao, " & _
                                    "p.cod_fornec, " & _
                                    "p.Categoria, " & _
                                    "p.cod_barras, " & _
                                    "p.promocionado, " & _
                                    "p.qtd_embvenda, " & _
                                    "p.tp_embalagem, " & _
                                    "p.qtde_est, " & _
                                    "p.preco * " + (parametros.selecionado.PercentualdeAjuste).Replace(",", ".") + " + p.acrescimo as preco, " & _
                                    "p.desconto, " & _
                                    "p.cod_cliente, " & _
                                    "p.cod_tabela, " & _
                                    "null as casadinha, " & _
                                    "x.qtd_solicitada as qtd_solicitada " & _
                                    "from dpcv_prod p, valbera_peditem x " & _
                                    "where p.cod_cliente = " & parametros.selecionado.CLienteSelecionado & " and" & _
                                    " x.cod_produto = p.cod_produto and" & _
                                    " x.qtd_embvenda = p.qtd_embvenda and " & _
                                    " x.cod_pedidope = " & Cod_pedidope & " and " & _
                                    "p.cod_tabela = " & parametros.selecionado.TabelaSelecionada & _
                                    " order by p.descricao asc"

            ' The query that actually runs reads only the order's own item rows. Literal
            ' placeholders (0, '', 1.11) give the DataTable every column the remote lookup will
            ' overwrite. Rows with no remote match keep these placeholder values in memory.
            Strp_Produtos = "select x.cod_produto," & vbCrLf & _
                                    "       0 as cod_familia," & vbCrLf & _
                                    "       '' as espec_detalhada_prod," & vbCrLf & _
                                    "       '' as descricao," & vbCrLf & _
                                    "       '' as dt_inclusao," & vbCrLf & _
                                    "       0 as cod_fornec," & vbCrLf & _
                                    "       '' as Categoria," & vbCrLf & _
                                    "       '' as cod_barras," & vbCrLf & _
                                    "       '' as promocionado," & vbCrLf & _
                                    "       x.qtd_embvenda as qtd_embvenda," & vbCrLf & _
                                    "       '' as tp_embalagem," & vbCrLf & _
                                    "       0 as qtde_est," & vbCrLf & _
                                    "       1.11 as preco," & vbCrLf & _
                                    "       1.11 as desconto," & vbCrLf & _
                                    "       0 as cod_cliente," & vbCrLf & _
                                    "       0 as cod_tabela," & vbCrLf & _
                                    "       '' as casadinha," & vbCrLf & _
                                    "       x.qtd_solicitada as qtd_solicitada" & vbCrLf & _
                                    "  from valbera_peditem x" & vbCrLf & _
                                    " where x.cod_pedidope =  " & Cod_pedidope
            ''Botar de novo os valores para os produtos
            Dim dtable As New DataTable
            ' Item rows come from the client connection, while product data comes from the remote
            ' connection further down.
            Dim DataAdapter As OleDbDataAdapter = AtualizacaoWS.DataAdapter(Strp_Produtos, principal.ConexãoBD_Cliente.RetConexão())
            DataAdapter.Fill(dtable)
            ' There is one flag per item row. It stays False unless a remote product row is found,
            ' and only flagged rows are written back later. With zero rows the array is empty and
            ' no loop runs.
            Dim Encontrado(dtable.Rows.Count - 1) As Boolean
            For I As Integer = 0 To dtable.Rows.Count - 1
                ' Each item has its own Try, so a failed lookup marks only that row with the
                ' "Produto não encontrado" text. A lookup that simply returns no rows raises no
                ' error and leaves the row's description empty.
                Try

                    ' The price is computed in SQL as preco times the adjustment value plus
                    ' acrescimo. Commas are turned into dots so a decimal-comma string forms a
                    ' valid SQL number. For example, "1,05" becomes 1.05, and preco 10 with
                    ' acrescimo 0.5 gives 11.0.
                    Dim strQuery As String = "select p.cod_produto," & vbCrLf & _
                           "       p.cod_familia," & vbCrLf & _
                           "       p.espec_detalhada_prod," & vbCrLf & _
                           "       p.descricao," & vbCrLf & _
                           "       p.dt_inclusao," & vbCrLf & _
                           "       p.cod_fornec," & vbCrLf & _
                           "       p.Categoria," & vbCrLf & _
                           "       p.cod_barras," & vbCrLf & _
                           "       p.promocionado," & vbCrLf & _
                           "       p.qtd_embvenda," & vbCrLf & _
                           "       p.tp_embalagem," & vbCrLf & _
                           "       p.qtde_est," & vbCrLf & _
                           "       p.preco * " + (parametros.selecionado.PercentualdeAjuste).Replace(",", ".") + " + p.acrescimo as preco,        p.desconto," & vbCrLf & _
                           "       p.cod_cliente," & vbCrLf & _
                           "       p.cod_tabela" & vbCrLf & _
                           "  from dpcv_prod p" & vbCrLf & _
                           " where p.cod_cliente = " & parametros.selecionado.CLienteSelecionado & vbCrLf & _
                           "   and p.cod_produto = " & dtable.Rows(I)("cod_produto") & vbCrLf & _
                           "   and p.qtd_embvenda = " & dtable.Rows(I)("qtd_embvenda") & vbCrLf & _
                           "   and p.cod_tabela = " & parametros.selecionado.TabelaSelecionada

                    ' The match is on client, product, packaging quantity and price table, all
                    ' taken from the current selection.
                    Dim DataAdapterRemoto As New OleDbDataAdapter(strQuery, principal.ConexãoBD_Remoto.RetConexão())
                    Dim Dt As New DataTable
                    DataAdapterRemoto.Fill(Dt)
                    ' Only the first returned row is used. The flag is set before the copies, so a
                    ' copy that throws afterwards still leaves the row flagged for write-back.
                    If Dt.Rows.Count > 0 Then
                        Encontrado(I) = True

                        dtable.Rows(I)("cod_familia") = Dt.Rows(0)("cod_familia")
                        ' ToString turns a database null into an empty string for this field. The
                        ' other fields are copied as they are.
                        dtable.Rows(I)("espec_detalhada_prod") = Dt.Rows(0)("espec_detalhada_prod").ToString
                        dtable.Rows(I)("descricao") = Dt.Rows(0)("descricao")
                        dtable.Rows(I)("dt_inclusao") = Dt.Rows(0)("dt_inclusao")
                        dtable.Rows(I)("cod_fornec") = Dt.Rows(0)("cod_fornec")
                        dtable.Rows(I)("Categoria") = Dt.Rows(0)("categoria")
                        dtable.Rows(I)("cod_barras") = Dt.Rows(0)("cod_barras")
                        dtable.Rows(I)("promocionado") = Dt.Rows(0)("promocionado")
                        dtable.Rows(I)("qtd_embvenda") = Dt.Rows(0)("qtd_embvenda")
                        dtable.Rows(I)("tp_embalagem") = Dt.Rows(0)("tp_embalagem")
                        dtable.Rows(I)("qtde_est") = Dt.Rows(0)("qtde_est")
                        ' CDec turns the computed price into a Decimal. A null price makes it
                        ' throw, and the Catch below then handles the row.
                        dtable.Rows(I)("preco") = CDec(Dt.Rows(0)("preco"))
                        dtable.Rows(I)("desconto") = Dt.Rows(0)("desconto")
                        dtable.Rows(I)("cod_cliente") = Dt.Rows(0)("cod_cliente")
                        dtable.Rows(I)("cod_tabela") = Dt.Rows(0)("cod_tabela")
                    End If
                Catch ex As Exception
                    dtable.Rows(I)("cod_familia") = 0
                    dtable.Rows(I)("espec_detalhada_prod") = "Produto não encontrado"
                    dtable.Rows(I)("descricao") = "Produto não encontrado"
                End Try

            Next

            ' The st and precoliquido columns are added only after the lookup loop, so every row
            ' gets them before the tax pass.
            dtable.Columns.Add("st", System.Type.GetType("System.Decimal"))
            dtable.Columns.Add("precoliquido", System.Type.GetType("System.Decimal"))
            For x As Integer = 0 To dtable.Rows.Count - 1
                ' Dados_St supplies the tax settings for the product code, and the two branches
                ' below use them.
                Dim inf As inf_dm_st = Dados_St(dtable.Rows(x)("cod_produto").ToString)
                ' When tp_aplica_base is "S", the tax comes from a fixed base and ignores the
                ' price. For example, base 20 at rate 18 gives st 3.6, and precoliquido = 3.6 +
                ' preco - desconto.
                If inf.tp_aplica_base = "S" Then
                    dtable.Rows(x)("st") = ((inf.base_calculo * inf.aliquota_st_bc) / 100)
                    dtable.Rows(x)("precoliquido") = ((((inf.base_calculo * inf.aliquota_st_bc) / 100) + dtable.Rows(x)("preco")) - dtable.Rows(x)("desconto"))
                Else
                    ' Otherwise the tax is a percentage of the price. For example, percentual 10
                    ' on preco 50 gives st 5, and precoliquido = 55 - desconto.
                    dtable.Rows(x)("st") = (inf.percentual * dtable.Rows(x)("preco")) / 100
                    dtable.Rows(x)("precoliquido") = (((inf.percentual * dtable.Rows(x)("preco")) / 100) + dtable.Rows(x)("preco")) - dtable.Rows(x)("desconto")
                End If

                ' Counts the combo rules for this product at the selected company and segment. The
                ' count is stored in the row's casadinha column.
                Dim strCasadinha As String = "select count(*) as qtde" & vbCrLf & _
                                    "  from valbera_casadinhaempresa e, valbera_casadinhapro pro, valbera_casadinhapre pre" & vbCrLf & _
                                    " Where pre.cod_bonif = pro.cod_bonif" & vbCrLf & _
                                    "   and e.cod_bonif = pro.cod_bonif" & vbCrLf & _
                                    "   and pro.cod_produto = " & dtable.Rows(x)("cod_produto") & vbCrLf & _
                                    "   and e.Cod_empresa = " & parametros.selecionado.EmpresaSelecionada & vbCrLf & _
                                    "   and e.cod_segmento = " & parametros.selecionado.SegmentoSelecionado

                Dim OcmData As OleDbCommand = AtualizacaoWS.Command(strCasadinha, principal.ConexãoBD_Remoto.RetConexão())
                dtable.Rows(x)("casadinha") = OcmData.ExecuteScalar
            Next
            ' The header and items are rewritten only when the order has at least one item row.
            If dtable.Rows.Count > 0 Then
                Dim strUpdate As String = String.Empty
                Dim strUpdateItens As String = String.Empty
                Dim IDXAuxItem As Integer = 0
                ' Every header field is rebuilt from the current selection, and the change time is
                ' written as yyyy-MM-dd HH:mm:ss text.
                strUpdate = "update valbera_pedcab set cod_tabela = " & parametros.selecionado.TabelaSelecionada & ", data_altecacao = '" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "', cod_cliente = " & parametros.selecionado.CLienteSelecionado & ", cod_empresa = " & parametros.selecionado.EmpresaSelecionada & ", cod_formapgto = " & parametros.selecionado.FormaSelecionada & ", cod_prazo = " & parametros.selecionado.CondiçãoSelecionada & ", cod_segmento = " & parametros.selecionado.SegmentoSelecionado & ", cod_representante = " & parametros.selecionado.RepresentanteSelecionado & " where cod_pedidope = " & Cod_pedidope
                Try
                    ' The item loop sits inside the same Try as the header update, so if the
                    ' header update fails, no items are updated and only the header error is
                    ' shown.
                    Dim OcmData As OleDbCommand = AtualizacaoWS.Command(strUpdate, principal.ConexãoBD_Cliente.RetConexão())
                    OcmData.ExecuteNonQuery()
                    While IDXAuxItem < dtable.Rows.Count
                        ' OleDb binds "?" placeholders by position. The parameters below must be
                        ' added in exactly this order: valor, desconto, icmsst, the three
                        ' "atendido" columns, cod_pedidope and cod_produto.
                        strUpdateItens = "Update valbera_peditem set cod_empresa = " & parametros.selecionado.EmpresaSelecionada & ", cod_cliente = " & parametros.selecionado.CLienteSelecionado & ", cod_tabela = " & parametros.selecionado.TabelaSelecionada & ", valor = ?, " & "desconto = ?, " & "icmsst = ?, " & "valoratendido = ?, " & "descontoatendido = ?, " & "icmsstatendido = ? " & "Where cod_pedidope = ? and cod_produto = ?"
                        ' A failure on one item is shown and the loop goes on with the next item.
                        ' Items not found remotely keep their saved values.
                        If Encontrado(IDXAuxItem) Then
                            Try
                                OcmData = AtualizacaoWS.Command(strUpdateItens, principal.ConexãoBD_Cliente.RetConexão())
                                ' The same price, discount and tax are written to both the ordered
                                ' columns and the "atendido" columns.
                                OcmData.Parameters.AddWithValue("?", dtable.Rows(IDXAuxItem)("preco").ToString)
                                OcmData.Parameters.AddWithValue("?", dtable.Rows(IDXAuxItem)("desconto").ToString)
                                OcmData.Parameters.AddWithValue("?", dtable.Rows(IDXAuxItem)("st").ToString)
                                OcmData.Parameters.AddWithValue("?", dtable.Rows(IDXAuxItem)("preco").ToString)
                                OcmData.Parameters.AddWithValue("?", dtable.Rows(IDXAuxItem)("desconto").ToString)
                                OcmData.Parameters.AddWithValue("?", dtable.Rows(IDXAuxItem)("st").ToString)
                                ' The order key comes from the txtPedido text box, not from the
                                ' Cod_pedidope argument, so that box must hold the same order
                                ' number.
                                OcmData.Parameters.AddWithValue("?", txtPedido.Text)
                                OcmData.Parameters.AddWithValue("?", dtable.Rows(IDXAuxItem)("cod_produto"))
                                OcmData.ExecuteNonQuery()
                            Catch ex As Exception
                                MessageBox.Show("erro ao alterar itens: " & ex.Message)
                            End Try
                        End If
                        IDXAuxItem += 1
                    End While
                Catch ex As Exception
                    MessageBox.Show("erro ao alterar cabeçalho: " & ex.Message)
                End Try
            End If
            'verifica se tem condição com tabela de preço especial para que ao editar o item ele fique incluso
            Try
                Dim dta As New DataTable
                ' These two statements set every item of the order to included (S) or excluded (N)
                ' in one step.
                Dim strUapdate As String = "update valbera_peditem i set i.incluido = 'S' where i.cod_pedidope = " & Cod_pedidope
                Dim strUapdateNão As String = "update valbera_peditem i set i.incluido = 'N' where i.cod_pedidope = " & Cod_pedidope
                Dim _StrUpdateItem As String = String.Empty
                ' Checks whether the selected payment condition has any special rule tied to a
                ' specific code (codprod <> 0). That decides between per-item checks and including
                ' everything.
                Dim Da As OleDbDataAdapter = AtualizacaoWS.DataAdapter("SELECT count(codprodtipo) " & vbCrLf & _
                                                                "  FROM valbera_condicaopgto_espec" & vbCrLf & _
                                                                " WHERE cod_condicao = " & parametros.selecionado.CondiçãoSelecionada & " and codprod <> 0", principal.ConexãoBD_Remoto.RetConexão)
                Da.Fill(dta)
                ' If such rules exist, all items are first reset to N, and then only items
                ' matching a rule are set back to S.
                If dta.Rows.Count > 0 AndAlso dta.Rows(0).Item(0).ToString > 0 Then
                    Dim OcmData As OleDbCommand = AtualizacaoWS.Command(strUapdateNão, principal.ConexãoBD_Cliente.RetConexão())
                    OcmData.ExecuteNonQuery()
                    ' Each item is checked in a fixed order: product ("PRO"), then supplier
                    ' ("FOR", using cod_fornec), then family ("FAM", using cod_familia). A later
                    ' check runs only when the earlier count was zero, and dta keeps the last
                    ' count. For example, with no PRO rule but a FOR rule for the item's supplier,
                    ' the second count is 1, FAM is skipped and the item becomes S.
                    For idx As Integer = 0 To dtable.Rows.Count - 1
                        dta = New DataTable
                        Da = AtualizacaoWS.DataAdapter("SELECT count(codprodtipo) " & vbCrLf & _
                                                                                "  FROM valbera_condicaopgto_espec" & vbCrLf & _
                                                                                " WHERE (cod_condicao = " & parametros.selecionado.CondiçãoSelecionada & " and codprod = " & dtable.Rows(idx)("cod_produto").ToString & " and codprodtipo = 'PRO')", principal.ConexãoBD_Remoto.RetConexão())
                        Da.Fill(dta)
                        If dta.Rows(0).Item(0).ToString = 0 Then
                            dta = New DataTable
                            Da = AtualizacaoWS.DataAdapter("SELECT count(codprodtipo) " & vbCrLf & _
                                                                                    "  FROM valbera_condicaopgto_espec" & vbCrLf & _
                                                                                    " WHERE (cod_condicao = " & parametros.selecionado.CondiçãoSelecionada & " and codprod = " & dtable.Rows(idx)("cod_fornec").ToString & " and codprodtipo = 'FOR')", principal.ConexãoBD_Remoto.RetConexão())
                            Da.Fill(dta)
                        End If
                        If dta.Rows(0).Item(0).ToString = 0 Then
                            dta = New DataTable
                            Da = AtualizacaoWS.DataAdapter("SELECT count(codprodtipo) " & vbCrLf & _
                                                                                    "  FROM valbera_condicaopgto_espec" & vbCrLf & _
                                                                                    " WHERE (cod_condicao = " & parametros.selecionado.CondiçãoSelecionada & " and codprod = " & dtable.Rows(idx)("cod_familia").ToString & " and codprodtipo = 'FAM')", principal.ConexãoBD_Remoto.RetConexão())
                            Da.Fill(dta)
                        End If
                        If dta.Rows(0).Item(0).ToString > 0 Then
                            ' The order number is joined into the text, while the product code is
                            ' passed as the positional parameter.
                            _StrUpdateItem = "Update valbera_peditem set incluido = 'S' Where cod_pedidope = " & Cod_pedidope & " and cod_produto = ?"
                            Try
                                OcmData = AtualizacaoWS.Command(_StrUpdateItem, principal.ConexãoBD_Cliente.RetConexão())
                                OcmData.Parameters.AddWithValue("?", dtable.Rows(idx)("cod_produto"))
                                OcmData.ExecuteNonQuery()
                            Catch ex As Exception
                                MessageBox.Show("erro ao alterar itens: " & ex.Message)
                            End Try
                        End If
                    Next
                Else
                    ' With no special rules for the condition, every item of the order is marked
                    ' as included.
                    Dim OcmData As OleDbCommand = AtualizacaoWS.Command(strUapdate, principal.ConexãoBD_Cliente.RetConexão())
                    OcmData.ExecuteNonQuery()
                End If

            Catch ex As Exception
                ' One failure anywhere in this inclusion step shows a single message and ends the
                ' step. Items already reset to N but not yet checked stay N.
                MessageBox.Show("erro ao alterar itens: " & ex.Message)
            End Try

        Finally
            principal.DefiniIdiomaDoAPP2()
        End Try
    End Sub


    ''' <summary>
    ''' Rows with stock above zero are drawn black, or green when the progressive-discount cell is
    ''' "S". Zero or negative stock is drawn red. An exception here shows a message box from inside
    ''' the paint event.
    ''' </summary>
    Private Sub dtgvProdutos_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dtgvProdutos.RowPostPaint
        Try
            If dtgvProdutos.Rows(e.RowIndex).Cells(qtde_est.Name).Value > 0 Then
                dtgvProdutos.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
                If dtgvProdutos.Item(colDescontoProgressivo.Name, e.RowIndex).Value = "S" Then
                    dtgvProdutos.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Green

                End If

            Else
                dtgvProdutos.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Red
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Handles the moment the grid shows an edit control for a cell.
    ''' </summary>
    Private Sub dtgvProdutos_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dtgvProdutos.EditingControlShowing
        'COnfigurando o começo da edição para validar somente numeros

        Dim Coluna As String

        Try
            ' DataGridView reuses its editing controls across cells. Removing the handler first
            ' keeps the digit filter from staying on other columns or being attached twice.
            RemoveHandler e.Control.KeyPress, AddressOf Me.CheckKey
        Catch ex As Exception

        End Try

        Coluna = dtgvProdutos.Columns(dtgvProdutos.CurrentCell.ColumnIndex).Name

        ' The column name is compared in upper case, so only the "qtde" column gets the digit
        ' filter.
        If Coluna.ToUpper = "QTDE" Then
            Try
                AddHandler e.Control.KeyPress, AddressOf Me.CheckKey
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Setting Handled drops the key. Digits and control keys such as Backspace still pass, so the
    ''' quantity can hold only digits.
    ''' </summary>
    Private Sub CheckKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            ' It is neither a numeric character nor a control character 
            e.Handled = True
        End If
    End Sub

    Private Sub btnexibircasadinhas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This calls FiltraProdutos whichever search mode is checked.
    ''' </summary>
    Private Sub btnexibircasadinhas_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        FiltraProdutos(0)

    End Sub

    ''' <summary>
    ''' Computes the line total each time a row is about to paint, but only while the grid can take
    ''' focus.
    ''' </summary>
    Private Sub dtgvProdutos_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles dtgvProdutos.RowPrePaint
        Try

            If dtgvProdutos.CanFocus Then

                ' The gross value, discount and tax are read from their cells for this row.
                Dim vlBrutoa As Double = dtgvProdutos.Rows(e.RowIndex).Cells(vlBruto.Name).Value
                Dim qtdea As Integer = 0
                Dim vlDescontoA As Double = dtgvProdutos.Rows(e.RowIndex).Cells(vlDesconto.Name).Value
                Dim vlSta As Double = dtgvProdutos.Rows(e.RowIndex).Cells(vlST.Name).Value
                Dim qtdde As String = dtgvProdutos.Rows(e.RowIndex).Cells(qtde.Name).Value.ToString
                ' Non-digits are stripped from the quantity, so "3a" counts as 3 and an empty cell
                ' counts as 0.
                qtdde = Regex.Replace(qtdde, "[^0-9]", "")
                If Not qtdde = "" Then
                    qtdea = CInt(qtdde)
                End If

                ' The total is (gross - discount + tax) × quantity, shown as currency with 2
                ' decimals. For example, (10 - 1 + 0.5) × 3 = 28.5.
                Dim valorfinal As String = FormatCurrency(((vlBrutoa - vlDescontoA) + vlSta) * qtdea, 2)
                ' Clearing DataPropertyName unbinds the column, so the written total is not taken
                ' from or stored to a data field.
                valorfaturar.DataPropertyName = ""
                dtgvProdutos.Rows(e.RowIndex).Cells("valorfaturar").Value = valorfinal

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' When the filter combo is left empty, the grey hint text is put back. The product list is
    ''' then refiltered in the checked search mode.
    ''' </summary>
    Private Sub cbFiltros_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFiltros.Leave

        If cboFiltros.Text = "" Then
            cboFiltros.BackColor = SystemColors.Info
            cboFiltros.Text = "Pesquisa por descrição, código ou código de barras."
        End If

        If btnPesquisarContendo.Checked = True Then
            FiltraProdutos(0)
        Else
            FiltroComeçandoCom(0)
        End If

    End Sub


    ''' <summary>
    ''' Executa is set to False while this handler resets the search box and the other combos. Their
    ''' SelectedIndexChanged handlers check Executa and so skip their own filtering, and the list is
    ''' filtered once at the end.
    ''' </summary>
    Private Sub cbFiltros_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFiltros.SelectedIndexChanged
        If Executa Then
            Executa = False
            txtPesquisar.BackColor = SystemColors.Info
            txtPesquisar.Text = "Pesquisa por descrição, código ou código de barras."

            If cboCategorias.Items.Count > 0 Then
                cboCategorias.SelectedIndex = 0
            End If
            If cboFornecedores.Items.Count > 0 Then
                cboFornecedores.SelectedIndex = 0
            End If
            If btnPesquisarContendo.Checked = True Then
                FiltraProdutos(0)
            Else
                FiltroComeçandoCom(0)
            End If
            Executa = True
        End If
    End Sub


    ''' <summary>
    ''' Opens the combos for the selected product when any exist for the company, segment and
    ''' client, with _Tem passed to both calls.
    ''' </summary>
    Private Sub btnExibirCasadinhas_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExibirCasadinhas.Click

        ' With nothing selected the method leaves early, because the lines below index
        ' SelectedRows(0).
        If dtgvProdutos.SelectedRows.Count = 0 Then Exit Sub
        If Not dtgvProdutos.SelectedRows(0).Index < 0 Then
            Dim _Tem As String = String.Empty
            If frmCasadinha.ExisteCasadinhas(dtgvProdutos.SelectedRows(0).Cells(cod_produto.Name).Value, parametros.selecionado.EmpresaSelecionada, parametros.selecionado.SegmentoSelecionado, _Tem, parametros.selecionado.CLienteSelecionado) Then
                frmCasadinha.CarregaCasadinhas(dtgvProdutos.SelectedRows(0).Cells(cod_produto.Name).Value, _Tem)
            End If
        End If
        ' Focus moves to the quantity cell of the selected row and editing starts, whether or not
        ' any combo was shown.
        dtgvProdutos.CurrentCell = dtgvProdutos.Rows.Item(dtgvProdutos.SelectedRows(0).Index).Cells("qtde")
        dtgvProdutos.BeginEdit(True)

    End Sub

    ''' <summary>
    ''' Uses the same Executa guard as the filter combo handler, here resetting the categories and
    ''' the filter combo before one filtering run.
    ''' </summary>
    Private Sub cboFornecedores_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFornecedores.SelectedIndexChanged
        If Executa Then
            Executa = False
            txtPesquisar.BackColor = SystemColors.Info
            txtPesquisar.Text = "Pesquisa por descrição, código ou código de barras."
            If cboCategorias.Items.Count > 0 Then
                cboCategorias.SelectedIndex = 0
            End If
            If cboFiltros.Items.Count > 0 Then
                cboFiltros.SelectedIndex = 0

            End If
            If btnPesquisarContendo.Checked = True Then
                FiltraProdutos(0)
            Else
                FiltroComeçandoCom(0)

            End If
            Executa = True
        End If
    End Sub


    ''' <summary>
    ''' Double-clicking this label calls Imagens.
    ''' </summary>
    Private Sub Label3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.DoubleClick
        Imagens()
    End Sub

    ''' <summary>
    ''' Clipboard errors are ignored, so a failed copy does nothing visible.
    ''' </summary>
    Private Sub CopiarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem.Click

        Try
            Clipboard.SetText(lblCodigodeBarras.Text)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Maps keyboard shortcuts to buttons through PerformClick, so each shortcut runs the same code
    ''' as a click.
    ''' </summary>
    Private Sub frmPedido_Digitar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+C copies the barcode only when its label has focus.
        If e.Control And e.KeyCode = Keys.C Then
            If lblCodigodeBarras.Focused Then
                Try
                    Clipboard.SetText(lblCodigodeBarras.Text)
                Catch ex As Exception
                End Try
            End If
        ElseIf e.KeyCode = Keys.F2 Then
            btnFinalizar.PerformClick()
        ElseIf e.KeyCode = Keys.F3 Then
            btnItens.PerformClick()
        ElseIf e.KeyCode = Keys.F4 Then
            btnTrocarCabeçalho.PerformClick()
        ElseIf e.KeyCode = Keys.F5 Then
            btnExibirCasadinhas.PerformClick()
        ElseIf e.KeyCode = Keys.F12 Then
            btnFechar.PerformClick()
        ElseIf e.KeyCode = Keys.Up Then
            ' The search box's caret and selection are saved and restored around the row move, so
            ' arrow keys move through the grid without disturbing the text being typed.
            Dim SelectionStart As Integer = txtPesquisar.SelectionStart
            Dim SelectionLength As Integer = txtPesquisar.SelectionLength
            MoverAcima()
            txtPesquisar.SelectionStart = SelectionStart
            txtPesquisar.SelectionLength = SelectionLength

        ElseIf e.KeyCode = Keys.Down Then
            Dim SelectionStart As Integer = txtPesquisar.SelectionStart
            Dim SelectionLength As Integer = txtPesquisar.SelectionLength
            MoverAbaixo()
            txtPesquisar.SelectionStart = SelectionStart
            txtPesquisar.SelectionLength = SelectionLength
        ElseIf e.Control And e.KeyCode = Keys.I Then
            btnVerImagem.PerformClick()
        End If


    End Sub

    ''' <summary>
    ''' Switches to "starts with" search: the checks and tooltip are updated, the list is
    ''' refiltered, and the choice is stored with SaveSetting under the program's name so it can be
    ''' read back later.
    ''' </summary>
    Private Sub btnPesquisarComeçando_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesquisarComeçando.Click
        btnPesquisarComeçando.Checked = True
        btnPesquisarContendo.Checked = False
        btnPesquisar.ToolTipText = btnPesquisarComeçando.ToolTipText
        FiltroComeçandoCom(0)
        SaveSetting("VALBERA", principal.NomedoPrograma, "Forma de Pesquisa", "Começando")
    End Sub

    ''' <summary>
    ''' Switches to "contains" search in the same way: the checks and tooltip are updated, the list
    ''' is refiltered, and the choice is stored.
    ''' </summary>
    Private Sub btnPesquisarContendo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesquisarContendo.Click
        btnPesquisarComeçando.Checked = False
        btnPesquisarContendo.Checked = True
        btnPesquisar.ToolTipText = btnPesquisarContendo.ToolTipText
        FiltraProdutos(0)
        SaveSetting("VALBERA", principal.NomedoPrograma, "Forma de Pesquisa", "Contendo")
    End Sub

    ''' <summary>
    ''' The main search button runs the filter that matches whichever mode is checked.
    ''' </summary>
    Private Sub btnPesquisar_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPesquisar.ButtonClick
        If btnPesquisarContendo.Checked Then
            FiltraProdutos(0)
        Else
            FiltroComeçandoCom(0)
        End If

    End Sub

    ''' <summary>
    ''' Moves the selection up one row only when it is not already on the first row and the grid
    ''' does not have focus.
    ''' </summary>
    Private Sub MoverAcima()
        Try
            ' With no selected rows, SelectedRows(0) throws, and the Catch only logs the error.
            If dtgvProdutos.SelectedRows(0).Index > 0 And Not dtgvProdutos.Focused Then
                dtgvProdutos.Rows(dtgvProdutos.SelectedRows(0).Index - 1).Selected = True
                dtgvProdutos.Rows(dtgvProdutos.SelectedRows(0).Index).Visible = True
                ' Scrolling makes the newly selected cell the first one shown, which keeps it in
                ' view.
                dtgvProdutos.FirstDisplayedCell = dtgvProdutos.SelectedCells(0)
            End If
        Catch ex As Exception
            LogErro("Erro ao tentar se mover bara cima no gridview")
        End Try
    End Sub


End Class
