' Loads what the order-entry form needs from the remote OleDb connection: the header fields and
' minimum order value, the category and supplier filter lists, and the product grid. Each loader
' reads its keys from selecionado and returns True on success or False after reporting or logging
' the error. CarregaProdutos builds its product query from filtroPorCasadinhas and
' filtroPorCondição and fills tbprod. It then adds computed tax, net-price and
' progressive-discount columns to each row, and binds the table to bsProdutos only at the end. For
' an existing order it also reads quantities from the client connection.
Imports System.Data.OleDb
Imports ElnoNix.parametros

Partial Public Class frmPedido_Digitar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Late-bound event handler that reads the sender's Tag. A non-empty tag goes to
    ''' funcoes.Carta_Nautica and then to FiltraProdutos with the numeric text before the first "-".
    ''' For example, tag "15-abc" filters by "15", while "abc-2" or "abc" filters by 0.
    ''' </summary>
    Private Sub ChamarHTTP(sender As Object, e As EventArgs)

        ' Convert.ToString turns a missing Tag into "", so senders without a tag do nothing.
        If Convert.ToString(sender.tag) <> "" Then
            funcoes.Carta_Nautica("CL", "SP", (sender.TAG))
            ' A tag with no "-" gives the whole tag as element 0, so a tag of "7" filters by 7.
            ' IIf evaluates both branches before choosing one.
            FiltraProdutos(IIf(IsNumeric(sender.tag.ToString().Split("-")(0)), sender.tag.ToString().Split("-")(0), 0))
        End If

    End Sub

    ''' <summary>
    ''' Fills the client, address, table, condition and payment-form controls, then sets
    ''' PedidoMinimo to the largest of three configured minimums. One command is reused, with its
    ''' CommandText replaced at each step. The first failing query returns False, so later controls
    ''' keep their previous text.
    ''' </summary>
    Private Function CarregaCondições()

        Dim condição As Double = 0.0 'Valor do Pedido Minimo pela Condição de pagamento no cadastro do cliente
        Dim condição_tabela As Double = 0.0 'Valor do Pedido Minimo pela Condição de pagamento na associação Condição x Tabela
        Dim Forma_pgto As Double = 0.0 'Valor do Pedido Minimo pela Forma de Pagamento 

        Dim sql As String
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand

        cmd.Connection = ConexãoBD_Remoto.RetConexão

        Try
            sql = "select razao from valbera_cliente where cod_cliente = " & selecionado.CLienteSelecionado
            cmd.CommandText = sql
            ' A client with no row returns Nothing, which leaves the label empty instead of
            ' raising an error.
            lblCliente.Text = cmd.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            funcoes.LogErro("Erro ao executar consulta:'" & cmd.CommandText & "'")
            Return False
        End Try

        Try
            'montar controles com os dados do cliente e do pedido

            sql = "select endereco & ' (' &  bairro & ') - ' & cidade & ' / ' & uf from valbera_cliente where cod_cliente = " & selecionado.CLienteSelecionado
            cmd.CommandText = sql
            ' The concatenation runs inside the query, giving text such as "Rua X (Centro) -
            ' Cidade / SP".
            lblEndereco.Text = cmd.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            funcoes.LogErro("Erro ao executar consulta:'" & cmd.CommandText & "'")
            Return False
        End Try

        Try
            'montar controles com os dados do cliente e do pedido
            sql = "SELECT descricao FROM  valbera_tabelapreco Where cod_tabela = " & selecionado.TabelaSelecionada
            cmd.CommandText = sql
            txtTabela.Text = cmd.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            funcoes.LogErro("Erro ao executar consulta:'" & cmd.CommandText & "'")
            Return False
        End Try

        Try
            sql = "SELECT descricao FROM   valbera_condicaopgto Where cod_prazo = " & selecionado.CondiçãoSelecionada
            cmd.CommandText = sql
            txtCondiçãodePagamento.Text = cmd.ExecuteScalar

        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            funcoes.LogErro("Erro ao executar consulta:'" & cmd.CommandText & "'")
            Return False
        End Try

        Try
            'montar controles com os dados do cliente e do pedido
            sql = "SELECT descricao FROM  valbera_formapgto Where cod_formapgto = " & selecionado.FormaSelecionada
            cmd.CommandText = sql
            txtFormadePagamento.Text = cmd.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            funcoes.LogErro("Erro ao executar consulta:'" & cmd.CommandText & "'")
            Return False
        End Try

        Try
            sql = "select cpc.valorpedidominimo " _
                & "from valbera_condicaopgtocliente cpc " _
                & "where cpc.cod_cliente = " & selecionado.CLienteSelecionado _
                & " and cpc.cod_prazo = " & selecionado.CondiçãoSelecionada

            cmd.CommandText = sql
            ' No matching row yields Nothing, which converts to 0, so that source does not raise
            ' the minimum. A row holding NULL fails the conversion instead and returns False.
            condição = cmd.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        Try
            sql = "SELECT x.valorpedidominimo FROM valbera_condicaopgtotabelapreco x " _
            & "WHERE x.cod_empresa = " & selecionado.EmpresaSelecionada _
            & " AND x.cod_tabela = " & selecionado.TabelaSelecionada _
            & " AND x.cod_prazo = " & selecionado.CondiçãoSelecionada

            cmd.CommandText = sql
            ' Keyed by company, price table and condition together, so a different table under the
            ' same condition can have its own minimum.
            condição_tabela = cmd.ExecuteScalar

        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            funcoes.LogErro("Erro ao executar consulta:'" & cmd.CommandText & "'")
            Return False
        End Try

        Try
            sql = "SELECT x.valor_pedido_minimo FROM valbera_formapgto x " _
            & "WHERE x.cod_formapgto = " & selecionado.FormaSelecionada


            cmd.CommandText = sql
            ' A payment form with no row yields 0, the same as the two sources above.
            Forma_pgto = cmd.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            funcoes.LogErro("Erro ao executar consulta:'" & cmd.CommandText & "'")
            Return False
        End Try

        'Verifica qual o maior valor do pedido minimo
        If (condição >= Forma_pgto And condição >= condição_tabela) Then
            ' The first branch whose value is at least both others wins, so ties favour condição,
            ' then Forma_pgto. Example: condição 100, Forma_pgto 250 and condição_tabela 250 take
            ' the second branch, giving 250. With ordinary numbers one of the three branches
            ' always matches.
            PedidoMinimo = condição
        ElseIf (Forma_pgto >= condição And Forma_pgto >= condição_tabela) Then
            PedidoMinimo = Forma_pgto
        ElseIf (condição_tabela >= condição And condição_tabela >= Forma_pgto) Then
            PedidoMinimo = condição_tabela
        End If

        ' FormatCurrency follows the current culture, so 250 shows as "R$ 250,00" under pt-BR.
        txtPedidoMinimo.Text = "Pedido Mínimo: " & FormatCurrency(PedidoMinimo, 2)

        Return True

    End Function

    ''' <summary>
    ''' Two independent blocks: a category failure is logged and the supplier list still loads. The
    ''' result is False if either block failed, and errors are only logged, with no message box.
    ''' </summary>
    Private Function CarregaCategorias()

        Dim sql As String = String.Empty
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        Dim OK As Boolean = True

        Try

            'ADICIONADO NESSA VERSÃO PARA MOSTRAR AS CATEGORIAS
            'Categorias


            sql = "select * " _
                & "from valbera_categorias " _
                & "order by categoria"

            da = New OleDbDataAdapter(sql, ConexãoBD_Remoto.RetConexão)
            ' All columns are read, but only categoria is used below.
            da.Fill(dt)

            ' Index 0 is the "all" entry, selected below. A failure partway leaves the items added
            ' so far. A change of header loads the list again, so the previous items go first.
            cboCategorias.Items.Clear()
            cboCategorias.Items.Add("Todas as Categorias")

            ' Categories follow the query's alphabetical order after the fixed first entry.
            For linha As Integer = 0 To dt.Rows.Count - 1
                cboCategorias.Items.Add(dt.Rows(linha).Item("categoria"))
            Next

            cboCategorias.SelectedIndex = 0

        Catch ex As Exception
            funcoes.LogErro("Erro ao carregar Categorias. Erro: " & ex.Message)
            OK = False
        End Try

        'Fornecedores

        Try

            dt = New DataTable
            ' The second SELECT adds a synthetic row with cod_fornec 0 and ordem 0, so ordering by
            ' ordem puts it first. UNION removes duplicate rows, so one such entry remains however
            ' many suppliers exist. If valbera_fornecedor is empty, neither part returns rows.
            sql = "select cod_fornec, fantasia_fornec, 1 as ordem " _
                & " from valbera_fornecedor where status = 'A'" _
                & " union" _
                & " select 0 as cod_fornec, " _
                & "      'Todos os fornecedores' as fantasia_fornec, " _
                & "      0 as ordem " _
                & " from valbera_fornecedor order by ordem, fantasia_fornec"

            da = New OleDbDataAdapter(sql, ConexãoBD_Remoto.RetConexão)
            da.Fill(dt)
            ' DisplayMember and ValueMember are set before binding, so the combo shows names and
            ' yields cod_fornec even in a change event raised by the binding itself.
            cboFornecedores.ComboBox.DisplayMember = "fantasia_fornec"
            cboFornecedores.ComboBox.ValueMember = "cod_fornec"
            cboFornecedores.ComboBox.DataSource = dt
            ' Highlights the supplier filter once the list has loaded.
            cboFornecedores.BackColor = SystemColors.Info
        Catch ex As Exception
            funcoes.LogErro("Erro ao carregar Fornecedores. Erro: " & ex.Message)
            OK = False

        End Try

        Return OK


    End Function

    ''' <summary>
    ''' With no Cod_pedidoPe the order number is taken from txtPedido and the grid starts empty. A
    ''' code passed in means an existing order whose saved quantities and discounts are restored.
    ''' Returns True only after the whole table is built and bound.
    ''' </summary>
    Private Function CarregaProdutos(Optional ByVal Cod_pedidoPe As String = "")


        Dim Casadinha As Boolean = False
        Dim frmTmp As New frmCasadinha
        Dim Create_Carrinho As Boolean = True

        Dim CodUF As String
        Dim Ajustemanual As Double

        DefiniIdiomaDoAPP2()

        Try
            ' If this fails CodUF stays Nothing; the ST query below substitutes an empty string
            ' for it.
            CodUF = AtualizacaoWS.Command("select uf from valbera_cliente where cod_cliente = " & selecionado.CLienteSelecionado, ConexãoBD_Remoto.RetConexão).ExecuteScalar

        Catch ex As Exception
            LogErro("Erro ao carregar UF do cliente. Erro: " & ex.Message)
        End Try

        Try
            Ajustemanual = AtualizacaoWS.Command("select coef_ajuste from valbera_cliente where cod_cliente = " & selecionado.CLienteSelecionado, ConexãoBD_Remoto.RetConexão).ExecuteScalar
            ' The client's coefficient is added to the selection's adjustment, and that sum
            ' multiplies p.preco in the product query. Each call adds it again. If the read fails,
            ' the adjustment is left unchanged.
            selecionado.PercentualdeAjuste += Ajustemanual
        Catch ex As Exception
            Ajustemanual = 0
        End Try

        Try
            Dim cmdSt As OleDbCommand = AtualizacaoWS.Command("select s.valor from valbera_aplicarst s where s.cod_empresa = " & selecionado.EmpresaSelecionada & " and s.uf = ?", ConexãoBD_Remoto.RetConexão)
            ' OleDb binds "?" markers by position, so this single parameter fills the uf
            ' placeholder.
            cmdSt.Parameters.AddWithValue("?", If(CodUF, String.Empty))
            ' No row returns Nothing, which is not "L", so Casadinha stays False.
            If cmdSt.ExecuteScalar = "L" Then
                Casadinha = True
            End If
        Catch ex As Exception
            LogErro("Erro ao verificar se a aplicação do st é sobre o valor liquido. Erro: " & ex.Message)
        End Try


        Try

            Try
                ' Removes valbera_casadinhaempresa rows for companies with no price table linked to a
                ' client, and valbera_casadinhacli rows for clients no longer in valbera_cliente. Errors
                ' are ignored so the product load still runs.
                Dim cmd As OleDbCommand = AtualizacaoWS.Command("delete from valbera_casadinhaempresa where cod_empresa not in(select tp.cod_empresa from valbera_tabelapreco tp,valbera_tabprecocliente tc,valbera_cliente c where tp.cod_tabela = tc.cod_tabela And tc.cod_cliente = c.cod_cliente order by descricao asc)", ConexãoBD_Remoto.RetConexão)
                cmd.ExecuteNonQuery()
                Dim cmd2 As OleDbCommand = AtualizacaoWS.Command("delete from valbera_casadinhacli where cod_cliente not in(select cod_cliente from valbera_cliente)", ConexãoBD_Remoto.RetConexão)
                cmd2.ExecuteNonQuery()
            Catch ex As Exception

            End Try


            ' An empty argument is the new-cart case; any other value selects restoring an
            ' existing order.
            If Cod_pedidoPe = "" Then
                Cod_pedidoPe = txtPedido.Text
                Create_Carrinho = True
            Else
                Create_Carrinho = False
            End If


            ' The old binding is dropped before refilling, so the grid never shows a half-built
            ' table.
            tbprod = New DataTable
            bsProdutos.DataSource = Nothing

            'montar o data table de produtos - Já vem com os produtos que não estão no estoque por último
            'rotina de ordenação de produtos sem estoque
            Dim sql As String = "select p.cod_produto," _
            & vbCrLf & "       p.cod_familia," _
            & vbCrLf & "       p.espec_detalhada_prod," _
            & vbCrLf & "       p.descricao," _
            & vbCrLf & "       p.dt_inclusao," _
            & vbCrLf & "       p.cod_fornec," _
            & vbCrLf & "       p.Categoria," _
            & vbCrLf & "       p.cod_barras," _
            & vbCrLf & "       p.promocionado," _
            & vbCrLf & "       p.qtd_embvenda," _
            & vbCrLf & "       p.tp_embalagem," _
            & vbCrLf & "       p.qtde_est," _
            & vbCrLf & "       p.preco * " & selecionado.PercentualdeAjuste.Replace(",", ".") & " + p.acrescimo as preco," _
            & vbCrLf & "       (p.preco * " & selecionado.PercentualdeAjuste.Replace(",", ".") & " + p.acrescimo) * (p.desconto / (p.preco / 100) / 100) as desconto," _
            & vbCrLf & "       p.cod_cliente," _
            & vbCrLf & "       p.cod_tabela" _
            & filtroPorCasadinhas(selecionado.EmpresaSelecionada, selecionado.SegmentoSelecionado, selecionado.CLienteSelecionado) _
            & vbCrLf & "  from dpcv_prod p" & vbCrLf & " where p.cod_cliente = " & selecionado.CLienteSelecionado _
            & vbCrLf & "   and p.cod_tabela = " & selecionado.TabelaSelecionada _
            & vbCrLf & "   and p.indbloqafv <> 'B' " _
            & vbCrLf & filtroPorCondição(selecionado.CondiçãoSelecionada) & vbCrLf _
            & " order by p.descricao asc"

            ' The query scales prices by the adjustment and adds p.acrescimo. Commas in the
            ' adjustment become dots so it reads as a SQL decimal. The discount is re-derived as a
            ' percentage of the raw price and applied to the adjusted price. Example: preco 50,
            ' desconto 5, adjustment 1.1 and acrescimo 0 give preco 55 and a 10% discount of 5.5.
            ' filtroPorCasadinhas adds the casadinha column, and filtroPorCondição appends to the
            ' WHERE clause.
            Dim da As New OleDbDataAdapter(sql, ConexãoBD_Remoto.RetConexão)
            da.Fill(tbprod)

            ' desconto normally comes from the query; it is added only if the result lacks it.
            If Not tbprod.Columns.Contains("desconto") Then
                tbprod.Columns.Add("desconto")
            End If

            ' Dropping and re-adding gives an untyped (String) empty column each time. st,
            ' precoliquido, precofaturar and descprogressivo therefore hold text, such as
            ' formatted currency.
            If Not tbprod.Columns.Contains("st") Then
                tbprod.Columns.Add("st")

            Else
                tbprod.Columns.Remove("st")
                tbprod.Columns.Add("st")
            End If

            If Not tbprod.Columns.Contains("precoliquido") Then
                tbprod.Columns.Add("precoliquido")

            Else
                tbprod.Columns.Remove("precoliquido")
                tbprod.Columns.Add("precoliquido")
            End If

            If Not tbprod.Columns.Contains("precofaturar") Then
                tbprod.Columns.Add("precofaturar")

            Else
                tbprod.Columns.Remove("precofaturar")
                tbprod.Columns.Add("precofaturar")
            End If

            ' A number, so the filters' "qtd_solicitada > 0" compares numbers (a text column raises
            ' an error there as soon as a quantity is typed).
            If Not tbprod.Columns.Contains("qtd_solicitada") Then
                tbprod.Columns.Add("qtd_solicitada", GetType(Integer))

            Else
                tbprod.Columns.Remove("qtd_solicitada")
                tbprod.Columns.Add("qtd_solicitada", GetType(Integer))
            End If

            If Not tbprod.Columns.Contains("descprogressivo") Then
                tbprod.Columns.Add("descprogressivo")

            Else
                tbprod.Columns.Remove("descprogressivo")
                tbprod.Columns.Add("descprogressivo")
            End If

            ' One frmDescProgress instance answers the progressive-discount question for every
            ' row.
            Dim descprogressivo As New frmDescProgress

            For linha_prod As Integer = 0 To tbprod.Rows.Count - 1
                Dim st_prod As inf_dm_st = Dados_St(tbprod.Rows(linha_prod).Item("cod_produto").ToString)
                Dim precoSt As Double = 0
                Dim precoAux As Double = tbprod.Rows(linha_prod).Item("preco")
                ' Net price is the adjusted price minus the row discount, taken before any
                ' progressive-discount reset below.
                Dim precoLiquidoAux As Double = tbprod.Rows(linha_prod).Item("preco") - tbprod.Rows(linha_prod).Item("desconto")

                Dim qtdembvenda_temp_prodsupl As Double = tbprod.Rows(linha_prod).Item("qtd_embvenda")

                ' Three ways to compute ST. The first is a fixed base: base_calculo 100 at
                ' aliquota_st_bc 18 gives 18.
                If st_prod.tp_aplica_base = "S" Then
                    precoSt = System.Convert.ToDouble((st_prod.base_calculo * st_prod.aliquota_st_bc) / 100)
                Else
                    ' Reduced-base path. Example: price 100 with reducao_vpe 10 gives 90; mva 40
                    ' raises it to 126; ST at 18% is 22.68; ICMS at 12% of 90 is 10.8; precoSt is
                    ' 11.88.
                    If st_prod.ind_calc_vpe = "S" Then
                        Dim valor_reducao As Double = precoAux - ((precoAux * st_prod.reducao_vpe) / 100)
                        Dim vlrComSt As Double = valor_reducao + ((valor_reducao * st_prod.mva) / 100)

                        Dim vlrSt As Double = (vlrComSt * st_prod.aliqst) / 100
                        Dim vlrIcms As Double = (valor_reducao * st_prod.aliqvpe) / 100
                        precoSt = vlrSt - vlrIcms
                    Else

                        ' Any tipo other than "B" applies the MVA to the net price; "B" keeps the
                        ' gross price. ICMS is always taken on the net price.
                        If st_prod.tipo <> "B" Then
                            precoAux = precoLiquidoAux
                        End If

                        ' Example with tipo "B", gross 100 and net 90: 100 with mva 40 is 140; ST
                        ' at 18% is 25.2; ICMS at 12% of 90 is 10.8; precoSt is 14.4.
                        Dim PreçoIpi As Double = (precoAux + ((precoAux * st_prod.mva) / 100))
                        Dim ST As Double = (PreçoIpi * st_prod.aliqst) / 100
                        Dim ICMS As Double = (precoLiquidoAux * st_prod.aliqicms) / 100
                        precoSt = ST - ICMS
                    End If
                End If

                ' A pauta value replaces the result above only when the base is under 80% of the
                ' pauta. Example: pauta 50 and base 30, which is below 40, give ST 50 × 18% = 9
                ' and ICMS 30 × 12% = 3.6, so 5.4.
                If st_prod.vlr_pauta > 0 Then
                    If (st_prod.base_calculo < ((st_prod.vlr_pauta * 80) / 100)) Then
                        Dim valor_st As Double = (st_prod.vlr_pauta * st_prod.aliqst / 100)
                        Dim valor_icms As Double = 0
                        If st_prod.base_calculo = 0 Then
                            valor_icms = (precoLiquidoAux * st_prod.aliqicms / 100)
                        Else
                            valor_icms = (st_prod.base_calculo * st_prod.aliqicms / 100)
                        End If

                        ' The result is then rounded per sales unit and multiplied back. With
                        ' qtd_embvenda 6, 5.4 / 6 = 0.90, and 0.90 × 6 gives 5.40.
                        precoSt = valor_st - valor_icms

                        'preço por quantidade
                        precoSt = Math.Round(Math.Round(precoSt / qtdembvenda_temp_prodsupl, 2) * qtdembvenda_temp_prodsupl, 2)

                    End If

                End If

                ' The net price shown includes ST; both values are stored as culture-formatted
                ' currency text.
                precoLiquidoAux = precoLiquidoAux + precoSt
                tbprod.Rows(linha_prod).Item("st") = FormatCurrency(precoSt, 2)
                tbprod.Rows(linha_prod).Item("precoliquido") = FormatCurrency(precoLiquidoAux, 2)

                tbprod.Rows(linha_prod).Item("descprogressivo") = descprogressivo.ExistemDescontosProgressivos(tbprod.Rows(linha_prod).Item("cod_produto").ToString, selecionado.EmpresaSelecionada, tbprod.Rows(linha_prod).Item("preco"))

                ' Resetting desconto here does not change precoliquido, which was already computed
                ' from the original discount.
                If tbprod.Rows(linha_prod).Item("descprogressivo") = "S" Then
                    tbprod.Rows(linha_prod).Item("desconto") = 0
                End If

                ' For an existing order, quantity and discount are copied from its first matching
                ' item. The match is on product, package size and order code, read from the client
                ' connection. Any error aborts the product load.
                If Not Create_Carrinho Then

                    ' The three "?" markers are bound in the order the parameters are added:
                    ' product, package size, order code.
                    Dim Sql2 = "select x.qtd_solicitada, x.desconto from valbera_peditem x where x.cod_produto = ? and x.qtd_embvenda = ? and  x.cod_pedidope = ?"

                    Dim cmd2 As New OleDbCommand(Sql2, ConexãoBD_Cliente.RetConexão)
                    cmd2.Parameters.AddWithValue("?", tbprod.Rows(linha_prod).Item("cod_produto"))
                    cmd2.Parameters.AddWithValue("?", tbprod.Rows(linha_prod).Item("qtd_embvenda"))
                    cmd2.Parameters.AddWithValue("?", Cod_pedidoPe)
                    Dim da2 As New OleDbDataAdapter(cmd2)
                    Dim ds2 As New DataSet
                    da2.Fill(ds2)

                    ' With no matching item qtd_solicitada stays null, and the query's discount is
                    ' kept unless it was reset above.
                    If ds2.Tables.Item(0).Rows.Count > 0 Then
                        ' The text is converted back to Integer by the column's type when it is
                        ' stored.
                        tbprod.Rows(linha_prod).Item("qtd_solicitada") = ds2.Tables.Item(0).Rows(0).Item("qtd_solicitada").ToString
                        tbprod.Rows(linha_prod).Item("desconto") = ds2.Tables.Item(0).Rows(0).Item("desconto").ToString

                    End If

                End If
            Next


            ' Binding happens only after every row has its computed values, so the grid sees final
            ' data.
            bsProdutos.DataSource = tbprod

            Return True
        Catch ex As Exception
            ' Any failure in the load or in a per-row lookup ends here. The grid stays unbound and
            ' the caller gets False.
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            LogErro("Erro ao carregar Produtos. Erro: " & ex.Message)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Returns a select-list fragment that starts with a comma and always yields a column named
    ''' casadinha. It is 0 for clients flagged bloqbonifprod 'S'; otherwise it is a count of bundle
    ''' rules matching the outer product p.
    ''' </summary>
    Private Function filtroPorCasadinhas(ByVal cod_empresa, ByVal cod_segmento, ByVal cod_cliente)


        Dim select_casadinha As String = "," & vbCrLf & "       0 as casadinha"


        Dim da As OleDbDataAdapter
        Dim dt As New DataTable

        Try
            ' Returns a row only for a blocked client. If the query fails, dt stays empty and the
            ' client is treated as not blocked.
            Dim sql As String = "select c.bloqbonifprod from valbera_cliente c where c.cod_cliente = " & cod_cliente & " and c.bloqbonifprod = 'S'"
            da = AtualizacaoWS.DataAdapter(sql, ConexãoBD_Remoto.RetConexão)
            da.Fill(dt)
        Catch

        End Try

        ' No row means not blocked, so the constant 0 is replaced with the correlated subquery.
        If dt.Rows.Count = 0 Then
            select_casadinha = "," & vbCrLf

            ' The subquery counts rules linking product p through valbera_casadinhapro, restricted
            ' to the company and segment. A rule counts only if it applies to all clients
            ' (tp_cliente 'T') or lists this client in valbera_casadinhacli. It relies on the
            ' outer query aliasing dpcv_prod as p.
            select_casadinha += _
             "       (select count(*) as qtde" _
             & vbCrLf & "          from valbera_casadinha        c," _
             & vbCrLf & "               valbera_casadinhaempresa e," _
             & vbCrLf & "               valbera_casadinhapro     pro," _
             & vbCrLf & "               valbera_casadinhapre     pre," _
             & vbCrLf & "               valbera_produtos         pr," _
             & vbCrLf & "               valbera_prodembalagem    pe" _
             & vbCrLf & "         Where c.cod_bonif = pro.cod_bonif" _
             & vbCrLf & "           and pre.cod_produto = pe.cod_produto" _
             & vbCrLf & "           And pre.qtd_embvenda = pe.qtd_embvenda" _
             & vbCrLf & "           And pe.cod_produto = pr.cod_produto" _
             & vbCrLf & "           and pre.cod_bonif = pro.cod_bonif" _
             & vbCrLf & "           and e.cod_bonif = pro.cod_bonif" _
             & vbCrLf & "           And pro.cod_produto = p.cod_produto" _
             & vbCrLf & "           And e.Cod_empresa = " & cod_empresa _
             & vbCrLf & "           and e.cod_segmento = " & cod_segmento _
             & vbCrLf & "           and (c.tp_cliente = 'T' or exists" _
             & vbCrLf & "                (select *" _
             & vbCrLf & "                   from valbera_casadinhacli" _
             & vbCrLf & "                  where cod_bonif = c.cod_bonif" _
             & vbCrLf & "                    and cod_cliente = " & cod_cliente & "))) as casadinha"

        End If

        ' The fragment is inserted just before the FROM clause of the product query.
        Return select_casadinha
    End Function


End Class
