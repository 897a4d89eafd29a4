' Each public routine downloads one DataSet from WS for the current Licenca and mirrors its first
' table into a local VALBERA_ table over the connection from ConexãoBD_Cliente.RetConexão. Every
' routine follows the same path: it times the fetch, marks every local row with status 'I', then
' for each incoming row runs a parameterized select on that table's key columns and chooses an
' insert or an update. AdicionaParametros binds the values by position for both the lookup and the
' write. Feed rows carry their own status, so the server decides the final status of every row it
' sends. The routines share only WS, Licenca and the client connection, and nothing here makes one
' depend on another having run first.
Partial Module AtualizacaoWS
    ''' <summary>
    ''' Pulls the packaging rows for this licence and merges them into VALBERA_PRODEMBALAGEM. A row is
    ''' identified by cod_produto plus qtd_embvenda. Local rows the server no longer sends stay at
    ''' status 'I'.
    ''' </summary>
    Public Sub AtualizaProdEmbalagem()
        ' The empty DataSet is replaced by the web-service result below, and only Tables(0) of
        ' that result is read, so the feed must hold at least one table or the loop throws.
        Dim dtsXConsumo As New DataSet
        ' Set right before the call because every routine assigns its own timeout, so calling any
        ' one of them alone still gets the long allowance for its download.
        WS.Timeout = 999999

        Dim Hi1 As DateTime
        ' Hi1 and Hf1 bracket only the web-service call, not the merge that follows; TimeOfDay
        ' keeps just the clock time and drops the date.
        Hi1 = TimeOfDay ' pega a hora de inicío do processo

        ' The whole feed is in memory before any local table is touched, so a call that fails or
        ' times out throws here and leaves VALBERA_PRODEMBALAGEM as it was, statuses included.
        dtsXConsumo = WS.prodembalagem(Licenca) ' adicona o conteúdo do Webservice a variável.

        Dim Hf1 As DateTime
        Hf1 = TimeOfDay ' pega a hora final do processo
        Dim dt1 As TimeSpan = Hf1 - Hi1 ' retorna a diferença das horas


        Dim SQLProdEmbalagem As String ' varíavel que é utilizada no insert do Sqlserver

        ' Runs only after the fetch has succeeded. Each feed row then has its status overwritten
        ' from the server, so with an empty feed the loop does nothing and every local row ends at
        ' 'I'.
        Dim cmdzera = Command("update VALBERA_PRODEMBALAGEM set status = 'I'", ConexãoBD_Cliente.RetConexão)
        cmdzera.ExecuteNonQuery()

        Dim Sqlxc As String
        ' Each row gets a fresh lookup, so if the feed repeats a key, the first occurrence inserts
        ' and the later one finds that row and updates it; the last occurrence's values win.
        For w = 0 To dtsXConsumo.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtsXConsumo.Tables(0).Rows(w)
            Dim codProduto As String = linha.Item("cod_produto").ToString
            ' Comma decimals become dots before the value is used as key and stored: a server
            ' value "1,5" is looked up and written as "1.5". A DBNull column turns into an empty
            ' string through ToString.
            Dim qtdEmbVenda As String = linha.Item("qtd_emb_venda").ToString.Replace(",", ".")
            ' OleDb placeholders are positional, so the values bound next must follow the order of
            ' the ? marks: product first, then package quantity.
            Sqlxc = "select * from VALBERA_PRODEMBALAGEM where cod_produto = ? and qtd_embvenda = ?"
            Dim dtaProd As New OleDb.OleDbDataAdapter(Sqlxc, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtaProd.SelectCommand, codProduto, qtdEmbVenda)
            Dim dtbProd As New DataTable
            ' Only the row count of this table matters; its contents are never read.
            dtaProd.Fill(dtbProd)

            Dim valores As String()
            ' No match means the key pair is new locally. One or more matches takes the update
            ' branch, whose where clause rewrites every local row with that key.
            If dtbProd.Rows.Count = 0 Then
                SQLProdEmbalagem = "insert into VALBERA_PRODEMBALAGEM(cod_produto, qtd_embvenda, tp_embalagem, status) values(?, ?, ?, ?)"
                ' The insert array lists the key columns first, in the insert's column order. The
                ' update array puts the set columns first and the key last, matching that
                ' statement's own ? order.
                valores = New String() {codProduto, qtdEmbVenda, linha.Item("tp_embalagem").ToString, linha.Item("status").ToString}
            Else
                SQLProdEmbalagem = "update VALBERA_PRODEMBALAGEM set tp_embalagem = ?, status = ? where cod_produto = ? and qtd_embvenda = ?"
                valores = New String() {linha.Item("tp_embalagem").ToString, linha.Item("status").ToString, codProduto, qtdEmbVenda}
            End If

            ' A new command is built for each row because the statement text depends on which
            ' branch was taken.
            Dim cmdProdEmbalagem = Command(SQLProdEmbalagem, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdProdEmbalagem, valores)
            cmdProdEmbalagem.ExecuteNonQuery()
            dtbProd.Dispose()
        Next

        ' Released only after the loop, because every iteration reads rows from this DataSet.
        dtsXConsumo.Dispose()
    End Sub
    ''' <summary>
    ''' Merges stock per branch into VALBERA_PRODEMPRESA, keyed by product, package quantity and
    ''' cod_empresa. Returns the time from just before the fetch to the end of the merge, as a
    ''' string.
    ''' </summary>
    Public Function AtualizaProdEmpresa()
        ' This is a thousand times the value the sibling routines set, giving this download the
        ' largest allowance in the module.
        WS.Timeout = 999999999
        Dim dtsprodempresa As New DataSet
        Dim hi1 As DateTime = TimeOfDay
        ' hi1 is taken before the fetch and is reused at the end, so the returned time starts
        ' here.
        dtsprodempresa = WS.prodempresa(Licenca)
        Dim hf1 As DateTime = TimeOfDay
        Dim dt1 As TimeSpan = hf1 - hi1
        ' MessageBox.Show is modal, so the merge below does not start until the user closes the
        ' dialog, and that waiting time counts in the value returned at the end.
        MessageBox.Show(dt1.ToString, "Tempo de Retorno de ProdutoEmpresa")


        Dim SQLprodempresa As String
        ' Runs after the dialog closes. Feed rows then get their status back from the server, so
        ' only branch stock rows missing from the feed keep 'I'.
        Dim cmdzera = Command("update VALBERA_PRODEMPRESA set status = 'I'", ConexãoBD_Cliente.RetConexão)
        cmdzera.ExecuteNonQuery()
        For i = 0 To dtsprodempresa.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtsprodempresa.Tables(0).Rows(i)
            Dim dtaprodempresa As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_PRODEMPRESA where cod_produto = ? and qtd_embvenda = ? and cod_empresa = ?", ConexãoBD_Cliente.RetConexão)
            ' qtd_emb_venda is bound exactly as ToString renders it, with no comma-to-dot step, so
            ' it matches only local rows stored in that same text form.
            AdicionaParametros(dtaprodempresa.SelectCommand, linha.Item("cod_produto").ToString, linha.Item("qtd_emb_venda").ToString, linha.Item("cod_empresa").ToString)
            Dim dtbprodempresa As New DataTable
            dtaprodempresa.Fill(dtbprodempresa)
            Dim valores As String()
            ' A zero count inserts a new branch stock row. Otherwise the update rewrites qtde_est,
            ' indbloqafv and status on every row sharing the product, package and branch triple.
            If dtbprodempresa.Rows.Count = 0 Then
                SQLprodempresa = "insert into VALBERA_PRODEMPRESA(cod_produto, qtd_embvenda, cod_empresa, qtde_est, indbloqafv, status) values(?, ?, ?, ?, ?, ?)"
                valores = New String() {linha.Item("cod_produto").ToString, linha.Item("qtd_emb_venda").ToString, linha.Item("cod_empresa").ToString, linha.Item("qtde_est").ToString, linha.Item("indbloqafv").ToString, linha.Item("status").ToString}
            Else
                SQLprodempresa = "update VALBERA_PRODEMPRESA set qtde_est = ?, indbloqafv = ?, status = ? where cod_produto = ? and qtd_embvenda = ? and cod_empresa = ?"
                ' Set columns come first and the three key values last, in the same order as the
                ' where clause, because binding is positional.
                valores = New String() {linha.Item("qtde_est").ToString, linha.Item("indbloqafv").ToString, linha.Item("status").ToString, linha.Item("cod_produto").ToString, linha.Item("qtd_emb_venda").ToString, linha.Item("cod_empresa").ToString}
            End If
            Dim cmdProdEmpresa = Command(SQLprodempresa, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdProdEmpresa, valores)
            cmdProdEmpresa.ExecuteNonQuery()
            dtbprodempresa.Dispose()
        Next
        dtsprodempresa.Dispose()
        ' The elapsed time covers the fetch, the dialog wait and the merge. For example, hi1
        ' 10:00:00 and time1 10:02:30 give 00:02:30. Because TimeOfDay drops the date, a run from
        ' 23:59:00 to 00:01:30 gives -23:57:30.
        Dim time1 As Date = TimeOfDay
        Dim time As TimeSpan = time1 - hi1
        ' TimeSpan.ToString writes hh:mm:ss and adds a seven-digit fraction when one is present,
        ' for example "00:02:30" or "00:02:30.1234567".
        Return time.ToString
    End Function
    ''' <summary>
    ''' Merges segment discounts and surcharges into VALBERA_PRODSEGMENTO, keyed by product, package
    ''' quantity and cod_segmento.
    ''' </summary>
    Public Sub AtualizaProdSegmento()
        ' inicio de Prodsegmento no Apps
        WS.Timeout = 999999

        ' Only Tables(0) of the result is read below.
        Dim dtsprodsegmento As New DataSet
        Dim dhi1 As DateTime
        dhi1 = TimeOfDay
        ' The download completes before the reset, so a failed call throws here and leaves every
        ' VALBERA_PRODSEGMENTO status untouched.
        dtsprodsegmento = WS.prodsegmento(Licenca)
        Dim dhf1 As DateTime
        dhf1 = TimeOfDay
        Dim dt As TimeSpan
        dt = dhf1 - dhi1


        Dim SQLprodsegmento As String
        ' Every segment row drops to 'I' here, and each row the feed contains gets its server
        ' status back in the loop.
        Dim cmzera = Command("update VALBERA_PRODSEGMENTO set status = 'I'", ConexãoBD_Cliente.RetConexão)
        cmzera.ExecuteNonQuery()
        For k = 0 To dtsprodsegmento.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtsprodsegmento.Tables(0).Rows(k)
            ' A row matches only when product, package quantity and segment are all equal, so the
            ' same product and package can hold a separate discount for each segment.
            Dim dtaprodsegmento As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_PRODSEGMENTO where cod_produto = ? and qtd_embvenda = ? and cod_segmento = ?", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtaprodsegmento.SelectCommand, linha.Item("cod_produto").ToString, linha.Item("qtd_emb_venda").ToString, linha.Item("cod_segmento").ToString)
            Dim dtbprodsegmento As New DataTable
            dtaprodsegmento.Fill(dtbprodsegmento)
            Dim valores As String()
            ' Zero matches inserts. Any match takes the update, which changes desconto, acrescimo
            ' and status on every local row with that triple.
            If dtbprodsegmento.Rows.Count = 0 Then
                SQLprodsegmento = "insert into VALBERA_PRODSEGMENTO(cod_produto, qtd_embvenda, cod_segmento, desconto, acrescimo, status) values(?, ?, ?, ?, ?, ?)"
                ' desconto and acrescimo go to the database as the text that ToString produced,
                ' and the database converts that text to the column type.
                valores = New String() {linha.Item("cod_produto").ToString, linha.Item("qtd_emb_venda").ToString, linha.Item("cod_segmento").ToString, linha.Item("desconto").ToString, linha.Item("acrescimo").ToString, linha.Item("status").ToString}
            Else
                SQLprodsegmento = "update VALBERA_PRODSEGMENTO set desconto = ?, acrescimo = ?, status = ? where cod_produto = ? and qtd_embvenda = ? and cod_segmento = ?"
                ' Set values first, then the key triple in where-clause order; swapping them would
                ' bind a discount into a key comparison.
                valores = New String() {linha.Item("desconto").ToString, linha.Item("acrescimo").ToString, linha.Item("status").ToString, linha.Item("cod_produto").ToString, linha.Item("qtd_emb_venda").ToString, linha.Item("cod_segmento").ToString}
            End If

            Dim cmdProdSegmento = Command(SQLprodsegmento, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdProdSegmento, valores)
            cmdProdSegmento.ExecuteNonQuery()
            dtbprodsegmento.Dispose()
        Next
        dtsprodsegmento.Dispose()

    End Sub

    ''' <summary>
    ''' Merges tax percentages into VALBERA_ST, keyed by cod_empresa, cod_tabela and cod_produto. Only
    ''' percentual and status are ever rewritten.
    ''' </summary>
    Public Sub AtualizaST()
        'inicio de ST no Apps
        WS.Timeout = 999999
        Dim dtsST As New DataSet
        Dim STHI1 As DateTime
        STHI1 = TimeOfDay
        ' The full tax feed is fetched before the reset, so a failed download leaves VALBERA_ST
        ' unchanged.
        dtsST = WS.st(Licenca)
        Dim DTHF1 As DateTime
        DTHF1 = TimeOfDay
        Dim dt2 As TimeSpan
        dt2 = DTHF1 - STHI1


        Dim SQLST As String
        ' Marks all tax rows inactive; the loop restores the server status for each row it
        ' receives.
        Dim cmdzeraSt = Command("update VALBERA_ST set status = 'I'", ConexãoBD_Cliente.RetConexão)
        cmdzeraSt.ExecuteNonQuery()
        For m = 0 To dtsST.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtsST.Tables(0).Rows(m)
            ' The key order here is empresa, tabela, produto, unlike the product-first order
            ' elsewhere, and the values bound next follow this order.
            Dim dtaST As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_ST where cod_empresa = ? and cod_tabela = ? and cod_produto = ?", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtaST.SelectCommand, linha.Item("cod_empresa").ToString, linha.Item("cod_tabela").ToString, linha.Item("cod_produto").ToString)
            Dim dtbST As New DataTable
            dtaST.Fill(dtbST)
            Dim valores As String()
            ' No match inserts all five columns; otherwise only percentual and status change, on
            ' every row matching the triple.
            If dtbST.Rows.Count = 0 Then
                SQLST = "insert into VALBERA_ST(cod_empresa, cod_tabela, cod_produto, percentual, status) values(?, ?, ?, ?, ?)"
                valores = New String() {linha.Item("cod_empresa").ToString, linha.Item("cod_tabela").ToString, linha.Item("cod_produto").ToString, linha.Item("percentual").ToString, linha.Item("status").ToString}
            Else
                SQLST = "update VALBERA_ST set percentual = ?, status = ? where cod_empresa = ? and cod_tabela = ? and cod_produto = ?"
                ' percentual and status first, then the three key values in the same empresa,
                ' tabela, produto order as the where clause.
                valores = New String() {linha.Item("percentual").ToString, linha.Item("status").ToString, linha.Item("cod_empresa").ToString, linha.Item("cod_tabela").ToString, linha.Item("cod_produto").ToString}
            End If
            Dim cmdST = Command(SQLST, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdST, valores)
            cmdST.ExecuteNonQuery()
            dtbST.Dispose()
        Next
        dtsST.Dispose()
    End Sub

    ''' <summary>
    ''' Merges per-client tax percentages into VALBERA_STCLIENTE, keyed by cod_produto, cod_cliente and
    ''' cod_tabela.
    ''' </summary>
    Public Sub AtualizaSTCliente()
        WS.Timeout = 999999
        Dim dtsstcliente As New DataSet
        Dim dstchi1 As DateTime
        dstchi1 = TimeOfDay
        ' The per-client tax feed is held in memory in full before any local write.
        dtsstcliente = WS.stcliente(Licenca)
        Dim dstchf1 As DateTime
        dstchf1 = TimeOfDay
        Dim dt18 As TimeSpan
        dt18 = dstchf1 - dstchi1


        Dim SQLSTCliente As String
        ' All client tax rows fall to 'I' first, so a client the feed leaves out keeps 'I' on
        ' every row.
        Dim cmdzerastcliente = Command("update VALBERA_STCLIENTE set status = 'I'", ConexãoBD_Cliente.RetConexão)
        cmdzerastcliente.ExecuteNonQuery()
        For x = 0 To dtsstcliente.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtsstcliente.Tables(0).Rows(x)
            ' A client gets its own row even when the same product and table already exist for
            ' another client, because cod_cliente is part of the match.
            Dim dtaSTCliente As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_STCLIENTE where cod_produto = ? and cod_cliente = ? and cod_tabela = ?", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtaSTCliente.SelectCommand, linha.Item("cod_produto").ToString, linha.Item("cod_cliente").ToString, linha.Item("cod_tabela").ToString)
            Dim dtbSTCliente As New DataTable
            dtaSTCliente.Fill(dtbSTCliente)
            Dim valores As String()
            ' The insert and update branches differ only in whether the key columns are written; a
            ' match rewrites percentual and status.
            If dtbSTCliente.Rows.Count = 0 Then
                SQLSTCliente = "insert into VALBERA_STCLIENTE(cod_produto, cod_cliente, cod_tabela, percentual, status) values(?, ?, ?, ?, ?)"
                valores = New String() {linha.Item("cod_produto").ToString, linha.Item("cod_cliente").ToString, linha.Item("cod_tabela").ToString, linha.Item("percentual").ToString, linha.Item("status").ToString}
            Else
                SQLSTCliente = "update VALBERA_STCLIENTE set percentual = ?, status = ? where cod_produto = ? and cod_cliente = ? and cod_tabela = ?"
                ' Key values come last in the order produto, cliente, tabela, mirroring the where
                ' clause.
                valores = New String() {linha.Item("percentual").ToString, linha.Item("status").ToString, linha.Item("cod_produto").ToString, linha.Item("cod_cliente").ToString, linha.Item("cod_tabela").ToString}
            End If
            Dim cmdSTCliente = Command(SQLSTCliente, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdSTCliente, valores)
            cmdSTCliente.ExecuteNonQuery()
            dtbSTCliente.Dispose()
        Next
        dtsstcliente.Dispose()
    End Sub
    ''' <summary>
    ''' Merges prices into VALBERA_TABPRECO_PRECO, keyed by product, package quantity and cod_tabela.
    ''' </summary>
    Public Sub AtualizaTabPrecoPreco()
        WS.Timeout = 999999
        'incio de tabela de preço no apps
        Dim dtstabelaprecospreco As New DataSet
        Dim dhtipreco As DateTime
        dhtipreco = TimeOfDay
        ' The price feed is fetched completely before the reset runs.
        dtstabelaprecospreco = WS.tabprecopreco(Licenca)
        Dim dhfipreco As DateTime
        dhfipreco = TimeOfDay
        Dim dt32 As TimeSpan
        dt32 = dhfipreco - dhtipreco


        Dim SQLTPPreco As String
        Dim cmptppre = Command("update VALBERA_TABPRECO_PRECO set status = 'I'", ConexãoBD_Cliente.RetConexão)
        ' Every price row is set to 'I'; prices the feed repeats get their server status back
        ' below.
        cmptppre.ExecuteNonQuery()
        For y = 0 To dtstabelaprecospreco.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtstabelaprecospreco.Tables(0).Rows(y)
            ' One price per product, package quantity and price table: the same product and
            ' package can carry a different price in each table.
            Dim dtatabelaprecopreco As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_TABPRECO_PRECO where cod_produto = ? and qtd_embvenda = ? and cod_tabela = ?", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtatabelaprecopreco.SelectCommand, linha.Item("cod_produto").ToString, linha.Item("qtd_emb_venda").ToString, linha.Item("cod_tabela").ToString)
            Dim dtbtabelaprecopreco As New DataTable
            dtatabelaprecopreco.Fill(dtbtabelaprecopreco)
            Dim valores As String()
            If dtbtabelaprecopreco.Rows.Count = 0 Then
                ' preco goes as the text ToString produced, so a DBNull price arrives as an empty
                ' string.
                SQLTPPreco = "insert into VALBERA_TABPRECO_PRECO(cod_produto, qtd_embvenda, cod_tabela, preco, status) values(?, ?, ?, ?, ?)"
                valores = New String() {linha.Item("cod_produto").ToString, linha.Item("qtd_emb_venda").ToString, linha.Item("cod_tabela").ToString, linha.Item("preco").ToString, linha.Item("status").ToString}
            Else
                SQLTPPreco = "update VALBERA_TABPRECO_PRECO set preco = ?, status = ? where cod_produto = ? and qtd_embvenda = ? and cod_tabela = ?"
                ' preco and status first, then the key triple in where-clause order.
                valores = New String() {linha.Item("preco").ToString, linha.Item("status").ToString, linha.Item("cod_produto").ToString, linha.Item("qtd_emb_venda").ToString, linha.Item("cod_tabela").ToString}
            End If
            Dim cmdTPPreco = Command(SQLTPPreco, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdTPPreco, valores)
            cmdTPPreco.ExecuteNonQuery()
            dtbtabelaprecopreco.Dispose()
        Next
        dtstabelaprecospreco.Dispose()
    End Sub
    ''' <summary>
    ''' Merges the price tables assigned to each client into VALBERA_TABPRECOCLIENTE, keyed by
    ''' cod_tabela and cod_cliente. The principal flag comes from the server.
    ''' </summary>
    Public Sub AtualizaTabPrecoCliente()
        WS.Timeout = 999999
        Dim dtstabelaprecoscliente As New DataSet
        Dim dhtiptabelacliente As DateTime
        dhtiptabelacliente = TimeOfDay
        ' The client price-table feed is fetched completely before the reset below.
        dtstabelaprecoscliente = WS.tabprecocliente(Licenca)
        Dim dhftiptabelacliente As DateTime
        dhftiptabelacliente = TimeOfDay
        Dim dt34 As TimeSpan

        dt34 = dhftiptabelacliente - dhtiptabelacliente

        Dim SQLTPCliente As String
        Dim cmptpc = Command("update VALBERA_TABPRECOCLIENTE set status = 'I'", ConexãoBD_Cliente.RetConexão)
        ' All client-table links drop to 'I'; each link the feed sends gets its status back in the
        ' loop.
        cmptpc.ExecuteNonQuery()
        For z = 0 To dtstabelaprecoscliente.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtstabelaprecoscliente.Tables(0).Rows(z)
            ' The key is table plus client, so one client can hold several tables, each with its
            ' own principal value.
            Dim dtatabelapreco As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_TABPRECOCLIENTE where cod_tabela = ? and cod_cliente = ?", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtatabelapreco.SelectCommand, linha.Item("cod_tabela").ToString, linha.Item("cod_cliente").ToString)
            Dim dtbtabelapreco As New DataTable
            dtatabelapreco.Fill(dtbtabelapreco)
            Dim valores As String()
            ' No match inserts the link; otherwise principal and status are rewritten on the
            ' matching row.
            If dtbtabelapreco.Rows.Count = 0 Then
                SQLTPCliente = "insert into VALBERA_TABPRECOCLIENTE(cod_tabela, cod_cliente, principal, status) values(?, ?, ?, ?)"
                valores = New String() {linha.Item("cod_tabela").ToString, linha.Item("cod_cliente").ToString, linha.Item("principal").ToString, linha.Item("status").ToString}
            Else
                SQLTPCliente = "update VALBERA_TABPRECOCLIENTE set principal = ?, status = ? where cod_tabela = ? and cod_cliente = ?"
                ' principal and status first, then cod_tabela and cod_cliente, in the where
                ' clause's order.
                valores = New String() {linha.Item("principal").ToString, linha.Item("status").ToString, linha.Item("cod_tabela").ToString, linha.Item("cod_cliente").ToString}
            End If
            Dim cmdTPCliente = Command(SQLTPCliente, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdTPCliente, valores)
            cmdTPCliente.ExecuteNonQuery()
            dtbtabelapreco.Dispose()
        Next
        dtstabelaprecoscliente.Dispose()
    End Sub
    ''' <summary>
    ''' Merges the price tables allowed per segment into VALBERA_TABELAPRECOSSEGMENTO. The key is the
    ''' whole row apart from status, so an update only changes status.
    ''' </summary>
    Public Sub AtualizaTabPrecoSegmentos()
        'inicio de VALBERA_TABELAPRECOSSEGMENTO no Apps 
        WS.Timeout = 999999

        Dim dtstabelaprecosegmento As New DataSet
        Dim dhtipsestab As DateTime
        dhtipsestab = TimeOfDay
        ' The segment price-table feed is fetched completely before the reset.
        dtstabelaprecosegmento = WS.tabprecossegmentos(Licenca)
        Dim dhftipsestab As DateTime
        dhftipsestab = TimeOfDay
        Dim dt30 As TimeSpan
        dt30 = dhftipsestab - dhtipsestab


        Dim SQLTPSegmento As String
        Dim cmptpse = Command("update VALBERA_TABELAPRECOSSEGMENTO set status = 'I'", ConexãoBD_Cliente.RetConexão)
        ' All segment links drop to 'I'; links in the feed get the server status back.
        cmptpse.ExecuteNonQuery()
        For g = 0 To dtstabelaprecosegmento.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtstabelaprecosegmento.Tables(0).Rows(g)
            ' A segment can be linked to many tables and a table to many segments, one row for
            ' each pair.
            Dim dtatabelaprecosegmento As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_TABELAPRECOSSEGMENTO where cod_tabela = ? and cod_segmento = ?", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtatabelaprecosegmento.SelectCommand, linha.Item("cod_tabela").ToString, linha.Item("cod_segmento").ToString)
            Dim dtbtabelaprecosegmento As New DataTable
            dtatabelaprecosegmento.Fill(dtbtabelaprecosegmento)
            Dim valores As String()
            If dtbtabelaprecosegmento.Rows.Count = 0 Then
                ' Insert binds table, segment and status in column order; the update binds status
                ' first and then the pair.
                SQLTPSegmento = "insert into VALBERA_TABELAPRECOSSEGMENTO(cod_tabela, cod_segmento, status) values(?, ?, ?)"
                valores = New String() {linha.Item("cod_tabela").ToString, linha.Item("cod_segmento").ToString, linha.Item("status").ToString}
            Else
                SQLTPSegmento = "update VALBERA_TABELAPRECOSSEGMENTO set status = ? where cod_tabela = ? and cod_segmento = ?"
                valores = New String() {linha.Item("status").ToString, linha.Item("cod_tabela").ToString, linha.Item("cod_segmento").ToString}
            End If
            Dim cmdTPSegmento = Command(SQLTPSegmento, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdTPSegmento, valores)
            cmdTPSegmento.ExecuteNonQuery()
            dtbtabelaprecosegmento.Dispose()
        Next
        dtstabelaprecosegmento.Dispose()
    End Sub
    ''' <summary>
    ''' Merges bundle promotion headers into VALBERA_CASADINHA, keyed by cod_bonif alone.
    ''' </summary>
    Public Sub AtualizaCasadinha()
        WS.Timeout = 999999
        Dim dtscasadinha As New DataSet
        Dim dtchi1 As DateTime
        dtchi1 = TimeOfDay
        ' The promotion header feed is fetched before the reset, so a failed call leaves
        ' VALBERA_CASADINHA untouched.
        dtscasadinha = WS.casadinha(Licenca)
        Dim dtchf1 As DateTime
        dtchf1 = TimeOfDay
        Dim dt4 As TimeSpan
        dt4 = dtchf1 - dtchi1


        Dim SQLcasadinha As String
        Dim cmdcasa = Command("update VALBERA_CASADINHA set status = 'I'", ConexãoBD_Cliente.RetConexão)
        ' All headers are marked 'I'; headers the feed sends get their status back in the loop.
        cmdcasa.ExecuteNonQuery()
        For d = 0 To dtscasadinha.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtscasadinha.Tables(0).Rows(d)
            ' cod_bonif alone identifies a header, so a repeated cod_bonif in the feed updates the
            ' same row and the last tipo wins.
            Dim dtacasadinha As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_CASADINHA where cod_bonif = ?", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtacasadinha.SelectCommand, linha.Item("cod_bonif").ToString)
            Dim dtbcasadinha As New DataTable
            dtacasadinha.Fill(dtbcasadinha)
            Dim valores As String()
            ' A new code inserts a header; an existing one has its tipo and status rewritten.
            If dtbcasadinha.Rows.Count = 0 Then
                SQLcasadinha = "insert into VALBERA_CASADINHA(cod_bonif, tipo, status) values(?, ?, ?)"
                valores = New String() {linha.Item("cod_bonif").ToString, linha.Item("tipo").ToString, linha.Item("status").ToString}
            Else
                SQLcasadinha = "update VALBERA_CASADINHA set tipo = ?, status = ? where cod_bonif = ?"
                valores = New String() {linha.Item("tipo").ToString, linha.Item("status").ToString, linha.Item("cod_bonif").ToString}
            End If
            Dim cmdcbonif = Command(SQLcasadinha, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdcbonif, valores)
            cmdcbonif.ExecuteNonQuery()
            dtbcasadinha.Dispose()
        Next
        dtscasadinha.Dispose()
    End Sub
    ''' <summary>
    ''' Merges which branches each bundle promotion applies to into VALBERA_CASADINHAEMPRESA, keyed by
    ''' cod_bonif and cod_empresa.
    ''' </summary>
    Public Sub AtualizaCasadinhaEmpresa()
        'incio de casadinha empresa
        WS.Timeout = 999999
        Dim dtscasadinhaempresa As New DataSet
        Dim dtceHi1 As DateTime
        dtceHi1 = TimeOfDay
        ' The branch-link feed is fetched completely before any local change.
        dtscasadinhaempresa = WS.casadinhaempresa(Licenca)
        Dim dtceHF1 As DateTime
        dtceHF1 = TimeOfDay
        Dim dt12 As TimeSpan
        dt12 = dtceHF1 - dtceHi1


        Dim SQLcasadinhaempresa As String
        Dim cmdcempresa = Command("update VALBERA_CASADINHAEMPRESA set status = 'I'", ConexãoBD_Cliente.RetConexão)
        ' Every promotion-branch link drops to 'I'; links in the feed get their status back below.
        cmdcempresa.ExecuteNonQuery()
        For e = 0 To dtscasadinhaempresa.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtscasadinhaempresa.Tables(0).Rows(e)
            ' Each branch a promotion applies to is a separate row keyed by the pair, so one code
            ' can span several branches.
            Dim dtakcasadinhaempresa As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_CASADINHAEMPRESA where cod_bonif = ? and cod_empresa = ?", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtakcasadinhaempresa.SelectCommand, linha.Item("cod_bonif").ToString, linha.Item("cod_empresa").ToString)
            Dim dtbcasadinhaempresa As New DataTable
            dtakcasadinhaempresa.Fill(dtbcasadinhaempresa)
            Dim valores As String()
            ' A missing pair inserts with its status; an existing pair has only its status
            ' changed.
            If dtbcasadinhaempresa.Rows.Count = 0 Then
                SQLcasadinhaempresa = "insert into VALBERA_CASADINHAEMPRESA(cod_bonif, cod_empresa, status) values(?, ?, ?)"
                valores = New String() {linha.Item("cod_bonif").ToString, linha.Item("cod_empresa").ToString, linha.Item("status").ToString}
            Else
                SQLcasadinhaempresa = "update VALBERA_CASADINHAEMPRESA set status = ? where cod_bonif = ? and cod_empresa = ?"
                valores = New String() {linha.Item("status").ToString, linha.Item("cod_bonif").ToString, linha.Item("cod_empresa").ToString}
            End If
            Dim cmdcbonifempresa = Command(SQLcasadinhaempresa, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdcbonifempresa, valores)
            cmdcbonifempresa.ExecuteNonQuery()
            dtbcasadinhaempresa.Dispose()
        Next
        dtscasadinhaempresa.Dispose()
    End Sub
    ''' <summary>
    ''' Merges bundle product lines into VALBERA_CASADINHAPRO, keyed by product, package quantity and
    ''' cod_bonif.
    ''' </summary>
    Public Sub AtualizaCasadinhaPro()
        WS.Timeout = 999999
        Dim dtscasadinhapro As New DataSet
        Dim dtcproHi1 As DateTime
        dtcproHi1 = TimeOfDay
        ' The product-line feed is fetched completely before the reset.
        dtscasadinhapro = WS.casadinhapro(Licenca)
        Dim dtcproHf1 As DateTime
        dtcproHf1 = TimeOfDay
        Dim dt13 As TimeSpan
        dt13 = dtcproHf1 - dtcproHi1


        Dim SQLcasadinhapro As String
        Dim cmdcaspro = Command("update VALBERA_CASADINHAPRO set status = 'I'", ConexãoBD_Cliente.RetConexão)
        ' All product lines are marked 'I'; lines the feed sends get their status back in the
        ' loop.
        cmdcaspro.ExecuteNonQuery()
        For f = 0 To dtscasadinhapro.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtscasadinhapro.Tables(0).Rows(f)
            Dim dtcasadinhapro As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_CASADINHAPRO where cod_produto = ? and qtd_embvenda = ? and cod_bonif = ?", ConexãoBD_Cliente.RetConexão)
            ' The package quantity bound here comes from the column qtd_emb__venda of this feed,
            ' bound as ToString renders it.
            AdicionaParametros(dtcasadinhapro.SelectCommand, linha.Item("cod_produto").ToString, linha.Item("qtd_emb__venda").ToString, linha.Item("cod_bonif").ToString)
            Dim dtbcasadinhapro As New DataTable
            dtcasadinhapro.Fill(dtbcasadinhapro)
            Dim valores As String()
            ' Zero matches inserts a full product line; otherwise quantity, value, multiple, dates
            ' and status are rewritten on the matching row.
            If dtbcasadinhapro.Rows.Count = 0 Then
                ' Server columns qtde, dtinicio and dtfim land in quantidade, dtainicio and
                ' dtafim. If the dates arrive as date values, ToString formats them in this
                ' machine's current culture before the database converts them.
                SQLcasadinhapro = "insert into VALBERA_CASADINHAPRO(cod_produto, qtd_embvenda, cod_bonif, quantidade, valor, multiplo, dtainicio, dtafim, status) values(?, ?, ?, ?, ?, ?, ?, ?, ?)"
                valores = New String() {linha.Item("cod_produto").ToString, linha.Item("qtd_emb__venda").ToString, linha.Item("cod_bonif").ToString, linha.Item("qtde").ToString, linha.Item("valor").ToString, linha.Item("multiplo").ToString, linha.Item("dtinicio").ToString, linha.Item("dtfim").ToString, linha.Item("status").ToString}
            Else
                SQLcasadinhapro = "update VALBERA_CASADINHAPRO set quantidade = ?, valor = ?, multiplo = ?, dtainicio = ?, dtafim = ?, status = ? where cod_produto = ? and qtd_embvenda = ? and cod_bonif = ?"
                ' The six set values come first and the three key values last, matching the
                ' update's ? order.
                valores = New String() {linha.Item("qtde").ToString, linha.Item("valor").ToString, linha.Item("multiplo").ToString, linha.Item("dtinicio").ToString, linha.Item("dtfim").ToString, linha.Item("status").ToString, linha.Item("cod_produto").ToString, linha.Item("qtd_emb__venda").ToString, linha.Item("cod_bonif").ToString}
            End If
            Dim cmdcasabonifpro = Command(SQLcasadinhapro, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdcasabonifpro, valores)
            cmdcasabonifpro.ExecuteNonQuery()
            dtbcasadinhapro.Dispose()
        Next
        dtscasadinhapro.Dispose()
    End Sub
    ''' <summary>
    ''' Merges into VALBERA_CASADINHAPRE, keyed by product, package quantity and cod_bonif.
    ''' </summary>
    Public Sub AtualizaCasadinhaPre()
        WS.Timeout = 999999
        Dim dtscasadinhapre As New DataSet
        Dim dtcpreHi1 As DateTime
        dtcpreHi1 = TimeOfDay
        ' The feed is fully downloaded before VALBERA_CASADINHAPRE is touched.
        dtscasadinhapre = WS.casadinhapro(Licenca)
        Dim dtcpreHf1 As DateTime
        dtcpreHf1 = TimeOfDay
        Dim dt14 As TimeSpan
        dt14 = dtcpreHf1 - dtcpreHi1


        Dim sqlcasadinhapre As String
        ' Every row of this table is set to 'I'; rows in the feed get their server status back
        ' below.
        Dim cmdcaspre = Command("update VALBERA_CASADINHAPRE set status = 'I'", ConexãoBD_Cliente.RetConexão)
        cmdcaspre.ExecuteNonQuery()
        For p = 0 To dtscasadinhapre.Tables(0).Rows.Count - 1
            Dim linha As DataRow = dtscasadinhapre.Tables(0).Rows(p)
            ' Matching uses the same product, package and cod_bonif triple as the product-line
            ' merge, with the package quantity read from qtd_emb__venda.
            Dim dtacasadinhapre As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_CASADINHAPRE where cod_produto = ? and qtd_embvenda = ? and cod_bonif = ?", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(dtacasadinhapre.SelectCommand, linha.Item("cod_produto").ToString, linha.Item("qtd_emb__venda").ToString, linha.Item("cod_bonif").ToString)
            Dim dtbcasadinhapre As New DataTable
            dtacasadinhapre.Fill(dtbcasadinhapre)
            Dim valores As String()
            If dtbcasadinhapre.Rows.Count = 0 Then
                sqlcasadinhapre = "insert into VALBERA_CASADINHAPRE(cod_produto, qtd_embvenda, cod_bonif, quantidade, dtainicio, dtafim, status) values(?, ?, ?, ?, ?, ?, ?)"
                ' qtde is stored as quantidade, while dtainicio and dtafim are read from the feed
                ' under the same names they have locally.
                valores = New String() {linha.Item("cod_produto").ToString, linha.Item("qtd_emb__venda").ToString, linha.Item("cod_bonif").ToString, linha.Item("qtde").ToString, linha.Item("dtainicio").ToString, linha.Item("dtafim").ToString, linha.Item("status").ToString}
            Else
                sqlcasadinhapre = "update VALBERA_CASADINHAPRE set quantidade = ?, dtainicio = ?, dtafim = ?, status = ? where cod_produto = ? and qtd_embvenda = ? and cod_bonif = ?"
                ' quantidade, the two dates and status come first, then the key triple in
                ' where-clause order.
                valores = New String() {linha.Item("qtde").ToString, linha.Item("dtainicio").ToString, linha.Item("dtafim").ToString, linha.Item("status").ToString, linha.Item("cod_produto").ToString, linha.Item("qtd_emb__venda").ToString, linha.Item("cod_bonif").ToString}
            End If
            Dim cmdcasabonifpre = Command(sqlcasadinhapre, ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmdcasabonifpre, valores)
            cmdcasabonifpre.ExecuteNonQuery()
            dtbcasadinhapre.Dispose()
        Next
        dtscasadinhapre.Dispose()
    End Sub

    ''' <summary>
    ''' Adds one text parameter for each value in order. OleDb binds ? markers by position and
    ''' ignores the parameter name, so the caller's array order must match the order of the ? marks
    ''' in the SQL; a count mismatch fails when the command runs. ParamArray lets callers pass
    ''' separate strings or a prepared array.
    ''' </summary>
    Private Sub AdicionaParametros(ByVal cmd As OleDb.OleDbCommand, ByVal ParamArray valores() As String)
        For Each valor As String In valores
            ' AddWithValue takes its type from the String value, so every parameter goes as text
            ' and the database converts it. An empty string, which is what a DBNull column
            ' becomes, is sent as empty text rather than NULL.
            cmd.Parameters.AddWithValue("?", valor)
        Next
    End Sub
End Module
