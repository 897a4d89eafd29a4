' Pulls reference data from WS, one table set per routine, and mirrors it into the local valbera_*
' tables, one routine per table. Most routines share a shape: time the fetch, mark every local row
' inactive with status 'I', then for each downloaded row check by key whether it exists locally
' and insert or update it. AtualizaProdutos is the one routine that skips the inactive-marking
' step. Rows the service still sends get their status back from the download, while rows it no
' longer sends stay 'I'. All SQL uses positional ? markers filled by AdicionaParametros, so the
' value order in each array must match the marker order in its statement.
Imports System.Management
Imports System.Web

Partial Module AtualizacaoWS

    ''' <summary>
    ''' Downloads suppliers for the given licence and upserts them into valbera_fornecedor after
    ''' flagging all local suppliers inactive. The Licenca argument shadows any Licenca the other
    ''' routines read.
    ''' </summary>
    Sub AtualizaFornecedores_Duplicado(ByVal Licenca As String)
        Dim A As New DataSet
        Dim sql As String
        A = WS.Fornecedores(Licenca)

        ' Marking everything 'I' before the loop is what retires suppliers the download no longer
        ' contains. If this ran after the loop, it would also overwrite the statuses just written.
        Dim updCMD As OleDb.OleDbCommand = Command("update valbera_fornecedor set status='I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()

        ' Only the first table of the data set is read. If it has zero rows, nothing gets
        ' reactivated and every local supplier stays 'I'.
        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            ' A fresh lookup runs for each downloaded row and only its row count matters. If the
            ' download holds the same cod_fornec twice, the first pass inserts it and the second
            ' finds that row and updates it.
            Dim da = DataAdapter("select * from valbera_fornecedor where cod_fornec=?", principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_fornec"))
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into valbera_fornecedor(cod_fornec,razao_fornec,fantasia_fornec,status)  values(?,?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_fornec"), A.Tables(0).Rows(I)("razao").ToString, A.Tables(0).Rows(I)("fantasia").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                sql = "update valbera_fornecedor set status=?,razao_fornec=?,fantasia_fornec=? where cod_fornec=?"
                ' The key is placed last because its marker sits in the WHERE clause, after the
                ' three SET markers.
                valores = New Object() {A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("razao").ToString, A.Tables(0).Rows(I)("fantasia").ToString, A.Tables(0).Rows(I)("cod_fornec")}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            ' valores is a single Object() array, so VB hands it straight to the ParamArray and
            ' each element becomes one parameter.
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            ' No exception is caught anywhere in the loop. A failing row stops the run, leaving
            ' earlier rows written and the remaining ones still marked 'I'.
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    ''' <summary>
    ''' Syncs valbera_bloqprod with the service's blocked-product list and returns the elapsed time as
    ''' text.
    ''' </summary>
    Public Function AtualizaBloqProd()
        Dim A As New DataSet
        ' TimeOfDay carries only the clock time, so tempo is a plain clock difference. For
        ' example, a start of 10:00:00 and an end of 10:00:05 give 00:00:05.
        Dim comeco As DateTime = TimeOfDay
        ' No Licenca parameter exists here, so this is the module-level Licenca, not the argument
        ' AtualizaFornecedores_Duplicado receives. WS.Timeout is not set in this routine, so
        ' whatever value it already holds applies.
        A = WS.bloqprod(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String
        ' This runs before the loop, for the same retire-then-restore reason as the supplier sync.
        Dim upd As OleDb.OleDbCommand = Command("update valbera_bloqprod set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        upd.ExecuteNonQuery()
        Dim fimTotal As DateTime

        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            ' Existence is tested on four columns together: product, client, segment and pack
            ' quantity.
            Dim query As String = "select * from valbera_bloqprod where cod_produto = ? and cod_cliente = ? and cod_segmento = ? and qtd_embvenda = ?"
            Dim da As New OleDb.OleDbDataAdapter(query, principal.ConexãoBD_Cliente.RetConexão)
            ' The service's column is qtd_emb_venda, while the local column is qtd_embvenda.
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_produto"), A.Tables(0).Rows(I)("cod_cliente"), A.Tables(0).Rows(I)("cod_segmento"), A.Tables(0).Rows(I)("qtd_emb_venda"))
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into valbera_bloqprod(cod_cliente, cod_produto, cod_segmento, qtd_embvenda, status)  values(?,?,?,?,?)"
                ' Every value is converted with ToString, so a DBNull from the download is written
                ' as an empty string rather than a database null.
                valores = New Object() {A.Tables(0).Rows(I)("cod_cliente").ToString, A.Tables(0).Rows(I)("cod_produto").ToString, A.Tables(0).Rows(I)("cod_segmento").ToString, A.Tables(0).Rows(I)("qtd_emb_venda").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                sql = "update valbera_bloqprod set cod_segmento=?,qtd_embvenda=?,status=? where cod_cliente = ? and cod_produto = ?"
                valores = New Object() {A.Tables(0).Rows(I)("cod_segmento").ToString, A.Tables(0).Rows(I)("qtd_emb_venda").ToString, A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_cliente"), A.Tables(0).Rows(I)("cod_produto")}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
        ' The end stamp is taken after all writes, so the returned time covers the fetch plus the
        ' whole loop. For example, 83.456 seconds comes back as "00:01:23.4560000".
        fimTotal = TimeOfDay
        tempo = fimTotal - comeco

        Return tempo.ToString
    End Function

    ''' <summary>
    ''' Upserts products into valbera_produtos, keyed by cod_produto, and returns the elapsed time as
    ''' text.
    ''' </summary>
    Function AtualizaProdutos()
        ' 999999 is assigned to WS.Timeout before the fetch, and every later routine in the module
        ' does the same.
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        A = WS.produtos(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String
        Dim fimTotal As DateTime
        ' valbera_produtos is never marked inactive first. Products missing from the download keep
        ' their current local values.
        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            Dim da As New OleDb.OleDbDataAdapter("select * from valbera_produtos where cod_produto=?", principal.ConexãoBD_Cliente.RetConexão)
            ' The bang syntax is a string-key lookup, equivalent to Rows(I)("cod_produtos"). The
            ' download calls the product code cod_produtos, while the local column is cod_produto.
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)!cod_produtos)
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into valbera_produtos(cod_produto, cod_familia, espec_detalhada_prod, descricao, dt_inclusao, cod_fornec, categoria, cod_barras, promocionado)  values(?,?,?,?,?,?,?,?,?)"
                ' dt_inclusao is parsed with Convert.ToDateTime using the current culture and
                ' rewritten as yyyy/MM/dd, so 2 March would be stored as a text like 0000/03/02
                ' with the year filled in. An empty or unparseable value throws and halts the
                ' loop.
                valores = New Object() {A.Tables(0).Rows(I)!cod_produtos.ToString, A.Tables(0).Rows(I)!cod_familia.ToString, A.Tables(0).Rows(I)!espec_detalhada_prod.ToString, A.Tables(0).Rows(I)!descricao_prod.ToString, Format(Convert.ToDateTime(A.Tables(0).Rows(I)!dt_inclusao.ToString), "yyyy/MM/dd"), A.Tables(0).Rows(I)!cod_fornec.ToString, A.Tables(0).Rows(I)!categoria.ToString, A.Tables(0).Rows(I)!cod_barras.ToString, A.Tables(0).Rows(I)!promocionado.ToString}
            Else
                sql = "update valbera_produtos set cod_familia=?,espec_detalhada_prod=?,descricao=?,dt_inclusao=?,cod_fornec=?,categoria=?,cod_barras=?,promocionado=? where cod_produto=?"
                ' descricao_prod from the download fills the local descricao column. cod_produtos
                ' goes last to fill the WHERE marker.
                valores = New Object() {A.Tables(0).Rows(I)!cod_familia.ToString, A.Tables(0).Rows(I)!espec_detalhada_prod.ToString, A.Tables(0).Rows(I)!descricao_prod.ToString, Format(Convert.ToDateTime(A.Tables(0).Rows(I)!dt_inclusao.ToString), "yyyy/MM/dd"), A.Tables(0).Rows(I)!cod_fornec.ToString, A.Tables(0).Rows(I)!categoria.ToString, A.Tables(0).Rows(I)!cod_barras.ToString, A.Tables(0).Rows(I)!promocionado.ToString, A.Tables(0).Rows(I)!cod_produtos}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
        fimTotal = TimeOfDay
        tempo = fimTotal - comeco
        Return tempo.ToString
    End Function


    Sub AtualizaFornecedores()

        ' The fetch here uses the module-level Licenca, unlike AtualizaFornecedores_Duplicado,
        ' which receives it as an argument.
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        A = WS.Fornecedores(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String = String.Empty

        ' Setting every supplier to 'I' first means only suppliers present in the download get a
        ' status back in the loop below.
        Dim updCMD As OleDb.OleDbCommand = Command("update valbera_fornecedor set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()

        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            Dim da As New OleDb.OleDbDataAdapter("select * from valbera_fornecedor where cod_fornec=?", principal.ConexãoBD_Cliente.RetConexão)
            ' The raw key is passed without ToString, so its type comes from the downloaded
            ' column.
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)!cod_fornec)
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                ' No column list is given, so this insert relies on valbera_fornecedor having exactly
                ' four columns in the order code, corporate name, trade name, status.
                sql = "insert into valbera_fornecedor values (?,?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_fornec"), A.Tables(0).Rows(I)("razao").ToString, A.Tables(0).Rows(I)("fantasia").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                ' The update names its columns, so unlike the insert above it does not depend on
                ' the table's column order. The values follow SET order: razao, fantasia, status,
                ' then the key.
                sql = "update valbera_fornecedor set razao_fornec=?,fantasia_fornec=?,status=? where cod_fornec=?"
                valores = New Object() {A.Tables(0).Rows(I)("razao").ToString, A.Tables(0).Rows(I)("fantasia").ToString, A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_fornec")}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    ''' <summary>
    ''' Syncs sales reps into valbera_representantes, keyed by cod_repres.
    ''' </summary>
    Sub AtualizaRepresentantes()
        ' The pattern matches the supplier sync, applied to representatives.
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        A = WS.representantes(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String

        ' All representatives become 'I' until the loop restores those still present in the
        ' download.
        Dim updCMD As OleDb.OleDbCommand = Command("update valbera_representantes set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()

        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_representantes where cod_repres =?", principal.ConexãoBD_Cliente.RetConexão)
            ' The key is sent as a string here, while the insert and update below also use its
            ' string form, so all three statements compare the same text.
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)!cod_repres.ToString)
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into valbera_representantes(cod_repres, nome, status)  values(?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_repres").ToString, A.Tables(0).Rows(I)("nome").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                sql = "update valbera_representantes set nome =?,status =? where cod_repres=?"
                ' nome and status fill the SET markers in order, and cod_repres fills the WHERE
                ' marker.
                valores = New Object() {A.Tables(0).Rows(I)("nome").ToString, A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_repres").ToString}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    Sub AtualizaClienteRep()
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        ' The download here links clients to representatives by segment.
        A = WS.clienterep(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String

        ' Every link is retired first. A link absent from the download stays 'I'.
        Dim updCMD As OleDb.OleDbCommand = Command("update valbera_clienterep set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()

        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            ' The key has three parts, and a row counts as existing only when client,
            ' representative and segment all match.
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_clienterep where cod_cliente =? and cod_repres =? and cod_segmento =?", principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_cliente").ToString, A.Tables(0).Rows(I)("cod_repres").ToString, A.Tables(0).Rows(I)("cod_segmento").ToString)
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into valbera_clienterep(cod_cliente, cod_repres, cod_segmento, status) values(?,?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_cliente").ToString, A.Tables(0).Rows(I)("cod_repres").ToString, A.Tables(0).Rows(I)("cod_segmento").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                ' Every column besides status is part of the key, so status is the only thing an
                ' update can change.
                sql = "update valbera_clienterep set status =? where cod_cliente =? and cod_repres =? and cod_segmento =?"
                valores = New Object() {A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_cliente").ToString, A.Tables(0).Rows(I)("cod_repres").ToString, A.Tables(0).Rows(I)("cod_segmento").ToString}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    Sub AtualizaCondPGtoTabelas()
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        ' Payment conditions per company, price table and term are fetched here.
        A = WS.condpgto_tabelas(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String

        ' This table is named in upper case, while earlier tables use lower case. Whether that
        ' matters depends on the database's identifier rules.
        Dim updCMD As OleDb.OleDbCommand = Command("update VALBERA_CONDICAOPGTOTABELAPRECO set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()

        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            ' The three key values are passed raw for the lookup and the update, but as strings
            ' for the insert.
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_CONDICAOPGTOTABELAPRECO where cod_empresa = ? and cod_tabela = ? and cod_prazo = ?", principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_empresa"), A.Tables(0).Rows(I)("cod_tabela"), A.Tables(0).Rows(I)("cod_prazo"))
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into VALBERA_CONDICAOPGTOTABELAPRECO(cod_empresa, cod_tabela, cod_prazo, valorpedidominimo, percentualajuste, status) values(?,?,?,?,?,?)"
                ' The download's valor_pedido_minimo and percentual_ajuste map to the local
                ' valorpedidominimo and percentualajuste columns, without underscores.
                valores = New Object() {A.Tables(0).Rows(I)("cod_empresa").ToString, A.Tables(0).Rows(I)("cod_tabela").ToString, A.Tables(0).Rows(I)("cod_prazo").ToString, A.Tables(0).Rows(I)("valor_pedido_minimo").ToString, A.Tables(0).Rows(I)("percentual_ajuste").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                sql = "update VALBERA_CONDICAOPGTOTABELAPRECO set valorpedidominimo =?, percentualajuste =?, status =? where cod_empresa = ? and cod_tabela = ? and cod_prazo = ?"
                ' The three SET values come first and the three key parts last, matching the
                ' statement's marker order.
                valores = New Object() {A.Tables(0).Rows(I)("valor_pedido_minimo").ToString, A.Tables(0).Rows(I)("percentual_ajuste").ToString, A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_empresa"), A.Tables(0).Rows(I)("cod_tabela"), A.Tables(0).Rows(I)("cod_prazo")}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    Sub AtualizaCondPGtoCliente()
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        ' Payment terms per client are fetched here.
        A = WS.condicaopgtocliente(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String
        ' Every client term is marked 'I' before the loop, so only terms in the download are
        ' reactivated.
        Dim updCMD As OleDb.OleDbCommand = Command("update VALBERA_CONDICAOPGTOCLIENTE set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()
        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            ' A row is matched on the client and term pair.
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_CONDICAOPGTOCLIENTE where cod_cliente = ? and cod_prazo = ?", principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_cliente"), A.Tables(0).Rows(I)("cod_prazo"))
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                ' The downloaded principal column is copied as text into the local principal
                ' column, like every other non-key value.
                sql = "insert into VALBERA_CONDICAOPGTOCLIENTE(cod_cliente, cod_prazo, valorpedidominimo, principal, status) values(?,?,?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_cliente").ToString, A.Tables(0).Rows(I)("cod_prazo").ToString, A.Tables(0).Rows(I)("valor_pedido_minimo").ToString, A.Tables(0).Rows(I)("principal").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                sql = "update VALBERA_CONDICAOPGTOCLIENTE set valorpedidominimo =?, principal =?, status =? where cod_cliente = ? and cod_prazo = ?"
                ' cod_cliente and cod_prazo stay raw here for the WHERE markers, while the non-key
                ' values are converted to strings.
                valores = New Object() {A.Tables(0).Rows(I)("valor_pedido_minimo").ToString, A.Tables(0).Rows(I)("principal").ToString, A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_cliente"), A.Tables(0).Rows(I)("cod_prazo")}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    ''' <summary>
    ''' Syncs progressive discounts into VALBERA_DESCONTOPROGRESSIVO, looked up by product, pack
    ''' quantity and company.
    ''' </summary>
    Sub AtualizaDescontoProgressivo()
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        ' Progressive discounts are fetched here.
        A = WS.descprogress(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String
        ' All discounts are retired first, so any discount the download omits stays 'I'.
        Dim updCMD As OleDb.OleDbCommand = Command("update VALBERA_DESCONTOPROGRESSIVO set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()
        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            ' The download's embalagem value is matched against the local qtd_embvenda column,
            ' alongside product and company.
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_DESCONTOPROGRESSIVO where cod_produto =? and qtd_embvenda =? and cod_empresa =?", principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_produto").ToString, A.Tables(0).Rows(I)("embalagem").ToString, A.Tables(0).Rows(I)("cod_empresa").ToString)
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into VALBERA_DESCONTOPROGRESSIVO(cod_produto, qtd_embvenda, cod_empresa, quantidade, desconto, status) values(?,?,?,?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_produto").ToString, A.Tables(0).Rows(I)("qtd_embvenda").ToString, A.Tables(0).Rows(I)("cod_empresa").ToString, A.Tables(0).Rows(I)("quantidade").ToString, A.Tables(0).Rows(I)("desconto").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                sql = "update VALBERA_DESCONTOPROGRESSIVO set quantidade =?, desconto =?, status =? where cod_produto =? and qtd_embvenda =? and cod_empresa =?"
                valores = New Object() {A.Tables(0).Rows(I)("qtde").ToString, A.Tables(0).Rows(I)("desconto").ToString, A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_produto").ToString, A.Tables(0).Rows(I)("embalagem").ToString, A.Tables(0).Rows(I)("cod_empresa").ToString}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    ''' <summary>
    ''' Syncs payment methods into VALBERA_FORMAPGTO, keyed by cod_formapgto.
    ''' </summary>
    Sub AtualizaFormaPagamento()
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        ' Payment methods are fetched here.
        A = WS.formapgto(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String
        ' Every payment method is set to 'I' until the loop restores the ones still in the
        ' download.
        Dim updCMD As OleDb.OleDbCommand = Command("update VALBERA_FORMAPGTO set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()
        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_FORMAPGTO where cod_formapgto = ?", principal.ConexãoBD_Cliente.RetConexão)
            ' The download spells the key cod_formapagto, while the local column is cod_formapgto.
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_formapagto"))
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into VALBERA_FORMAPGTO(cod_formapgto, descricao, valor_pedido_minimo, status) values(?,?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_formapagto").ToString, A.Tables(0).Rows(I)("descricao").ToString, A.Tables(0).Rows(I)("valor_pedido_minimo").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                ' The SET order puts valor_pedido_minimo before descricao, so the values array
                ' follows that order, not the insert's.
                sql = "update VALBERA_FORMAPGTO set valor_pedido_minimo =?, descricao =?, status =? where cod_formapgto = ?"
                valores = New Object() {A.Tables(0).Rows(I)("valor_pedido_minimo").ToString, A.Tables(0).Rows(I)("descricao").ToString, A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_formapagto")}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    Sub AtualizaFormaPgtoEmpresa()
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        ' Links between payment methods and companies are fetched here.
        A = WS.frmpgtoempresa(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String
        ' All method-company links are marked 'I' before the loop.
        Dim updCMD As OleDb.OleDbCommand = Command("update VALBERA_FORMAPGTOEMPRESAS set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()
        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            ' A link is identified by method and company together.
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_FORMAPGTOEMPRESAS where cod_formapgto = ? and cod_empresa = ?", principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_formapagto"), A.Tables(0).Rows(I)("cod_empresa"))
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into VALBERA_FORMAPGTOEMPRESAS(cod_formapgto, cod_empresa, status) values(?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_formapagto").ToString, A.Tables(0).Rows(I)("cod_empresa").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                ' Both columns besides status form the key, so an update only refreshes status.
                sql = "update VALBERA_FORMAPGTOEMPRESAS set status =? where cod_formapgto = ? and cod_empresa = ?"
                valores = New Object() {A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_formapagto"), A.Tables(0).Rows(I)("cod_empresa")}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    Sub AtualizaFormaPgtoPrazo()
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        ' Links between payment methods and payment terms are fetched here.
        A = WS.frmpgtoprazo(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        Dim sql As String
        ' Every method-term link is retired first, so only links still in the download are
        ' restored.
        Dim updCMD As OleDb.OleDbCommand = Command("update VALBERA_FORMAPGTOPRAZO set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()
        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            ' A row is matched on the method and term pair, using the download's cod_formapagto
            ' spelling.
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from VALBERA_FORMAPGTOPRAZO where cod_formapgto = ? and cod_prazo = ?", principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_formapagto"), A.Tables(0).Rows(I)("cod_prazo"))
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into VALBERA_FORMAPGTOPRAZO(cod_formapgto, cod_prazo, status) values(?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_formapagto").ToString, A.Tables(0).Rows(I)("cod_prazo").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                ' Status is the only non-key column, so it is all an update changes.
                sql = "update VALBERA_FORMAPGTOPRAZO set status =? where cod_formapgto = ? and cod_prazo = ?"
                valores = New Object() {A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_formapagto"), A.Tables(0).Rows(I)("cod_prazo")}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
    End Sub

    Function AtualizaMixIdeal()
        ' This is the only routine that reports the fetch time separately from the total.
        WS.Timeout = 999999
        Dim A As New DataSet
        Dim comeco As DateTime = TimeOfDay
        A = WS.mixideal(Licenca)
        Dim final As DateTime = TimeOfDay
        Dim tempo As TimeSpan = final - comeco
        ' The dialog is modal, so the sync pauses here until the user closes it. The time shown
        ' covers only the download, not the writes that follow.
        MessageBox.Show(tempo.ToString, "Tempo de Retorno do Mix Ideal")
        Dim sql As String
        ' Every mix entry is set to 'I' before the loop, and entries in the download get their own
        ' status back.
        Dim updCMD As OleDb.OleDbCommand = Command("update VALBERA_MIXIDEAL set status = 'I'", principal.ConexãoBD_Cliente.RetConexão)
        updCMD.ExecuteNonQuery()
        Dim fimTotal As DateTime

        For I As Integer = 0 To A.Tables(0).Rows.Count - 1
            Dim query As String = "select * from VALBERA_MIXIDEAL where cod_produto = ? and atividade = ?"
            Dim da As OleDb.OleDbDataAdapter = DataAdapter(query, principal.ConexãoBD_Cliente.RetConexão)
            ' atividade is matched as a string, while cod_produto is passed in its downloaded
            ' type.
            AdicionaParametros(da.SelectCommand, A.Tables(0).Rows(I)("cod_produto"), A.Tables(0).Rows(I)("atividade").ToString)
            Dim dt As New DataTable
            da.Fill(dt)
            Dim valores As Object()
            If dt.Rows.Count = 0 Then
                sql = "insert into VALBERA_MIXIDEAL(cod_produto, atividade, status) values(?,?,?)"
                valores = New Object() {A.Tables(0).Rows(I)("cod_produto").ToString, A.Tables(0).Rows(I)("atividade").ToString, A.Tables(0).Rows(I)("status").ToString}
            Else
                sql = "update VALBERA_MIXIDEAL set status =? where cod_produto = ? and atividade = ?"
                ' The values follow the statement: status for SET, then product and activity for
                ' WHERE.
                valores = New Object() {A.Tables(0).Rows(I)("status").ToString, A.Tables(0).Rows(I)("cod_produto"), A.Tables(0).Rows(I)("atividade").ToString}
            End If
            Dim cmd As OleDb.OleDbCommand = Command(sql, principal.ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(cmd, valores)
            cmd.ExecuteNonQuery()
            dt.Dispose()
        Next
        A.Dispose()
        ' Like AtualizaBloqProd, the returned time covers both the fetch and every write.
        fimTotal = TimeOfDay
        tempo = fimTotal - comeco
        Return tempo.ToString
    End Function

    ''' <summary>
    ''' ParamArray lets callers pass either separate values or one ready Object() array. An array is
    ''' spread into its elements, and an empty call adds no parameters.
    ''' </summary>
    Private Sub AdicionaParametros(ByVal cmd As OleDb.OleDbCommand, ByVal ParamArray valores() As Object)
        For Each valor As Object In valores
            ' OLE DB binds parameters by position, not by name, so every parameter can share the
            ' name "?". Values are appended in the order given, so each call must follow the order
            ' of the ? markers in its SQL.
            cmd.Parameters.AddWithValue("?", valor)
        Next
    End Sub

End Module
