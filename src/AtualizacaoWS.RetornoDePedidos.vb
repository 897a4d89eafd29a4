Imports System.Data.OleDb

Partial Module AtualizacaoWS

    ''' <summary>
    ''' Asks the service for this licence's returned orders and writes their return data: table 0
    ''' holds the order heads, table 1 their items, both found locally by the remote cod_pedido. A
    ''' head returned for the first time gets situacaope '2' and is announced at the end of the sync.
    ''' </summary>
    Public Sub PegaRetornoPedidos()
        Dim Retorno As DataSet = WS.Pedido_Retorno(Licenca)
        For Each cab As DataRow In Retorno.Tables(0).Rows
            Dim Cmd As OleDbCommand = Command("update valbera_pedcab set situacaope = '2', data_retorno = ?, situacao_pedido = ?, situacao_pedido_descricao = ?, notafiscal = ?, serienf = ? where cod_pedido = ? and situacaope <> '2'", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(Cmd, cab("data_retorno"), cab("situacao_pedido"), cab("situacao_pedido_descricao"), cab("notafiscal"), cab("serienf"), cab("cod_pedido"))
            If Cmd.ExecuteNonQuery() > 0 Then ExistemPedidosParaAnalise = True
        Next
        For Each item As DataRow In Retorno.Tables(1).Rows
            Dim Cmd As OleDbCommand = Command("update valbera_peditem set qtd_atendida = ?, valoratendido = ?, descontoatendido = ?, icmsstatendido = ?, notafiscal = ?, serienf = ? where cod_produto = ? and cod_pedidope in (select cod_pedidope from valbera_pedcab where cod_pedido = ?)", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(Cmd, item("qtd_atendida"), item("valoratendido"), item("descontoatendido"), item("icmsstatendido"), item("notafiscal"), item("serienf"), item("cod_produto"), item("cod_pedido"))
            Cmd.ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>
    ''' Brings this licence's orders kept by the service (table 0 heads, table 1 items) and adds
    ''' the ones not held locally.
    ''' </summary>
    Public Sub PegarPedidosAnteriores()
        Dim Anteriores As DataSet = WS.Pedido_PegaAnteriores(Licenca)
        UpdatePedidosAnteriores(Anteriores.Tables(0), Anteriores.Tables(1))
    End Sub

    ''' <summary>
    ''' Keeps the divergences the user accepted, so the order's divergence screen can be shown
    ''' again from the order list.
    ''' </summary>
    Private Sub InsereLogDeDivergencias(ByVal Divergencias As DataSet)
        For Each cab As DataRow In Divergencias.Tables("Cabeçalho").Rows
            Dim Cmd As OleDbCommand = Command("insert into valbera_divergencia (licenca, cod_pedido, unidade, formapgto, condicao, cliente, endereco) values (?, ?, ?, ?, ?, ?, ?)", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(Cmd, Licenca, cab("cod_pedido"), cab("unidade"), cab("formapgto"), cab("condicao"), cab("cliente"), cab("endereco"))
            Cmd.ExecuteNonQuery()
        Next
        For Each item As DataRow In Divergencias.Tables("Itens").Rows
            Dim Cmd As OleDbCommand = Command("insert into valbera_divergenciaitem (cod_pedido, licenca, cod_produto, produto, qtdembalagem, quantidadesolicitada, divergente, valor_cl, valor_cs, desconto_cl, desconto_cs, icmsst_cl, icmsst_cs, total_cl, total_cs) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", ConexãoBD_Cliente.RetConexão)
            AdicionaParametros(Cmd, item("cod_pedido"), item("licenca"), item("cod_produto"), item("produto"), item("qtdembalagem"), item("quantidadesolicitada"), item("divergente"), item("valor_cl"), item("valor_cs"), item("desconto_cl"), item("desconto_cs"), item("icmsst_cl"), item("icmsst_cs"), item("total_cl"), item("total_cs"))
            Cmd.ExecuteNonQuery()
        Next
    End Sub

End Module
