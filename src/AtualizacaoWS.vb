' Sends locally saved orders to a remote web service and records each outcome back in the local
' database. TransmitePedido selects pending order headers and asks the user to confirm. For each
' order it then opens a remote order, sends the items as one delimited text block, checks for
' price divergences and closes the remote order. The remote order code returned on opening is
' written into the local header first, because the later success updates find the row by that
' code, while failure resets find it by the local code and clear it. A splash form shows per-order
' and per-item progress throughout.
Partial Module AtualizacaoWS

    Private Server As New DataSet

#Region "Ponto de entrada - Transmite Pedidos"

    Public Sub TransmitePedido()

        log.Escrever("Iniciando transmissão do pedido.", log.TP_LOG.INFORMACAO)

        ' Set once before any remote call, so the opening, item, divergence and closing calls of
        ' every order in this run share this limit.
        WS.Timeout = 520000

        Dim cod_pedidoCM As String = String.Empty
        Dim dadosenvio As String = String.Empty
        ' Captured once at the start, so every order transmitted in one run gets the same
        ' data_transmissao value, not the moment that order was actually closed.
        Dim DataLog As DateTime = Date.Now

        Dim Enviando As String

        ' Starts as "OK" and is replaced only by the reply of the item call, or by the exception
        ' message when that call throws.
        Enviando = "OK"

        ' dts holds the pending headers for the whole run; dtItem and dtPedido are replaced for
        ' each order.
        Dim dts, dtPedido, dtItem As New DataTable
        Dim frm As New frmSplash

        ' Orders whose situacaope is '0', '3' or 'F' are pending. Failures below write '3' and
        ' success writes '1', so a failed order is picked up again on the next run while a closed
        ' one is not.
        DataAdapter("select * from (" + views.dpcv_pedidos + ") dpcv_pedidos where situacaope = '0' or situacaope = '3' or situacaope = 'F'", principal.ConexãoBD_Cliente.RetConexão).Fill(dts)

        If dts.Rows.Count > 0 Then
            Dim Aval As String = String.Empty

            ' The count is at least one here, so one of these branches always sets the prompt. The
            ' wording switches between singular and plural; for example, 4 rows gives "Existem 4
            ' pedidos aguardando transmissão".
            If dts.Rows.Count = 1 Then
                Aval = "Existe um pedido aguardando transmissão" + vbCrLf + "Deseja transmiti-lo agora?"
            ElseIf dts.Rows.Count > 1 Then
                Aval = "Existem " + dts.Rows.Count.ToString + " pedidos aguardando transmissão" + vbCrLf + "Deseja transmiti-los agora?"
            End If

            ' Declining leaves every order untouched, and the method returns without showing the
            ' progress form.
            If MessageBox.Show(Aval, principal.NomedoPrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly) = DialogResult.Yes Then

                Dim TamanhoBarraProgresso As Integer = 0
                Dim Pedido As Integer = 0
                ' The bar size is the number of orders plus the sum of qtdprodutos, with an empty
                ' qtdprodutos counted as 0. Two orders with 3 and 5 products give 2 + 8 = 10, and
                ' BarraDeProgresso receives 11.
                TamanhoBarraProgresso = TamanhoBarraProgresso + dts.Rows.Count
                For Each row As DataRow In dts.Rows
                    'A quantidade de produtos de cada pedido é usada na Barra de Progresso
                    TamanhoBarraProgresso += IIf(row.Item("qtdprodutos").ToString = "", 0, row.Item("qtdprodutos"))
                Next

                frm.BarraDeProgresso(TamanhoBarraProgresso + 1, 1, 1)
                frm.Show("Aguarde, enviando pedidos...")

                ' Set before the loop and not cleared anywhere in this method.
                pedidotransmitir = True

                Dim Tamanho As Integer = 0

                ' {0} is a line break and {1}/{2} is the order position; the item messages below
                ' append {3}, {4} and {5} to this same pattern.
                Dim Padrao As String = "Aguarde, enviando pedidos...{0}Enviando pedido {1}/{2}"

                For i = 0 To dts.Rows.Count - 1
                    ' For the third of five orders this shows "Enviando pedido 3/5" on a second
                    ' line under the waiting text.
                    Dim values() As Object = {vbCrLf, i + 1, dts.Rows.Count}
                    frm.AlteraMensagem(String.Format(Padrao, values))

                    ' Pedido is the local order key; the item queries and every failure reset
                    ' below filter on it.
                    Pedido = dts.Rows(i).Item("cod_pedidope")

                    ' A fresh table is needed for each order, because Fill adds rows to an
                    ' existing table and the items of earlier orders would otherwise stay in it.
                    dtItem = New DataTable

                    ' Only the first row of this table is read, for the cod_tabela passed when
                    ' opening the remote order.
                    DataAdapter("select * from valbera_peditem where cod_pedidope = " & Pedido, principal.ConexãoBD_Cliente.RetConexão).Fill(dtItem)

                    ' Everything that can fail while opening is caught here, including an order
                    ' with no item rows making Rows(0) throw. Any such failure turns cod_pedidoCM
                    ' into an empty string.
                    Try
                        log.Escrever("Criando pedido na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                        ' The reply is used as the remote order code only when it is numeric; any
                        ' other text is treated as a message for the user below. An empty
                        ' data_fechamento is replaced by data_abertura in both date arguments that
                        ' use it.
                        cod_pedidoCM = WS.Pedido_Abre(dts.Rows(i).Item("Licenca").ToString, _
                                                    dts.Rows(i).Item("cod_pedido").ToString, _
                                                    dts.Rows(i).Item("cod_pedidope").ToString, _
                                                    dtItem.Rows(0).Item("cod_tabela").ToString, _
                                                    dts.Rows(i).Item("cod_cliente").ToString, _
                                                    dts.Rows(i).Item("cod_empresa").ToString, _
                                                    dts.Rows(i).Item("data_abertura").ToString, _
                                                    IIf(dts.Rows(i).Item("data_fechamento").ToString = "", dts.Rows(i).Item("data_abertura").ToString, dts.Rows(i).Item("data_fechamento").ToString), _
                                                    IIf(dts.Rows(i).Item("data_fechamento").ToString = "", dts.Rows(i).Item("data_abertura").ToString, dts.Rows(i).Item("data_fechamento").ToString), _
                                                    dts.Rows(i).Item("situacaope").ToString, _
                                                    dts.Rows(i).Item("cod_formapgto").ToString, _
                                                    dts.Rows(i).Item("cod_segmento").ToString, _
                                                    3783, _
                                                    dts.Rows(i).Item("cod_prazo").ToString, _
                                                    "N", _
                                                    dts.Rows(i).Item("qtdprodutos").ToString, _
                                                    dts.Rows(i).Item("totalliquido").ToString, _
                                                    "", _
                                                    principal.Info.cod_conexao)
                        log.Escrever("Pedido criado na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                    Catch ex As System.Exception
                        log.Escrever("Erro ao tentar criar pedido na base de dados do Brivomex. - " & ex.Message & " - " & ex.StackTrace, log.TP_LOG.ERRO)
                        LogErro("Erro ao tentar criar pedido na base de dados do Brivomex - " & ex.Message & " - " & ex.StackTrace)
                        cod_pedidoCM = ""
                    End Try

                    ' A non-numeric value, including the empty string set in the catch, skips all
                    ' item sending and leaves the local row unchanged, so the order stays pending.
                    If IsNumeric(cod_pedidoCM) Then
                        dtPedido = New DataTable

                        ' Grouping by every selected column collapses item rows that are identical
                        ' in all these columns into one, so an exact duplicate row is sent only
                        ' once.
                        DataAdapter(" select " & _
                        " cod_pedidope, " & _
                        "cod_empresa, " & _
                        "cod_cliente, " & _
                        "cod_tabela, " & _
                        "cod_produto, " & _
                        "tipo_embalagem, " & _
                        "qtd_embvenda, " & _
                        "qtd_solicitada, " & _
                        "qtd_atendida, " & _
                        "valor, " & _
                        "desconto, " & _
                        "icmsst, " & _
                        "cod_maquina, " & _
                        "notafiscal, " & _
                        "serienf, " & _
                        "observacoes, " & _
                        "valoratendido, " & _
                        "descontoatendido, " & _
                        "icmsstatendido " & _
                        "from valbera_peditem where cod_pedidope = " & Pedido & _
                        " group by " & _
                        "cod_pedidope, " & _
                        "cod_empresa, " & _
                        "cod_cliente, " & _
                        "cod_tabela, " & _
                        "cod_produto, " & _
                        "tipo_embalagem, " & _
                        "qtd_embvenda, " & _
                        "qtd_solicitada, " & _
                        "qtd_atendida, " & _
                        "valor, " & _
                        "desconto, " & _
                        "icmsst, " & _
                        "cod_maquina, " & _
                        "notafiscal, " & _
                        "serienf, " & _
                        "observacoes, " & _
                        "valoratendido, " & _
                        "descontoatendido, " & _
                        "icmsstatendido", principal.ConexãoBD_Cliente.RetConexão).Fill(dtPedido)

                        Dim Divergencia As Boolean = False
                        Dim Itens As String = ""

                        log.Escrever("Montando string com os itens para enviar para a base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                        ' Builds one text line per grouped item row; the whole block goes to the
                        ' server in a single call after the loop.
                        For j = 0 To dtPedido.Rows.Count - 1 And Enviando = "OK"

                            Dim values2() As Object = {vbCrLf, i + 1, dts.Rows.Count, vbCrLf, j + 1, dtPedido.Rows.Count}
                            frm.AlteraMensagem(String.Format(Padrao & "{3}Processando item {4}/{5}", values2))

                            ' Each line is cod_produto;tipo_embalagem;qtd_embvenda;total
                            ' units;valor;desconto;icmsst; followed by an empty last field. Total
                            ' units is qtd_solicitada times qtd_embvenda, so 3 packages of 12 give
                            ' 36. Every line starts with a line break, and Trim removes the first
                            ' one before sending.
                            Itens += vbCrLf & dtPedido.Rows(j).Item("cod_produto") & ";" & _
                                                  dtPedido.Rows(j).Item("tipo_embalagem") & ";" & _
                                                  dtPedido.Rows(j).Item("qtd_embvenda") & ";" & _
                                                  dtPedido.Rows(j).Item("qtd_solicitada") * dtPedido.Rows(j).Item("qtd_embvenda") & ";" & _
                                                  dtPedido.Rows(j).Item("valor") & ";" & _
                                                  dtPedido.Rows(j).Item("desconto") & ";" & _
                                                  dtPedido.Rows(j).Item("icmsst") & ";" & _
                                                  ""
                            frm.IncrementStep(1)

                        Next

                        ' The status line shows the order position, then a line saying the item
                        ' block is being sent.
                        frm.AlteraMensagem(String.Format(Padrao & "{3}Enviando itens...", {vbCrLf, i + 1, dts.Rows.Count, vbCrLf}))

                        Try
                            log.Escrever("Enviando itens para a base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                            ' Only an exact "OK" reply counts as success; any other reply is kept
                            ' in Enviando as the failure text. cod_tabela is taken from the first
                            ' grouped item row.
                            Enviando = WS.Pedido_Insere_produtos(dts.Rows(i).Item("Licenca"), _
                                                                 cod_pedidoCM, _
                                                                 dtPedido.Rows(0).Item("cod_tabela"), _
                                                                 Itens.Trim)
                            log.Escrever("Itens enviados.", log.TP_LOG.INFORMACAO)

                        Catch ex As Exception
                            log.Escrever("Erro ao tentar enviar itens. - " & ex.Message & " - " & ex.StackTrace, log.TP_LOG.ERRO)
                            LogErro("Erro ao tentar enviar itens - " & ex.Message & " - " & ex.StackTrace)
                            Enviando = ex.Message
                            Divergencia = True
                        End Try

                        ' A failure leaves the order loop entirely, so no later order is attempted
                        ' in this run. The current order and the remaining ones keep their local
                        ' status and are selected again on a later run.
                        If Enviando <> "OK" Then
                            Divergencia = True
                            Exit For
                        Else
                            frm.IncrementStep(1)
                        End If

                        If Not Divergencia Then

                            frm.IncrementStep(1)

                            log.Escrever("Gravando código do pedido recebido na tabela de pedidos local.", log.TP_LOG.INFORMACAO)
                            ' The remote code must be written before any success update, because
                            ' those updates find the header by cod_pedido rather than
                            ' cod_pedidope; without this step they would match no row.
                            Dim Comando As OleDb.OleDbCommand = Command("update valbera_pedcab set cod_pedido = " & cod_pedidoCM & " where cod_pedidope = " & Pedido, principal.ConexãoBD_Cliente.RetConexão)
                            Comando.ExecuteNonQuery()

                        End If

                        If Enviando = "OK" And IsNumeric(cod_pedidoCM) Then
                            log.Escrever("Buscando itens com divergência de preços.", log.TP_LOG.INFORMACAO)
                            ' The returned set must contain a table named Cabeçalho; no rows in it
                            ' means the server reported no price differences.
                            Dim dtsLocal As DataSet = WS.Pedido_Divergencias(dts.Rows(i).Item("Licenca"), cod_pedidoCM)
                            log.Escrever("Busca concluída.", log.TP_LOG.INFORMACAO)

                            If dtsLocal.Tables("Cabeçalho").Rows.Count = 0 Then
                                log.Escrever("Nenhuma divergência de preços encontrada.", log.TP_LOG.INFORMACAO)
                                ' Paired with DefiniIdiomaDoAPP2 after the close attempt, so both
                                ' calls run whether closing succeeds, replies with text or throws.
                                RestauraIdiomadoAPP2()
                                log.Escrever("Gravando data de transmissão do pedido na tabela de pedidos local.", log.TP_LOG.INFORMACAO)
                                ' Keyed by the remote code written above. The date is the run's
                                ' start time written with the fixed yyyy-MM-dd HH:mm:ss pattern.
                                Dim SQL As String = "update valbera_pedcab set data_transmissao = '" & DataLog.ToString("yyyy-MM-dd HH:mm:ss") & "' where cod_pedido = " & cod_pedidoCM
                                Dim Comando As OleDb.OleDbCommand = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                                Comando.ExecuteNonQuery()
                                log.Escrever("Data de transmissão do pedido gravada.", log.TP_LOG.INFORMACAO)

                                Try

                                    dadosenvio = ""
                                    log.Escrever("Fechando pedido na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                                    ' Only an exact "OK" marks the order as sent. The final
                                    ' argument is False here and True on the paths that give the
                                    ' order up.
                                    dadosenvio = WS.Pedido_Fecha(dts.Rows(i).Item("Licenca"), cod_pedidoCM, Pedido, False)

                                    If dadosenvio = "OK" Then
                                        log.Escrever("Pedido fechado na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                                        ' situacaope '1' falls outside the selection filter, so
                                        ' this order is not offered for transmission again.
                                        SQL = "update valbera_pedcab set situacaope = '1', situacao_pedido = 'P' where cod_pedido = " & cod_pedidoCM
                                        Comando = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                                        Comando.ExecuteNonQuery()
                                    Else
                                        log.Escrever("Houve um erro ao tentar fechar pedido na base do Brivomex.", log.TP_LOG.ERRO)
                                        MessageBox.Show(dadosenvio, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                        ' Resetting to '3' and clearing cod_pedido by the local
                                        ' key makes the order pending again, so a later run opens
                                        ' a new remote order for it.
                                        SQL = "update valbera_pedcab set situacaope = '3', cod_pedido='' where cod_pedidope = " & Pedido
                                        Comando = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                                        Comando.ExecuteNonQuery()

                                    End If

                                Catch ex As Exception
                                    log.Escrever("Erro ao tentar fechar pedido. - " & ex.Message & " - " & ex.StackTrace, log.TP_LOG.ERRO)
                                    LogErro("Erro ao tentar fechar pedido - " & ex.Message & " - " & ex.StackTrace)
                                    ' A timeout is only logged, not shown, and is recognised by
                                    ' its exact English message text; the order is still reset to
                                    ' pending below.
                                    If Not ex.Message = "The operation has timed out" Then
                                        MessageBox.Show(ex.Message, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                    End If
                                    SQL = "update valbera_pedcab set situacaope = '3', cod_pedido='' where cod_pedidope = " & Pedido
                                    Comando = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                                    Comando.ExecuteNonQuery()
                                End Try
                                DefiniIdiomaDoAPP2()
                            Else
                                log.Escrever("Divergência de preços encontrada.", log.TP_LOG.INFORMACAO)
                                Dim frmDiv As New frmPedidoDivOnline
                                frmDiv.TopMost = True
                                log.Escrever("Abrindo tela de Divergências.", log.TP_LOG.INFORMACAO)
                                ' The log lines below record "T" as corrections accepted and "C"
                                ' as refused. Any other value leaves the header with its remote
                                ' code and current status.
                                Dim Correcao As String = frmDiv.Divergencias(dtsLocal, True)
                                log.Escrever("Tela de Divergências fechada.", log.TP_LOG.INFORMACAO)
                                If Correcao = "T" Then
                                    log.Escrever("Tela de Divergências fechada com correção aceita.", log.TP_LOG.INFORMACAO)
                                    ' The divergence set is logged locally before the header is
                                    ' touched, so the record exists even if closing then fails.
                                    InsereLogDeDivergencias(dtsLocal)
                                    RestauraIdiomadoAPP2()
                                    ' Follows the same sequence as the no-divergence path, except
                                    ' that precocorrigido is also set to 'S' together with the
                                    ' transmission date.
                                    Dim SQL As String = "update valbera_pedcab set data_transmissao = '" & DataLog.ToString("yyyy-MM-dd HH:mm:ss") & "', precocorrigido = 'S' where cod_pedido = " & cod_pedidoCM
                                    Dim Comando As OleDb.OleDbCommand = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                                    Comando.ExecuteNonQuery()

                                    Try
                                        dadosenvio = ""
                                        log.Escrever("Fechando pedido na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                                        dadosenvio = WS.Pedido_Fecha(dts.Rows(i).Item("Licenca"), cod_pedidoCM, Pedido, False)

                                        If dadosenvio = "OK" Then
                                            log.Escrever("Pedido fechado na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                                            SQL = "update valbera_pedcab set situacaope = '1', situacao_pedido = 'P' where cod_pedido = " & cod_pedidoCM
                                            Comando = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                                            Comando.ExecuteNonQuery()
                                        Else
                                            log.Escrever("Houve um erro ao tentar fechar pedido na base do Brivomex.", log.TP_LOG.ERRO)
                                            MessageBox.Show(dadosenvio, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                            ' Same reset as the other close failures: the order
                                            ' returns to pending and loses its remote code.
                                            SQL = "update valbera_pedcab set situacaope = '3', cod_pedido='' where cod_pedidope = " & Pedido
                                            Comando = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                                            Comando.ExecuteNonQuery()

                                        End If

                                    Catch ex As Exception
                                        log.Escrever("Erro ao tentar fechar pedido. - " & ex.Message & " - " & ex.StackTrace, log.TP_LOG.ERRO)
                                        LogErro("Erro ao tentar fechar pedido - " & ex.Message & " - " & ex.StackTrace)
                                        If Not ex.Message = "The operation has timed out" Then
                                            MessageBox.Show(ex.Message, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                        End If
                                        SQL = "update valbera_pedcab set situacaope = '3', cod_pedido='' where cod_pedidope = " & Pedido
                                        Comando = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                                        Comando.ExecuteNonQuery()
                                    End Try

                                    DefiniIdiomaDoAPP2()
                                ElseIf Correcao = "C" Then
                                    log.Escrever("Tela de Divergências fechada com correção negada.", log.TP_LOG.INFORMACAO)

                                    log.Escrever("Fechando pedido na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                                    ' This call is closed with True and has no try block, so an
                                    ' exception here leaves TransmitePedido. When it returns, the
                                    ' reply is not checked and the order is reset to pending
                                    ' regardless.
                                    dadosenvio = WS.Pedido_Fecha(dts.Rows(i).Item("Licenca"), cod_pedidoCM, Pedido, True)
                                    log.Escrever("Pedido fechado na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)

                                    ' Clearing cod_pedido means the refused order will be opened
                                    ' as a new remote order on the next transmission.
                                    Dim SQL As String = "update valbera_pedcab set situacaope = '3', cod_pedido='' where cod_pedidope = " & Pedido
                                    Dim Comando As OleDb.OleDbCommand = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                                    Comando.ExecuteNonQuery()

                                End If
                            End If
                        Else
                            log.Escrever("Falha ao enviar itens do pedido: " & Pedido & vbCrLf & " Retornou com a seguinte informação: " & vbCrLf & Enviando, log.TP_LOG.ERRO)

                            Try
                                log.Escrever("Fechando pedido na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                                dadosenvio = WS.Pedido_Fecha(dts.Rows(i).Item("Licenca"), cod_pedidoCM, Pedido, True)
                                log.Escrever("Pedido fechado na base de dados do Brivomex.", log.TP_LOG.INFORMACAO)
                            Catch ex As Exception
                                LogErro("Erro ao tentar fechar pedido - " & ex.Message & " - " & ex.StackTrace)
                                MessageBox.Show(ex.Message, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End Try

                            MessageBox.Show("Falha ao enviar itens do pedido: " & Pedido & vbCrLf & " Retornou com a seguinte informação: " & vbCrLf & Enviando, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                            Dim SQL As String = "update valbera_pedcab set situacaope = '3', cod_pedido='' where cod_pedidope = " & Pedido
                            Dim Comando As OleDb.OleDbCommand = Command(SQL, principal.ConexãoBD_Cliente.RetConexão)
                            Comando.ExecuteNonQuery()

                        End If
                    Else
                        ' cod_pedidoCM holds the server's non-numeric reply here, or is empty when
                        ' opening threw. The local row is left as it was, so the order remains
                        ' pending.
                        log.Escrever("O Envio do pedido com o codigo de PedidoPE " & Pedido & " Retornou com a seguinte informação: " & cod_pedidoCM, log.TP_LOG.ERRO)
                        MessageBox.Show("O Envio do pedido com o codigo de PedidoPE: " & Pedido & vbCrLf & _
                                        "Retornou com a seguinte informação: " & vbCrLf & _
                                        cod_pedidoCM, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    End If
                Next
                ' Reached after the last order, or after an item failure exits the loop.
                frm.Fechar()
            End If
        End If

    End Sub

#End Region

End Module
