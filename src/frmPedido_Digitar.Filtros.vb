' Filters, prices and starts orders for the product grid on the order-entry form. FiltraProdutos
' ("contains") and FiltroComeçandoCom ("starts with") build a filter string for bsProdutos from
' the search box and the category, extra-filter and supplier combos. The key, leave and selection
' handlers below choose between the two searches from btnPesquisarContendo and
' btnPesquisarComeçando. The placeholder text "Pesquisa por descrição, código ou código de
' barras." is shared state: every handler treats it as an empty search and puts it back when the
' box is left blank. Grid clicks and key presses send the user to the qtde cell of the selected
' row. CarregaPreçoProduto and CriarCabeçalho read the selecionado values and use the remote and
' client connections.
Partial Public Class frmPedido_Digitar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds an extra SQL condition that limits products to those listed for payment condition
    ''' cod_condicao in valbera_condicaopgto_espec, by supplier (FOR), family (FAM) or product (PRO).
    ''' The first match opens "and (" and later ones join with "or", so the result is one group of
    ''' alternatives ANDed onto the caller's WHERE. For example, rows FOR and PRO give "and
    ''' (p.cod_fornec in(...'FOR') or p.cod_produto in(...'PRO'))". It refers to alias p, so the
    ''' caller's query must alias the product table as p. Returns "" when there are no rows.
    ''' </summary>
    Private Function filtroPorCondição(ByVal cod_condicao)
        ' filtro also serves as the "first group" flag: while it is still empty, the next matching
        ' type opens the parenthesis instead of adding "or".
        Dim filtro As String = ""
        Dim DtTeste As New DataTable

        ' DISTINCT makes each type appear at most once, so each of FOR, FAM and PRO adds at most
        ' one alternative; other type values add nothing.
        Dim cmdCondicao As New OleDb.OleDbCommand("SELECT DISTINCT codprodtipo" & vbCrLf & _
                                  "  FROM valbera_condicaopgto_espec" & vbCrLf & _
                                  " WHERE (cod_condicao = ?)", ConexãoBD_Remoto.RetConexão)
        cmdCondicao.Parameters.AddWithValue("?", cod_condicao)
        Dim daCondicao As New OleDb.OleDbDataAdapter(cmdCondicao)
        daCondicao.Fill(DtTeste)

        For item As Integer = 0 To DtTeste.Rows.Count - 1
            ' When the first row's value is "0", no row adds a condition and the function returns
            ' "".
            If DtTeste.Rows(0).Item(0).ToString <> "0" Then
                If DtTeste.Rows(item).Item(0).ToString = "FOR" Then
                    If filtro = String.Empty Then
                        filtro = filtro + "   and (p.cod_fornec in("
                    Else
                        filtro = filtro + "   or p.cod_fornec in("
                    End If

                    ' Each subquery returns the codprod values stored under one type, and the
                    ' product column named just above is matched against them.
                    filtro = filtro + "select cp.codprod" & vbCrLf & _
                                      "                            from valbera_condicaopgto_espec cp" & vbCrLf & _
                                      "                           where cp.cod_condicao = " & cod_condicao & vbCrLf & _
                                      "                             and cp.codprodtipo = 'FOR')" & vbCrLf

                ElseIf DtTeste.Rows(item).Item(0).ToString = "FAM" Then
                    If filtro = String.Empty Then
                        filtro = filtro + "   and (p.cod_familia in("
                    Else
                        filtro = filtro + "   or p.cod_familia in("
                    End If

                    filtro = filtro + "select cp.codprod" & vbCrLf & _
                                      "                            from valbera_condicaopgto_espec cp" & vbCrLf & _
                                      "                           where cp.cod_condicao = " & cod_condicao & vbCrLf & _
                                      "                             and cp.codprodtipo = 'FAM')" & vbCrLf

                ElseIf DtTeste.Rows(item).Item(0).ToString = "PRO" Then
                    If filtro = String.Empty Then
                        filtro = filtro + "   and (p.cod_produto in("
                    Else
                        filtro = filtro + "   or p.cod_produto in("
                    End If

                    filtro = filtro + "select cp.codprod" & vbCrLf & _
                                      "                            from valbera_condicaopgto_espec cp" & vbCrLf & _
                                      "                           where cp.cod_condicao = " & cod_condicao & vbCrLf & _
                                      "                             and cp.codprodtipo = 'PRO')" & vbCrLf

                End If

            End If

        Next

        ' The closing parenthesis is added only when "and (" was opened, which keeps the
        ' parentheses balanced. An empty result adds nothing to the caller's query.
        If filtro <> String.Empty Then
            filtro = filtro + ")"
        End If

        Return filtro
    End Function

    ''' <summary>
    ''' Sets vlST and vlBruto for grid row linha from a percentage in dpcv_stc. It first looks for a
    ''' rate for this product, client and table, then for this product and table only, and uses 0
    ''' when neither exists. For example, a percentual of 18 with vlLiquido 100 gives vlST 18 and
    ''' vlBruto 118.
    ''' </summary>
    Private Sub CarregaPreçoProduto(ByVal linha As Integer)
        Dim comandoCM As OleDb.OleDbCommand
        Dim ret_ObjBD As String = String.Empty

        comandoCM = New OleDb.OleDbCommand()
        comandoCM.Connection = ConexãoBD_Remoto.RetConexão

        Dim comandoUmaTabela, comandoUmCliente As String

        comandoUmaTabela = "select percentual from dpcv_stc where cod_produto = ?" _
                            & " and cod_tabela = ?"

        comandoUmCliente = "select percentual from dpcv_stc where cod_produto = ?" _
                           & " and cod_cliente = ? and cod_tabela = ?"

        ' OleDb placeholders are positional and their names are ignored, so the AddWithValue calls
        ' must follow the order of the "?" marks: product, client, table.
        comandoCM.CommandText = comandoUmCliente
        comandoCM.Parameters.AddWithValue("?", dtgvProdutos.Rows(linha).Cells("cod_produto").Value)
        comandoCM.Parameters.AddWithValue("?", selecionado.CLienteSelecionado)
        comandoCM.Parameters.AddWithValue("?", selecionado.TabelaSelecionada)
        ' Errors from the client-specific lookup are ignored. ret_ObjBD then stays empty and the
        ' table-wide lookup runs.
        Try
            ' When no row matches, ExecuteScalar returns Nothing. A String holding Nothing equals
            ' String.Empty in VB, so the fallback below runs.
            ret_ObjBD = comandoCM.ExecuteScalar
        Catch ex As Exception
        End Try

        'não encontrou preço para o cliente
        If ret_ObjBD = String.Empty Then
            Try
                comandoCM.CommandText = comandoUmaTabela
                ' The parameters are cleared because the table-only query has two placeholders,
                ' not three.
                comandoCM.Parameters.Clear()
                comandoCM.Parameters.AddWithValue("?", dtgvProdutos.Rows(linha).Cells("cod_produto").Value)
                comandoCM.Parameters.AddWithValue("?", selecionado.TabelaSelecionada)
                ret_ObjBD = comandoCM.ExecuteScalar
            Catch ex As Exception
                MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                LogErro("Erro ao carregar percentual do produto. Erro: " & ex.Message)
                ' If the fallback lookup fails, the row's vlST and vlBruto keep their previous
                ' values.
                Exit Sub
            End Try
        End If

        'não encontrou preço para a tabela
        If ret_ObjBD = String.Empty Then
            ' Assigning 0 stores "0" in the String. Late binding turns it back into a number in
            ' the arithmetic below, so a product with no rate gets vlST 0 and vlBruto equal to
            ' vlLiquido.
            ret_ObjBD = 0
        End If

        ' vlST is the percentage applied to vlLiquido, and vlBruto adds that same amount back onto
        ' vlLiquido.
        dtgvProdutos.Rows(linha).Cells("vlST").Value = (ret_ObjBD * dtgvProdutos.Rows(linha).Cells("vlLiquido").Value) / 100
        dtgvProdutos.Rows(linha).Cells("vlBruto").Value =
        ((ret_ObjBD * dtgvProdutos.Rows(linha).Cells("vlLiquido").Value) / 100) + dtgvProdutos.Rows(linha).Cells("vlLiquido").Value

    End Sub

    ''' <summary>
    ''' Inserts a new order header into valbera_pedcab on the client connection and shows its id in
    ''' txtPedido. Returns True on success. Returns False after showing and logging the error.
    ''' </summary>
    Private Function CriarCabeçalho()
        ' The id is computed before the insert, but it reaches txtPedido only when the insert
        ' succeeds.
        Dim idpedido As String = proximo("valbera_pedcab", "cod_pedidope", 9)
        Dim cmdLocal As New OleDb.OleDbCommand

        cmdLocal.Connection = ConexãoBD_Cliente.RetConexão
        ' Both the success branch and the catch branch call DefiniIdiomaDoAPP2, so this call and
        ' that one bracket the insert either way.
        RestauraIdiomadoAPP2()

        ' Values are written by column position. The 12 "?" marks are filled in the order of the
        ' AddWithValue calls below, and 'E', 'X', '' and 'N' are fixed literals.
        Dim Insert As String = " insert into valbera_pedcab values (?, null, ?, ?, ?, ?, null, ?, null, null, null, null, " & _
                               "?, ?, 'E', null, 'X', null, ?, ?, ?, ?, '', 'N')"

        Try
            cmdLocal.CommandText = Insert
            cmdLocal.Parameters.AddWithValue("?", Licenca)
            cmdLocal.Parameters.AddWithValue("?", idpedido)
            cmdLocal.Parameters.AddWithValue("?", PegaInfoMaquina().idmaquina)
            cmdLocal.Parameters.AddWithValue("?", selecionado.TabelaSelecionada)
            ' The date is passed as fixed-format text, yyyy-MM-dd HH:mm:ss, so the current culture
            ' does not change its form.
            cmdLocal.Parameters.AddWithValue("?", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
            cmdLocal.Parameters.AddWithValue("?", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
            cmdLocal.Parameters.AddWithValue("?", selecionado.CLienteSelecionado)
            cmdLocal.Parameters.AddWithValue("?", selecionado.EmpresaSelecionada)
            cmdLocal.Parameters.AddWithValue("?", selecionado.FormaSelecionada)
            cmdLocal.Parameters.AddWithValue("?", selecionado.CondiçãoSelecionada)
            cmdLocal.Parameters.AddWithValue("?", selecionado.SegmentoSelecionado)
            cmdLocal.Parameters.AddWithValue("?", selecionado.RepresentanteSelecionado)
            cmdLocal.ExecuteNonQuery()
            txtPedido.Text = idpedido
            DefiniIdiomaDoAPP2()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            LogErro("Erro ao criar cabeçalho do pedido. Erro: " & ex.Message)
            DefiniIdiomaDoAPP2()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Restricts bsProdutos with a BindingSource filter expression, in which "*" is the LIKE
    ''' wildcard. The combo conditions are ANDed together, and every search word must appear. When
    ''' Produto is non-zero, no filter is applied; the method instead selects and scrolls to the row
    ''' with that cod_produto.
    ''' </summary>
    Private Sub FiltraProdutos(Optional ByVal Produto As Long = 0)
        Me.Cursor = Cursors.WaitCursor
        Dim filtro As String = ""
        Dim filtroTexto As String = String.Empty
        Dim filtroCombos As String = String.Empty
        ' filtro holds the product code as text; "" means normal filtering.
        If Produto <> 0 Then
            filtro = Produto
        End If

        'Sempre pesquisa apenas produtos que possuem saldo
        If btnItens.Text = "Todos os Itens - F3" Then
            If filtroCombos = String.Empty Then
                filtroCombos = "(qtd_solicitada > 0) "
            Else
                filtroCombos = filtroCombos & " and (qtd_solicitada > 0)"
            End If
        End If

        'filtro por categoria - se não tiver nenhuma categoria selecionada serão exibidos todos os produtos
        If cboCategorias.Text <> "Todas as Categorias" Then
            ' BackColor marks the state: Window when the combo is narrowing the list, Info when it
            ' is at its "all" entry. The same rule applies to cboFiltros and cboFornecedores.
            cboCategorias.BackColor = SystemColors.Window
            If filtroCombos = String.Empty Then
                ' Doubling quotes keeps a category containing an apostrophe a valid literal. The
                ' surrounding "*" lets the text match anywhere in categoria.
                filtroCombos = "(categoria like '*" & cboCategorias.Text.Replace("'", "''") & "*')"
            Else
                filtroCombos = filtroCombos & "and (categoria like '*" & cboCategorias.Text.Replace("'", "''") & "*')"
            End If
        Else
            cboCategorias.BackColor = SystemColors.Info
        End If

        If cboFiltros.SelectedItem = "Casadinhas" Then
            cboFiltros.BackColor = SystemColors.Window
            If filtroCombos = String.Empty Then
                filtroCombos = "(casadinha > 0) "
            Else
                filtroCombos = filtroCombos & " and (casadinha > 0) "
            End If
        ElseIf cboFiltros.SelectedItem = "Promocionados" Then
            cboFiltros.BackColor = SystemColors.Window
            If filtroCombos = String.Empty Then
                filtroCombos = "(promocionado ='S') "
            Else
                filtroCombos = filtroCombos & " and (promocionado ='S') "
            End If
        Else
            cboFiltros.BackColor = SystemColors.Info
        End If

        If cboFornecedores.Text <> "Todos os fornecedores" Then
            cboFornecedores.BackColor = SystemColors.Window
            ' The supplier code comes straight from the combo's SelectedValue, whereas
            ' FiltroComeçandoCom looks the code up by the supplier's displayed name.
            Dim codfornec As String = cboFornecedores.ComboBox.SelectedValue

            ' A value that is not numeric adds no supplier condition, so the list is not narrowed
            ' by supplier.
            If IsNumeric(codfornec) Then
                If filtroCombos = String.Empty Then
                    filtroCombos = "(cod_fornec = " & codfornec & ") "
                Else
                    filtroCombos = filtroCombos & " and (cod_fornec = " & codfornec & ") "
                End If
            End If
        Else
            cboFornecedores.BackColor = SystemColors.Info
        End If

        'filtro por pesquisa
        If txtPesquisar.Text = String.Empty Or txtPesquisar.Text = "Pesquisa por descrição, código ou código de barras." Then
            ' The placeholder text counts as an empty search, just like an empty box.
            filtroTexto = ""
        Else
            Dim s As String = txtPesquisar.Text.Replace("'", "''")
            ' Quotes are doubled, "*" and "%" become spaces, and the text is split on spaces into
            ' words. So "caneta azul" yields "descricao like '*caneta*' and descricao like
            ' '*azul*'".
            Dim vetor() As String = s.Replace("*", " ").Replace("%", " ").Split(New Char() {" "c})

            Dim filtroDescricao As String = String.Empty
            Dim filtroDescricaoDetalhada As String = String.Empty
            ' Two parallel clauses are built, one for descricao and one for espec_detalhada_prod.
            ' A row matches if every word appears in either one of these columns.
            For i As Integer = 0 To vetor.Length - 1
                If filtroDescricao = String.Empty Then
                    filtroDescricao = "descricao like '*" & vetor(i) & "*'"
                    filtroDescricaoDetalhada = "espec_detalhada_prod like '*" & vetor(i) & "*'"
                Else
                    filtroDescricao = filtroDescricao & " and descricao like '*" & vetor(i) & "*'"
                    filtroDescricaoDetalhada = filtroDescricaoDetalhada & " and espec_detalhada_prod like '*" & vetor(i) & "*'"
                End If

            Next

            ' The cleaned text is written back to the box, and the code and barcode comparisons
            ' below read it from there.
            txtPesquisar.Text = txtPesquisar.Text.Replace("*", " ").Replace("%", " ")

            ' Whole-number input also matches cod_produto exactly and cod_barras as text. These
            ' two alternatives are not ANDed with the combos. For example, "7891" with a category
            ' chosen shows product 7891 whatever its category, plus description matches within
            ' that category.
            If Long.TryParse(txtPesquisar.Text, Nothing) Then
                If filtroCombos = String.Empty Then
                    filtroTexto = "(cod_produto = " & txtPesquisar.Text & ") or (" & filtroDescricao & ") or (" & filtroDescricaoDetalhada & ") or (cod_barras = '" & txtPesquisar.Text & "')"
                Else
                    filtroTexto = "(cod_produto = " & txtPesquisar.Text & ") or (" & filtroDescricao & " and " & filtroCombos & _
                    ") or (" & filtroDescricaoDetalhada & " and " & filtroCombos & ") or (cod_barras = '" & txtPesquisar.Text & "')"
                End If
            Else
                ' Text that is not a whole number is never compared with cod_produto, because that
                ' comparison uses an unquoted number.
                If filtroCombos = String.Empty Then
                    filtroTexto = "(" & filtroDescricao & ") or (" & filtroDescricaoDetalhada & ") or (cod_barras = '" & txtPesquisar.Text.Replace("'", "''") & "')"
                Else
                    filtroTexto = "(" & filtroDescricao & " and " & filtroCombos & ") or (" & filtroDescricaoDetalhada & " and " & filtroCombos & _
                    ") or (cod_barras = '" & txtPesquisar.Text.Replace("'", "''") & "')"
                End If
            End If
        End If


        ' A text filter already embeds the combo conditions, so it takes precedence. Otherwise the
        ' combo conditions are used alone, and an empty string clears the filter.
        If filtro = "" Then
            If filtroTexto <> String.Empty Then
                'has text
                bsProdutos.Filter = filtroTexto
            ElseIf filtroCombos <> String.Empty Then
                'has combos but havenot text
                bsProdutos.Filter = filtroCombos
            Else
                'All
                bsProdutos.Filter = ""
            End If
        Else
            ' The row is located with bsProdutos.Find under the current filter, and the index it
            ' returns is used as the grid row index for both selecting and scrolling.
            dtgvProdutos.Rows(bsProdutos.Find("cod_produto", filtro)).Selected = True
            dtgvProdutos.FirstDisplayedScrollingRowIndex = bsProdutos.Find("cod_produto", filtro)
        End If
        ' Focus moves to the grid only when rows remain after filtering.
        If dtgvProdutos.Rows.Count > 0 Then
            dtgvProdutos.Focus()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same flow and precedence as FiltraProdutos, but it matches prefixes. The category and
    ''' description patterns end in "*" only, and the whole search text forms one pattern rather
    ''' than separate words. espec_detalhada_prod is not searched.
    ''' </summary>
    Private Sub FiltroComeçandoCom(Optional ByVal Produto As Long = 0)
        Me.Cursor = Cursors.WaitCursor
        Dim filtro As String = ""
        Dim filtroTexto As String = String.Empty
        Dim filtroCombos As String = String.Empty

        If Produto <> 0 Then
            filtro = Produto
        End If

        'Sempre pesquisa apenas produtos que possuem saldo
        If btnItens.Text = "Todos os Itens - F3" Then
            If filtroCombos = String.Empty Then
                filtroCombos = "(qtd_solicitada > 0) "
            Else
                filtroCombos = filtroCombos & " and (qtd_solicitada > 0)"
            End If
        End If

        'filtro por categoria - se não tiver nenhuma categoria selecionada serão exibidos todos os produtos
        If cboCategorias.Text <> "Todas as Categorias" Then
            cboCategorias.BackColor = SystemColors.Window
            If filtroCombos = String.Empty Then
                ' With only a trailing "*", the category value must start with the combo text.
                filtroCombos = "(categoria like '" & cboCategorias.Text & "*')"
            Else
                filtroCombos = filtroCombos & "and (categoria like '" & cboCategorias.Text & "*')"
            End If
        Else
            cboCategorias.BackColor = SystemColors.Info
        End If

        If cboFiltros.SelectedItem = "Casadinhas" Then
            cboFiltros.BackColor = SystemColors.Window
            If filtroCombos = String.Empty Then
                filtroCombos = "(casadinha > 0) "
            Else
                filtroCombos = filtroCombos & " and (casadinha > 0) "
            End If
        ElseIf cboFiltros.SelectedItem = "Promocionados" Then
            cboFiltros.BackColor = SystemColors.Window
            If filtroCombos = String.Empty Then
                filtroCombos = "(promocionado ='S') "
            Else
                filtroCombos = filtroCombos & " and (promocionado ='S') "
            End If
        Else
            cboFiltros.BackColor = SystemColors.Info
        End If
        If cboFornecedores.Text <> "Todos os fornecedores" Then
            cboFornecedores.BackColor = SystemColors.Window
            ' The supplier code is read from valbera_fornecedor by matching fantasia_fornec to the
            ' combo text. If no row matches, the result is not numeric and no supplier condition
            ' is added.
            Dim codfornec As String = AtualizacaoWS.Command("select cod_fornec from valbera_fornecedor where fantasia_fornec = '" & cboFornecedores.Text.Replace("'", "''") & "'", ConexãoBD_Remoto.RetConexão).ExecuteScalar

            If IsNumeric(codfornec) Then
                If filtroCombos = String.Empty Then
                    filtroCombos = "(cod_fornec = " & codfornec & ") "
                Else
                    filtroCombos = filtroCombos & " and (cod_fornec = " & codfornec & ") "
                End If
            End If
        Else
            cboFornecedores.BackColor = SystemColors.Info
        End If

        'filtro por pesquisa
        If txtPesquisar.Text = String.Empty Or txtPesquisar.Text = "Pesquisa por descrição, código ou código de barras." Then
            filtroTexto = ""
        Else
            Dim filtroDescricao As String = String.Empty
            ' The whole text, with quotes doubled, becomes a single prefix: "cane" gives
            ' "descricao like 'cane*'".
            filtroDescricao = "descricao like '" & txtPesquisar.Text.Replace("'", "''") & "*'"

            txtPesquisar.Text = txtPesquisar.Text.Replace("*", " ").Replace("%", " ")

            ' Numeric text also matches cod_produto and cod_barras exactly.
            If IsNumeric(txtPesquisar.Text) Then
                If filtroCombos = String.Empty Then
                    filtroTexto = "(cod_produto = " & txtPesquisar.Text & ") or (" & filtroDescricao & ") or (cod_barras = '" & txtPesquisar.Text & "')"
                Else
                    ' AND binds tighter than OR, so this reads (code) or (description and combos
                    ' and combos) or (barcode). Repeating filtroCombos changes nothing, and the
                    ' code and barcode matches ignore the combos.
                    filtroTexto = "(cod_produto = " & txtPesquisar.Text & ") or (" & filtroDescricao & " and " & filtroCombos & _
                    ") and (" & filtroCombos & ") or (cod_barras = '" & txtPesquisar.Text & "')"
                End If
            Else
                If filtroCombos = String.Empty Then
                    filtroTexto = "(" & filtroDescricao & ") or (cod_barras = '" & txtPesquisar.Text.Replace("'", "''") & "')"
                Else
                    ' Read the same way, this gives (description and combos) or (barcode), so a
                    ' barcode match ignores the combos.
                    filtroTexto = "(" & filtroDescricao & " and " & filtroCombos & ")  and (" & filtroCombos & _
                    ") or (cod_barras = '" & txtPesquisar.Text.Replace("'", "''") & "')"
                End If
            End If
        End If


        If filtro = "" Then
            If filtroTexto <> String.Empty Then
                'has text
                bsProdutos.Filter = filtroTexto
            ElseIf filtroCombos <> String.Empty Then
                'has combos but havenot text
                bsProdutos.Filter = filtroCombos
            Else
                'All
                bsProdutos.Filter = ""
            End If
        Else
            ' As in FiltraProdutos, the index from bsProdutos.Find is used directly as the grid
            ' row index.
            dtgvProdutos.Rows(bsProdutos.Find("cod_produto", filtro)).Selected = True
            dtgvProdutos.FirstDisplayedScrollingRowIndex = bsProdutos.Find("cod_produto", filtro)
        End If
        If dtgvProdutos.Rows.Count > 0 Then
            dtgvProdutos.Focus()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The pointer handlers use late binding on sender, so they work for any control with Tag and
    ''' BorderStyle. The border is FixedSingle while the pointer is over the control and None after
    ''' it leaves, and each handler also passes the control's Tag to Carta_Nautica.
    ''' </summary>
    Private Sub EnterMouse(ByVal sender As Object, ByVal e As EventArgs)
        Carta_Nautica("GF", "SP", sender.TAG)
        sender.borderstyle = BorderStyle.FixedSingle
    End Sub

    Private Sub LeaveMouse(ByVal sender As Object, ByVal e As EventArgs)
        Carta_Nautica("LF", "SP", sender.TAG)
        sender.borderstyle = BorderStyle.None
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub txtPesquisar_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPesquisar.Enter
        ' Clearing the placeholder on entry lets typing start in a blank box. The leave handlers
        ' restore it if the box is left empty.
        If txtPesquisar.Text = "Pesquisa por descrição, código ou código de barras." Then
            txtPesquisar.BackColor = SystemColors.Window
            txtPesquisar.Text = ""
        End If
    End Sub

    Private Sub txtPesquisar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If txtPesquisar.Text = "" Then
            txtPesquisar.BackColor = SystemColors.Info
            txtPesquisar.Text = "Pesquisa por descrição, código ou código de barras."
        End If
    End Sub

    Private Sub txtPesquisar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPesquisar.KeyDown
        ' Enter or Alt+P runs the search of whichever mode is checked. If neither button is
        ' checked, nothing runs here.
        If e.KeyCode = Keys.Enter Or (e.Alt = True And e.KeyCode = Keys.P) Then
            If btnPesquisarComeçando.Checked Then
                FiltroComeçandoCom(0)
            ElseIf btnPesquisarContendo.Checked Then
                FiltraProdutos(0)
            End If

        ElseIf e.KeyValue.ToString = 192 Or (e.Shift = True And e.KeyCode = Keys.D8) Or (e.Shift = True And e.KeyCode = Keys.D5) _
        Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            ' Shift+D8 and Shift+D5 (the "*" and "%" keys on a US layout) are suppressed, matching
            ' the wildcards the filters strip. Up, Down and KeyValue 192 are swallowed as well.
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub dtgvProdutos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgvProdutos.KeyDown
        Try
            ' Alt+P returns to the search box with its text selected. A SelectionLength of
            ' MaxLength covers the whole text.
            If (e.Alt = True And e.KeyCode = Keys.P) Then
                txtPesquisar.Focus()
                txtPesquisar.SelectionStart = 0
                txtPesquisar.SelectionLength = txtPesquisar.MaxLength
            ElseIf e.KeyCode = Keys.D1 Or e.KeyCode = Keys.D2 Or e.KeyCode = Keys.D3 Or e.KeyCode = Keys.D4 _
            Or e.KeyCode = Keys.D5 Or e.KeyCode = Keys.D6 Or e.KeyCode = Keys.D7 Or e.KeyCode = Keys.D8 _
            Or e.KeyCode = Keys.D9 Or e.KeyCode = Keys.D0 Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down _
            Or e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Or e.KeyCode = Keys.NumPad0 _
            Or e.KeyCode = Keys.NumPad1 Or e.KeyCode = Keys.NumPad2 Or e.KeyCode = Keys.NumPad3 Or e.KeyCode = Keys.NumPad4 _
            Or e.KeyCode = Keys.NumPad5 Or e.KeyCode = Keys.NumPad6 Or e.KeyCode = Keys.NumPad7 Or e.KeyCode = Keys.NumPad8 _
              Or e.KeyCode = Keys.NumPad9 Then
                ' Digits, numpad digits, arrows and Enter open the qtde cell of the selected row
                ' for editing. Any exception, such as there being no selected row, is ignored.
                dtgvProdutos.CurrentCell = dtgvProdutos.Rows(dtgvProdutos.SelectedRows(0).Index).Cells("qtde")
                dtgvProdutos.BeginEdit(True)
            End If

        Catch ex As Exception
        End Try

    End Sub

    Private Sub dtgvProdutos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgvProdutos.CellClick
        'BUSCA CASADINHAS
        If dtgvProdutos.Columns(e.ColumnIndex).Name = colCasadinha.Name And e.RowIndex >= 0 Then

            ' Combos are looked up only when the casadinha count is at least 1. resultado is
            ' passed to ExisteCasadinhas and then on to CarregaCasadinhas.
            If dtgvProdutos.Rows(e.RowIndex).Cells(colCasadinha.Name).Value >= 1 Then
                Dim resultado As String = String.Empty

                If frmCasadinha.ExisteCasadinhas(dtgvProdutos.Rows(e.RowIndex).Cells(cod_produto.Name).Value, selecionado.EmpresaSelecionada, selecionado.SegmentoSelecionado, resultado, selecionado.CLienteSelecionado) Then
                    frmCasadinha.CarregaCasadinhas(dtgvProdutos.Rows(e.RowIndex).Cells(cod_produto.Name).Value, resultado)
                End If
            End If

        ElseIf dtgvProdutos.Columns(e.ColumnIndex).Name = colDescontoProgressivo.Name And e.RowIndex >= 0 Then
            ' Each click on the progressive-discount column creates a new frmDescProgress and
            ' passes it the product, the company and the row's vlBruto.
            Dim frmdesc As New frmDescProgress
            frmdesc.CarregaDescontos(dtgvProdutos.Rows(e.RowIndex).Cells(cod_produto.Name).Value, selecionado.EmpresaSelecionada, _
                                      dtgvProdutos.Rows(e.RowIndex).Cells(vlBruto.Name).Value)

        End If

        ' Every click, in any column, ends by editing qtde on the selected row, when there is one.
        If dtgvProdutos.SelectedRows.Count > 0 Then
            dtgvProdutos.CurrentCell = dtgvProdutos.Rows(dtgvProdutos.SelectedRows(0).Index).Cells("qtde")
            dtgvProdutos.BeginEdit(True)
        End If
    End Sub

    Private Sub cboCategorias_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategorias.SelectedIndexChanged
        ' Executa is cleared while this handler resets the other controls and is set back at the
        ' end. While it is False, this handler does nothing.
        If Executa Then
            Executa = False
            txtPesquisar.BackColor = SystemColors.Info
            ' Choosing a category resets the search text, the extra filter and the supplier to
            ' their first entries, then reruns the search. Any state other than "contains" checked
            ' runs the prefix search.
            txtPesquisar.Text = "Pesquisa por descrição, código ou código de barras."

            If cboFiltros.Items.Count > 0 Then
                cboFiltros.SelectedIndex = 0
            End If

            If cboFornecedores.Items.Count > 0 Then
                cboFornecedores.SelectedIndex = 0
            End If

            If btnPesquisarContendo.Checked Then
                FiltraProdutos(0)
            Else
                FiltroComeçandoCom(0)
            End If

            Executa = True
        End If
    End Sub

    ''' <summary>
    ''' This handler serves both txtPesquisar.Leave and cboCategorias.Leave. It restores the
    ''' placeholder if the box is empty, then reapplies the current mode's filter, so leaving either
    ''' control refreshes the list.
    ''' </summary>
    Private Sub txtPesquisar_Leave_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPesquisar.Leave, cboCategorias.Leave
        If txtPesquisar.Text = "" Then
            txtPesquisar.BackColor = SystemColors.Info
            txtPesquisar.Text = "Pesquisa por descrição, código ou código de barras."
        End If

        If btnPesquisarContendo.Checked Then
            FiltraProdutos(0)
        Else
            FiltroComeçandoCom(0)
        End If
    End Sub

End Class
