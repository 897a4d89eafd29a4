' Shows one order's header and items for review. PegaItens reads the order and its items from the
' ConexãoBD_Cliente connection, then fills the blank descriptive columns row by row through
' parameterized lookups on the ConexãoBD_Remoto connection, binds the items to the grid and opens
' the form modally. Each lookup has its own Try, so a failed lookup leaves a blank or fallback
' text and the other lookups still run. Totalizador fills the totals labels and stores the order's
' situacaope, which RowPrePaint reads when it paints rows. PegaItens therefore has to run,
' including its call to Totalizador, before the dialog is displayed.
Imports System.Data.OleDb

Public Class frmPedidosDivergencias

    ''' <summary>
    ''' Order code set by PegaItens and used in both of its queries and in Totalizador, so it must
    ''' be set before Totalizador runs.
    ''' </summary>
    Dim Cod_pedpe As Integer
    ''' <summary>
    ''' Status read by Totalizador from the order totals. RowPrePaint highlights rows only while it
    ''' equals "2", and it stays empty until Totalizador has run.
    ''' </summary>
    Dim Situacaope As String

    'Metodo usado para Trazer os itens do pedido.
    Public Function PegaItens(ByVal Cod_pedidope As String)
        ' The string argument is converted to Integer when stored, and that Integer, not the raw
        ' string, is what goes into the SQL below.
        Me.Cod_pedpe = Cod_pedidope
        Dim Retorno As String = String.Empty
        Dim dt_pedidos As New DataTable, dt_itenspedidos As New DataTable
        Dim Sql_dtpedidos As String

        ' The columns selected as '' are blank placeholders, so the DataTable already has string
        ' columns that the loop below overwrites with the customer, price table, term and payment
        ' descriptions. The alias preazo is the column name that the loop and
        ' txtCondiçãodePagamento read.
        Sql_dtpedidos = "select pc.cod_pedido," & vbCrLf & _
                       "       pc.cod_pedidope," & vbCrLf & _
                       "       pc.cod_cliente," & vbCrLf & _
                       "       '' as razao," & vbCrLf & _
                       "       '' as endereco," & vbCrLf & _
                       "       pc.cod_tabela," & vbCrLf & _
                       "       '' as tabelapreco," & vbCrLf & _
                       "       pc.cod_prazo," & vbCrLf & _
                       "       '' as preazo," & vbCrLf & _
                       "       pc.cod_formapgto," & vbCrLf & _
                       "       '' as formapagamento," & vbCrLf & _
                       "       pc.observacoes" & vbCrLf & _
                       "  from valbera_pedcab pc" & vbCrLf & _
                       " WHERE pc.cod_pedidope = " & Me.Cod_pedpe

        Dim Sql_dtitenspedidos As String

        ' Uses the same placeholder approach for the product and packaging fields. precoliquido is
        ' the served value minus the discount plus ST, and precofaturar multiplies it by the
        ' served quantity. For example, valoratendido 10, descontoatendido 1, icmsstatendido 0.5
        ' and qtd_atendida 4 give 9.5 and 38.
        Sql_dtitenspedidos = "select pi.cod_produto," & vbCrLf & _
                       "       '' as cod_familia," & vbCrLf & _
                       "       '' as espec_detalhada_prod," & vbCrLf & _
                       "       '' as descricao," & vbCrLf & _
                       "       '' as dt_inclusao," & vbCrLf & _
                       "       '' as cod_fornec," & vbCrLf & _
                       "       '' as categoria," & vbCrLf & _
                       "       '' as cod_barras," & vbCrLf & _
                       "       '' as promocionado," & vbCrLf & _
                       "       pi.qtd_embvenda," & vbCrLf & _
                       "       '' as tp_embalagem," & vbCrLf & _
                       "       pi.valoratendido," & vbCrLf & _
                       "       pi.descontoatendido," & vbCrLf & _
                       "       pi.icmsstatendido," & vbCrLf & _
                       "       (pi.valoratendido - pi.descontoatendido + pi.icmsstatendido) as precoliquido," & vbCrLf & _
                       "       pi.qtd_solicitada," & vbCrLf & _
                       "       pi.qtd_atendida," & vbCrLf & _
                       "       (pi.valoratendido - pi.descontoatendido + pi.icmsstatendido) * pi.qtd_atendida as precofaturar" & vbCrLf & _
                       " from valbera_peditem pi where pi.cod_pedidope = " & Me.Cod_pedpe

        ' A failure in the header query, in filling the header controls or in the items query
        ' lands in the outer Catch, which only logs it, so the dialog is not shown in that case.
        Try
            ' preenchimento das informações do pedido.
            AtualizacaoWS.DataAdapter(Sql_dtpedidos, ConexãoBD_Cliente.RetConexão).Fill(dt_pedidos)
            'preenchimento dos itens.
            For intLinha As Integer = 0 To dt_pedidos.Rows.Count - 1
                'preenchimento dos itens do pedido.
                Try
                    'lê do banco remoto.
                    Dim sqlCliente As String = "select c.razao, c.endereco, c.bairro, c.cidade, c.uf" & vbCrLf & _
                                               "  from valbera_cliente c" & vbCrLf & _
                                               " where c.cod_cliente = ?"
                    ' Any error in this lookup falls into the empty Catch, which leaves razao and
                    ' endereco blank for this row.
                    Dim itc As New OleDbDataAdapter(sqlCliente, ConexãoBD_Remoto.RetConexão)
                    ' OleDb binds "?" placeholders by position, not by the name given here, so the
                    ' parameters must be added in the same order as the "?" marks in the SQL.
                    itc.SelectCommand.Parameters.AddWithValue("cod_cliente", dt_pedidos.Rows(intLinha).Item("cod_cliente"))
                    Dim dt_itenscliente As New DataTable
                    ' The address is built as endereco(bairro) - cidade / uf, so the values A, B,
                    ' C and D give "A(B) - C / D".
                    Dim endereco As String = String.Empty
                    itc.Fill(dt_itenscliente)
                    If dt_itenscliente.Rows.Count > 0 Then
                        ' When the client query returns no row, razao and endereco keep their
                        ' blank placeholders.
                        dt_pedidos.Rows(intLinha).Item("razao") = dt_itenscliente.Rows(0).Item("razao").ToString()
                        'monta o endereço do cliente.
                        endereco = dt_itenscliente.Rows(0).Item("endereco").ToString() & "(" & dt_itenscliente.Rows(0).Item("bairro").ToString() & ") - " & dt_itenscliente.Rows(0).Item("cidade").ToString() & " / " & dt_itenscliente.Rows(0).Item("uf").ToString()
                        dt_pedidos.Rows(intLinha).Item("endereco") = endereco
                    End If
                Catch ex As Exception

                End Try
                'preenchimento nome da tabela.
                Try
                    ' Each description lookup below reads a single value with ExecuteScalar. If
                    ' the lookup throws, its Catch writes a fixed "descontinuada/descontinuado"
                    ' text into the column instead.
                    Dim sqlTabela As String = "select t.descricao AS tabelapreco from valbera_tabelapreco t where t.cod_tabela = ?"
                    Dim cmdTab As New OleDbCommand(sqlTabela, ConexãoBD_Remoto.RetConexão)
                    cmdTab.Parameters.AddWithValue("cod_tabela", dt_pedidos.Rows(intLinha).Item("cod_tabela"))
                    dt_pedidos.Rows(intLinha).Item("tabelapreco") = cmdTab.ExecuteScalar
                Catch ex As Exception
                    dt_pedidos.Rows(intLinha).Item("tabelapreco") = "Tabela de Preço descontinuada"
                End Try
                'preenchimento nome do prazo.
                Try
                    Dim sqlPrazo As String = "select cp.descricao AS preazo from valbera_condicaopgto cp where cp.cod_prazo = ?"
                    Dim cmpr As New OleDbCommand(sqlPrazo, ConexãoBD_Remoto.RetConexão)
                    cmpr.Parameters.AddWithValue("cod_prazo", dt_pedidos.Rows(intLinha).Item("cod_prazo"))
                    dt_pedidos.Rows(intLinha).Item("preazo") = cmpr.ExecuteScalar
                Catch ex As Exception
                    dt_pedidos.Rows(intLinha).Item("preazo") = "Prazo descontinuado"
                End Try
                'preenchimento nome da forma de pagamento.
                Try
                    Dim sqlFormaPagamento As String = "select fp.descricao as formapagamento from valbera_formapgto fp where fp.cod_formapgto = ?"
                    Dim cmdFp As New OleDbCommand(sqlFormaPagamento, ConexãoBD_Remoto.RetConexão)
                    cmdFp.Parameters.AddWithValue("cod_formapgto", dt_pedidos.Rows(intLinha).Item("cod_formapgto"))
                    dt_pedidos.Rows(intLinha).Item("formapagamento") = cmdFp.ExecuteScalar
                Catch ex As Exception
                    dt_pedidos.Rows(intLinha).Item("formapagamento") = "Forma de pagamento descontinuada"
                End Try
            Next
            'preenchimento das informações do pedido.
            If dt_pedidos.Rows.Count > 0 Then
                ' Only row 0 feeds the header controls, even though the loop above enriched every
                ' row that was returned.
                txtnroPedidope.Text = CompletaZeros(dt_pedidos.Rows(0).Item("cod_pedido").ToString, 12)
                txtFormadePagamento.Text = dt_pedidos.Rows(0).Item("formapagamento").ToString()
                txtCondiçãodePagamento.Text = dt_pedidos.Rows(0).Item("preazo").ToString()
                txtTabela.Text = dt_pedidos.Rows(0).Item("tabelapreco").ToString()
                lblCliente.Text = dt_pedidos.Rows(0).Item("razao").ToString()
                lblEndereco.Text = dt_pedidos.Rows(0).Item("endereco").ToString()
                txtObservações.Text = dt_pedidos.Rows(0).Item("observacoes").ToString()
            End If
            'preenchimento dos itens do pedido.
            AtualizacaoWS.DataAdapter(Sql_dtitenspedidos, ConexãoBD_Cliente.RetConexão).Fill(dt_itenspedidos)
            ' The item loop has its own Try, so a loop-level error is logged and the grid binding
            ' and totals below still run.
            Try
                For intLinha As Integer = 0 To dt_itenspedidos.Rows.Count - 1
                    'preenchimento nome da embalagem do pedido.
                    Try
                        ' The packaging depends on both the product and the sales pack quantity,
                        ' and the two "?" are bound in that order. If the lookup throws, the item
                        ' gets the fallback "EMB".
                        Dim sqlEmb As String = "select pe.tp_embalagem from valbera_prodembalagem pe where pe.cod_produto = ? and pe.qtd_embvenda = ?"
                        Dim cmdEmb As New OleDbCommand(sqlEmb, ConexãoBD_Remoto.RetConexão)
                        cmdEmb.Parameters.AddWithValue("cod_produto", dt_itenspedidos.Rows(intLinha).Item("cod_produto"))
                        cmdEmb.Parameters.AddWithValue("qtd_embvenda", dt_itenspedidos.Rows(intLinha).Item("qtd_embvenda"))
                        dt_itenspedidos.Rows(intLinha).Item("tp_embalagem") = cmdEmb.ExecuteScalar
                    Catch ex As Exception
                        dt_itenspedidos.Rows(intLinha).Item("tp_embalagem") = "EMB"
                    End Try
                    Try
                        Dim sqlproduto As String = "select p.cod_familia," & vbCrLf & _
                                                   "        p.espec_detalhada_prod," & vbCrLf & _
                                                   "        p.descricao," & vbCrLf & _
                                                   "        p.dt_inclusao," & vbCrLf & _
                                                   "        p.dt_inclusao," & vbCrLf & _
                                                   "        p.cod_fornec," & vbCrLf & _
                                                   "        p.categoria," & vbCrLf & _
                                                   "        p.cod_barras," & vbCrLf & _
                                                   "        p.promocionado" & vbCrLf & _
                                                   "   from valbera_produtos p where p.cod_produto = ?"
                        Dim cmdp As New OleDbDataAdapter(sqlproduto, ConexãoBD_Remoto.RetConexão)
                        cmdp.SelectCommand.Parameters.AddWithValue("cod_produto", dt_itenspedidos.Rows(intLinha).Item("cod_produto"))
                        Dim dt_produtos As New DataTable
                        cmdp.Fill(dt_produtos)
                        ' When the product query returns no row, these fields keep their blank
                        ' placeholders. The "Produto não encontrado" texts below are written only
                        ' when the lookup throws.
                        If dt_produtos.Rows.Count > 0 Then
                            dt_itenspedidos.Rows(intLinha).Item("cod_familia") = dt_produtos.Rows(0).Item("cod_familia").ToString
                            dt_itenspedidos.Rows(intLinha).Item("espec_detalhada_prod") = dt_produtos.Rows(0).Item("espec_detalhada_prod").ToString
                            dt_itenspedidos.Rows(intLinha).Item("descricao") = dt_produtos.Rows(0).Item("descricao").ToString
                            dt_itenspedidos.Rows(intLinha).Item("dt_inclusao") = dt_produtos.Rows(0).Item("dt_inclusao").ToString
                            dt_itenspedidos.Rows(intLinha).Item("cod_fornec") = dt_produtos.Rows(0).Item("cod_fornec").ToString
                            dt_itenspedidos.Rows(intLinha).Item("categoria") = dt_produtos.Rows(0).Item("categoria").ToString
                            dt_itenspedidos.Rows(intLinha).Item("cod_barras") = dt_produtos.Rows(0).Item("cod_barras").ToString
                            dt_itenspedidos.Rows(intLinha).Item("promocionado") = dt_produtos.Rows(0).Item("promocionado").ToString
                        End If
                        'não existe o produto
                    Catch ex As Exception
                        ' In this fallback cod_familia gets 0 rather than text, and the other
                        ' product fields remain blank.
                        dt_itenspedidos.Rows(intLinha).Item("cod_familia") = 0
                        dt_itenspedidos.Rows(intLinha).Item("espec_detalhada_prod") = "Produto não encontrado"
                        dt_itenspedidos.Rows(intLinha).Item("descricao") = "Produto não encontrado"
                    End Try

                Next

            Catch ex As Exception
                LogErro("Erro ao preencher informações dos itens do pedido. Erro: " & ex.Message & " | " & ex.StackTrace)
            End Try
            ' With no items, the grid is not rebound and keeps whatever DataSource it had before.
            If dt_itenspedidos.Rows.Count > 0 Then
                dtgvProdutos.DataSource = dt_itenspedidos
            End If

            ' Runs after the grid is bound and before ShowDialog, so Situacaope is already set
            ' when RowPrePaint fires for visible rows.
            Totalizador()

            ' Blocks until the user closes the form, so PegaItens returns its empty Retorno only
            ' after that.
            Me.ShowDialog()

        Catch ex As Exception
            LogErro("Erro ao preencher informações dos itens do pedido. Erro: " & ex.Message & " | " & ex.StackTrace)
        End Try
        Return Retorno
    End Function

    Private Sub dtgvProdutos_SelectionChanged(sender As Object, e As System.EventArgs) Handles dtgvProdutos.SelectionChanged
        ' o valor unitário sem st deve entrar como bruto do item menos desconto da quantidade. (Sem st)
        If (dtgvProdutos.SelectedRows.Count > 0) Then
            ' Divides by the qtd_embvenda cell to get a per-unit figure. With vlBruto 120,
            ' vlDesconto 20 and qtd_embvenda 12 the first label shows 100 / 12, formatted as
            ' currency with two decimals (8,33). With vlST 6 the second label shows 106 / 12
            ' (8,83).
            lblValorUnitario.Text = "Valor Unitário: " & FormatCurrency((dtgvProdutos.SelectedRows(0).Cells(vlBruto.Name).Value - dtgvProdutos.SelectedRows(0).Cells(vlDesconto.Name).Value) / dtgvProdutos.SelectedRows(0).Cells(qtd_embvenda.Name).Value, 2)
            ' o valor unitário com st deve entrar como bruto do item menos desconto mais st da quantidade. Somando as parcelas eles terão o bruto do item. 
            lblValorUnitarioST.Text = "Valor Unitário com ST: " & FormatCurrency((dtgvProdutos.SelectedRows(0).Cells(vlBruto.Name).Value - dtgvProdutos.SelectedRows(0).Cells(vlDesconto.Name).Value + dtgvProdutos.SelectedRows(0).Cells(vlST.Name).Value) / dtgvProdutos.SelectedRows(0).Cells(qtd_embvenda.Name).Value, 2)
        End If
    End Sub

    ''' <summary>
    ''' Runs before each row is painted. Rows get a red background only when Situacaope is "2" and
    ''' their qtda cell equals 0.
    ''' </summary>
    Private Sub dtgvProdutos_RowPrePaint(sender As Object, e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles dtgvProdutos.RowPrePaint
        If dtgvProdutos.Rows.Count > 0 And Situacaope = "2" Then
            If dtgvProdutos.Rows(e.RowIndex).Cells(Me.qtda.Name).Value = 0 Then
                dtgvProdutos.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Red
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the row for Cod_pedpe from the dpcv_pedidos query text in views, stores situacaope,
    ''' and then chooses which totals columns feed the four labels.
    ''' </summary>
    Private Sub Totalizador()
        ' Mudança para buscar os valores da dpcv_pedidos
        Dim Dt_Pedidos As New DataTable
        AtualizacaoWS.DataAdapter("Select * from (" & views.dpcv_pedidos & ") dpcv_pedidos where cod_pedidope = " & Me.Cod_pedpe, ConexãoBD_Cliente.RetConexão).Fill(Dt_Pedidos)
        If Dt_Pedidos.Rows.Count > 0 Then
            Me.Situacaope = Dt_Pedidos.Rows(0)("situacaope").ToString
            ' There are three cases. When situacaope is "2" and situacao_pedido is anything other
            ' than "C", the labels use the *ret totals. When situacaope is "2" and situacao_pedido
            ' is "C", the labels show zeros. For any other situacaope the labels use totalbruto,
            ' totalst and totalliquido. totaldesconto appears in both non-zero cases.
            If Me.Situacaope = "2" And Dt_Pedidos.Rows(0)("situacao_pedido").ToString <> "C" Then
                lblDescontos.Text = "Descontos: " & FormatCurrency(getNumber(Dt_Pedidos.Rows(0)("totaldesconto").ToString), 2)
                lblValorPedido.Text = "Valor pedido: " & FormatCurrency(getNumber(Dt_Pedidos.Rows(0)("totalbrutoret").ToString), 2)
                lblValorST.Text = "Valor ST: " & FormatCurrency(getNumber(Dt_Pedidos.Rows(0)("totalstret").ToString), 2)
                lblVlFaturados.Text = "Valor Faturado: " & FormatCurrency(getNumber(Dt_Pedidos.Rows(0)("totalliquidoret").ToString), 2)
            ElseIf Me.Situacaope = "2" And Dt_Pedidos.Rows(0)("situacao_pedido").ToString = "C" Then
                lblDescontos.Text = "Descontos: R$ 0,00"
                lblValorPedido.Text = "Valor pedido: R$ 0,00"
                lblValorST.Text = "Valor ST: R$ 0,00"
                lblVlFaturados.Text = "Valor Faturado: R$ 0,00"
            Else
                lblDescontos.Text = "Descontos: " & FormatCurrency(getNumber(Dt_Pedidos.Rows(0)("totaldesconto").ToString), 2)
                lblValorPedido.Text = "Valor pedido: " & FormatCurrency(getNumber(Dt_Pedidos.Rows(0)("totalbruto").ToString), 2)
                lblValorST.Text = "Valor ST: " & FormatCurrency(getNumber(Dt_Pedidos.Rows(0)("totalst").ToString), 2)
                lblVlFaturados.Text = "Valor Faturado: " & FormatCurrency(getNumber(Dt_Pedidos.Rows(0)("totalliquido").ToString), 2)
            End If
        Else
            ' Mudança para trazer 0,00 quando não houver resultados.
            lblDescontos.Text = "Descontos: R$ 0,00"
            ' This branch also covers an order code that has no row in dpcv_pedidos, and in that
            ' case Situacaope keeps its previous value.
            lblValorPedido.Text = "Valor pedido: R$ 0,00"
            lblValorST.Text = "Valor ST: R$ 0,00"
            lblVlFaturados.Text = "Valor Faturado: R$ 0,00"
        End If
    End Sub

    ''' <summary>
    ''' Turns an empty string into "0" so that FormatCurrency always receives a number. A DBNull
    ''' total becomes "" through ToString, so it is shown as zero. Any other text is returned
    ''' unchanged.
    ''' </summary>
    Private Function getNumber(numero As String) As String
        If numero = "" Then
            Return "0"
        Else
            Return numero
        End If
    End Function

    ''' <summary>
    ''' On load, creates a frmVoceSabia and passes this form's Name to its Carregar method.
    ''' </summary>
    Private Sub frmPedidosDivergencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Tela As New frmVoceSabia
        Tela.Carregar(Me.Name)
    End Sub
End Class
