Imports System.Reflection

' Jobs 4 (synchronisation), 5 (order transmission), 6 (order returns), 7 (previous orders) and 14
' (version check). The licence server refuses every licence, so past the LicencaOK check the tests
' call what IniciaSincronizacao runs there, on a folder holding a licence row and a carga; the
' sync's private steps through reflection, as nothing else exposes them.
<Collection("Programa"), Vigiado>
Public Class SincronizacaoTests

    ''' <summary>
    ''' Looks up a non-public instance method of Sincronizacao by name and invokes it on the given
    ''' instance, returning its result as Object, so callers such as Assert.True rely on late
    ''' conversion. A name with no match makes GetMethod return Nothing, and Invoke then throws
    ''' NullReferenceException. Overloads under one name throw AmbiguousMatchException. An exception
    ''' raised inside the step arrives wrapped in TargetInvocationException.
    ''' </summary>
    Private Shared Function Passo(ByVal sinc As Sincronizacao, ByVal nome As String, ParamArray argumentos() As Object) As Object
        Return GetType(Sincronizacao).GetMethod(nome, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(sinc, argumentos)
    End Function

    ''' <summary>
    ''' An order of client 1001 (table 1, company 1, 30 days), written by plain parameterised inserts in
    ''' the column order of the program's own (frmPedido_Digitar.Filtros.vb, .Quantidades.vb), with
    ''' situacaope and cod_pedido; itens are {cod_produto, tipo_embalagem, qtd_embvenda, qtd_solicitada,
    ''' valor}.
    ''' </summary>
    Private Shared Sub Pedido(ByVal cod_pedidope As Integer, ByVal situacaope As String, ByVal cod_pedido As Object, ParamArray itens()() As Object)
        ' One timestamp is taken once and bound to all three date placeholders of the header, so
        ' those dates are identical and kept to whole seconds.
        Dim agora As String = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
        ' The insert names no columns and every parameter is called "?", so values bind by
        ' position. The values below must follow the table's column order exactly, and a change to
        ' the table's columns breaks this insert.
        Dim cab = AtualizacaoWS.Command("insert into valbera_pedcab values (?, ?, ?, ?, 1, ?, null, ?, null, ?, null, null, 1001, 1, ?, null, 'X', null, 1, 2, 10, 501, '', 'N')", principal.ConexãoBD_Cliente.RetConexão)
        ' Eight values for the eight placeholders, in placeholder order. cod_pedido may be Nothing
        ' for an order not yet transmitted.
        For Each v As Object In {LicencaTeste, cod_pedido, cod_pedidope, principal.Info.idmaquina, agora, agora, agora, situacaope}
            cab.Parameters.AddWithValue("?", v)
        Next
        ' The header goes in before any item, and each item carries the same cod_pedidope to link
        ' back to it.
        cab.ExecuteNonQuery()
        ' Each item array is read by index 0 to 4, so one with fewer than five elements throws
        ' IndexOutOfRangeException.
        For Each i As Object() In itens
            Dim item = AtualizacaoWS.Command("insert into valbera_peditem values(?, 1, 1001, 1, ?, ?, ?, ?, 0, ?, 0, 0, ?, '', '', '', ?, 0, 0, 'S')", principal.ConexãoBD_Cliente.RetConexão)
            ' i(4), the value, fills two placeholders. For example, {2002, "UN", 1, 2, 8.5} writes
            ' 8.5 in both places.
            For Each v As Object In {cod_pedidope, i(0), i(1), i(2), i(3), i(4), principal.Info.idmaquina, i(4)}
                item.Parameters.AddWithValue("?", v)
            Next
            item.ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>
    ''' The column name and key are concatenated into the SQL, so coluna must be a real column of
    ''' valbera_pedcab. A null column comes back as DBNull, which several tests assert.
    ''' </summary>
    Private Shared Function Cabeçalho(ByVal cod_pedidope As Integer, ByVal coluna As String) As Object
        Return Valor("select " & coluna & " from valbera_pedcab where cod_pedidope = " & cod_pedidope)
    End Function

    <Fact>
    Public Sub F4_com_a_licença_recusada_mostra_a_recusa_e_devolve_a_janela_principal_que_acompanha_os_retornos()
        NovaPasta()
        ' No pop-up campaign and no tips, so the only dialog is the refusal.
        AtualizacaoWS.Command("update valbera_marketing set status = 'I' where tipo = 'PU'", principal.ConexãoBD_Remoto.RetConexão).ExecuteNonQuery()
        ' Points the client at principal.WS.Url and sets statusvcsabia to 'I'.
        AtualizacaoWS.Command("insert into valbera_config(webservice, ped_tempdisp, statusvcsabia) values ('" & principal.WS.Url & "', 30, 'I')", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        ' A fixed past tempodamaquina lets the assertion below show that the refused sync leaves
        ' it unchanged.
        AtualizacaoWS.Command("update valbera_licenca set tempodamaquina = '2024-01-02 03:04:05'", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        principal.SplashPrincipal = New frmSplash
        ' Orders were sent earlier in this session: after the sync the window polls their returns.
        funcoes.pedidotransmitir = True
        Dim janela As frmprincipal = ElnoNix.My.MyProject.Forms.frmprincipal
        janela.Show()
        ' Answers the next dialog with "OK". The list gets one entry per answered dialog, so a
        ' single entry equal to the program name means the refusal was the only dialog.
        Dim recusa As List(Of String) = Responde("OK")
        janela.btnSincronizar.PerformClick()
        Assert.Equal({principal.NomedoPrograma}, recusa)
        Assert.True(janela.Visible)
        ' The returns timer runs because pedidotransmitir was set before the click.
        Assert.True(janela.tmRetorno.Enabled)
        Assert.Equal(New Date(2024, 1, 2, 3, 4, 5), CDate(Valor("select tempodamaquina from valbera_licenca")))
        ' Exactly one visible form proves the splash did not stay on screen.
        Assert.Equal(1, Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).Count(Function(f) f.Visible))
    End Sub

    <Fact>
    Public Sub PegaCargas_e_BaixaCargas_trocam_o_DB_Remoto_pela_carga_descompactada()
        NovaPasta()
        ' Emptying the products table means the count of 8 at the end can only come from the
        ' downloaded carga.
        AtualizacaoWS.Command("delete from valbera_produtos", principal.ConexãoBD_Remoto.RetConexão).ExecuteNonQuery()
        Dim sinc As New Sincronizacao
        Assert.True(Passo(sinc, "PegaCargas"))
        ' The connection is closed before BaixaCargas replaces the DB_Remoto database. It is
        ' reopened afterwards to read the new contents.
        principal.ConexãoBD_Remoto.FechaConexao()
        Assert.True(Passo(sinc, "BaixaCargas"))
        Assert.True(principal.ConexãoBD_Remoto.Conecta(utlconexaoOle.Banco_Conectar.DB_Remoto))
        Assert.Equal(8L, Valor("select count(*) from valbera_produtos", True))
    End Sub

    <Fact>
    Public Sub Carga_que_não_baixa_avisa_marca_ontem_e_deixa_o_DB_Remoto_anterior()
        NovaPasta()
        Dim sinc As New Sincronizacao
        ' Writes the private Cargas field directly with one address that does not exist on the
        ' server, so BaixaCargas runs without PegaCargas and its download fails.
        GetType(Sincronizacao).GetField("Cargas", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(sinc, {"http://127.0.0.1:8002/arquivos/cargas/inexistente.7z"})
        principal.ConexãoBD_Remoto.FechaConexao()
        Dim aviso As List(Of String) = Responde("OK")
        Assert.False(Passo(sinc, "BaixaCargas"))
        Assert.Equal({principal.NomedoPrograma}, aviso)
        ' On failure tempodamaquina is set to yesterday's date, which the assertion compares by
        ' date only.
        Assert.Equal(Date.Today.AddDays(-1), CDate(Valor("select tempodamaquina from valbera_licenca")).Date)
        Assert.True(principal.ConexãoBD_Remoto.Conecta(utlconexaoOle.Banco_Conectar.DB_Remoto))
        ' Still 8 products, the count of the folder's own carga, so the earlier DB_Remoto survived
        ' the failed download.
        Assert.Equal(8L, Valor("select count(*) from valbera_produtos", True))
    End Sub

    <Fact>
    Public Sub ExecutaInstrucoesSql_roda_as_instruções_do_servidor_uma_vez_por_máquina()
        NovaPasta()
        ' A machine the stand-in's instructions have not run on yet.
        principal.Info.idmaquina = "TESTE-" & Guid.NewGuid.ToString("N")
        AtualizacaoWS.Command("insert into valbera_config(webservice, ped_tempdisp) values ('" & principal.WS.Url & "', 30)", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        Passo(New Sincronizacao, "ExecutaInstrucoesSql")
        ' 'A' in statusvcsabia shows the server's instructions ran against the client database.
        Assert.Equal("A", Valor("select statusvcsabia from valbera_config"))
        ' Resetting the column to null and running the step again with the same machine id shows
        ' that nothing reruns. The column stays DBNull.
        AtualizacaoWS.Command("update valbera_config set statusvcsabia = null", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        Passo(New Sincronizacao, "ExecutaInstrucoesSql")
        Assert.IsType(Of DBNull)(Valor("select statusvcsabia from valbera_config"))
    End Sub

    <Fact>
    Public Sub Marketing_LA_PU_FU_SP_grava_as_campanhas_em_vigor_e_baixa_as_imagens()
        Dim pasta As String = NovaPasta()
        Dim programa As String = Path.GetDirectoryName(GetType(principal).Assembly.Location)
        ' The program folder's imagens directory is deleted so the fu and sp file assertions prove
        ' fresh downloads. The pu images are checked under the data folder instead.
        If Directory.Exists(Path.Combine(programa, "imagens")) Then Directory.Delete(Path.Combine(programa, "imagens"), True)
        ' All four campaign tables are emptied so every row counted below was written by these
        ' steps.
        For Each tabela As String In {"valbera_marketing", "valbera_marketinglapu", "valbera_marketingsppu", "valbera_marketingfu"}
            AtualizacaoWS.Command("delete from " & tabela, principal.ConexãoBD_Remoto.RetConexão).ExecuteNonQuery()
        Next
        ' Busca_HTTP_FTP runs before the marketing steps, the same order the post-sync test uses.
        AtualizacaoWS.Busca_HTTP_FTP()
        AtualizacaoWS.AtualizaMarketingLA()
        AtualizacaoWS.AtualizaMarketingPUImagem()
        AtualizacaoWS.AtualizaMarketingPUTexto()
        AtualizacaoWS.AtualizaMarketingFU()
        AtualizacaoWS.AtualizaMarketingSP()
        ' Six campaigns, 1 to 6, end up active, while campaign 7 is never written.
        Assert.Equal(6L, Valor("select count(*) from valbera_marketing where status = 'A' and cod_marketing between 1 and 6", True))
        Assert.Equal(0L, Valor("select count(*) from valbera_marketing where cod_marketing = 7", True))
        Assert.Equal(New Date(2099, 12, 31), CDate(Valor("select fim from valbera_marketing where cod_marketing = 3", True)))
        Assert.Equal("Novo café torrado 500 g já disponível na tabela de varejo.", Valor("select mensagem from valbera_marketinglapu where cod_marketing = 3", True))
        Assert.Equal("oferta_agua.png", Valor("select imagem from valbera_marketingsppu where cod_marketing = 6", True))
        Assert.Equal("fundo_campanha.jpg", Valor("select arquivo from valbera_marketingfu where cod_marketing = 5", True))
        Assert.True(File.Exists(Path.Combine(pasta, "imagens", "pu", "lancamento_cafe.png")))
        Assert.True(File.Exists(Path.Combine(pasta, "imagens", "pu", "higiene.png")))
        Assert.True(File.Exists(Path.Combine(programa, "imagens", "fu", "fundo_campanha.jpg")))
        Assert.True(File.Exists(Path.Combine(programa, "imagens", "sp", "oferta_agua.png")))
    End Sub

    <Fact>
    Public Sub Transmissão_sem_divergência_fecha_o_pedido_e_grava_cod_pedido_situação_e_data()
        NovaPasta()
        ' The item price of 8.5 for product 2002 matches what the server charges, so no divergence
        ' arises (compare valor_cs in the divergence test).
        Pedido(1, "F", Nothing, {2002, "UN", 1, 2, 8.5})
        ' "Yes" confirms the transmission prompt.
        Responde("Yes")
        AtualizacaoWS.TransmitePedido()
        Assert.True(CLng(Cabeçalho(1, "cod_pedido")) > 0)
        Assert.Equal("1", Cabeçalho(1, "situacaope"))
        Assert.Equal("P", Cabeçalho(1, "situacao_pedido"))
        Assert.Equal(Date.Today, CDate(Cabeçalho(1, "data_transmissao")).Date)
        Assert.Equal(0L, Valor("select count(*) from valbera_divergencia"))
    End Sub

    <Fact>
    Public Sub Transmissão_com_divergência_aceita_T_fecha_com_preço_corrigido_e_grava_o_log()
        NovaPasta()
        ' 8.0 against the server's 8.5 produces a divergence, which opens frmPedidoDivOnline.
        Pedido(1, "F", Nothing, {2002, "UN", 1, 2, 8.0})
        Responde("Yes")
        ' Registers a click on Button2 for when the divergence form opens; per the test name, this
        ' accepts the server price.
        AoAbrir(Of frmPedidoDivOnline)(Sub(f) f.Button2.PerformClick())
        AtualizacaoWS.TransmitePedido()
        Dim cod_pedido As Long = CLng(Cabeçalho(1, "cod_pedido"))
        Assert.Equal("1", Cabeçalho(1, "situacaope"))
        Assert.Equal("S", Cabeçalho(1, "precocorrigido"))
        Assert.Equal(Date.Today, CDate(Cabeçalho(1, "data_transmissao")).Date)
        Assert.Equal(cod_pedido, Valor("select cod_pedido from valbera_divergencia"))
        ' The log keeps the server price, 8.5, for the diverging item.
        Assert.Equal(8.5, Valor("select valor_cs from valbera_divergenciaitem where cod_produto = 2002 and cod_pedido = " & cod_pedido))
    End Sub

    <Fact>
    Public Sub Transmissão_com_divergência_recusada_C_cancela_no_servidor_e_volta_o_pedido_a_3()
        NovaPasta()
        Pedido(1, "F", Nothing, {2002, "UN", 1, 2, 8.0})
        Responde("Yes")
        ' Button1 refuses the divergence. The order then goes back to situação 3 with no
        ' cod_pedido.
        AoAbrir(Of frmPedidoDivOnline)(Sub(f) f.Button1.PerformClick())
        AtualizacaoWS.TransmitePedido()
        Assert.Equal("3", Cabeçalho(1, "situacaope"))
        Assert.IsType(Of DBNull)(Cabeçalho(1, "cod_pedido"))
        Assert.Equal(0L, Valor("select count(*) from valbera_divergencia"))
    End Sub

    <Fact>
    Public Sub Itens_recusados_pelo_servidor_deixam_o_pedido_pendente_para_a_próxima_sincronização()
        NovaPasta()
        ' Product 9999 is refused by the server, so the order stays 'F' with no cod_pedido and is
        ' sent again next time.
        Pedido(1, "F", Nothing, {9999, "UN", 1, 2, 8.5})
        Responde("Yes")
        AtualizacaoWS.TransmitePedido()
        Assert.Equal("F", Cabeçalho(1, "situacaope"))
        Assert.IsType(Of DBNull)(Cabeçalho(1, "cod_pedido"))
    End Sub

    <Fact>
    Public Sub PegaRetornoPedidos_grava_quantidades_valores_e_datas_devolvidos()
        NovaPasta(carga:=False)
        ' Order 5001 of the stand-in's seed, as this machine transmitted it.
        Pedido(1, "1", 5001, {2001, "UN", 1, 10, 24.9}, {2004, "UN", 1, 12, 7.99}, {2006, "CX", 12, 2, 18.0})
        ' Cleared first so the final assertion proves PegaRetornoPedidos set it.
        principal.ExistemPedidosParaAnalise = False
        AtualizacaoWS.PegaRetornoPedidos()
        Assert.Equal("2", Cabeçalho(1, "situacaope"))
        Assert.Equal(New Date(2024, 5, 3, 14, 0, 0), CDate(Cabeçalho(1, "data_retorno")))
        Assert.Equal("F", Cabeçalho(1, "situacao_pedido"))
        Assert.Equal(1001L, Cabeçalho(1, "notafiscal"))
        ' Product 2006 was requested as 2 boxes of 12 and returns fully served as 2.
        Assert.Equal(2L, Valor("select qtd_atendida from valbera_peditem where cod_pedidope = 1 and cod_produto = 2006"))
        Assert.Equal(1.47, Valor("select icmsstatendido from valbera_peditem where cod_pedidope = 1 and cod_produto = 2004"))
        Assert.True(principal.ExistemPedidosParaAnalise)
    End Sub

    <Fact>
    Public Sub Pedido_transmitido_e_não_atendido_volta_com_situação_N_e_sem_nota()
        NovaPasta(carga:=False)
        ' Product 2007 has no stock on the stand-in: the order closes unserved.
        Pedido(1, "F", Nothing, {2007, "CX", 12, 1, 36.0})
        Responde("Yes")
        AtualizacaoWS.TransmitePedido()
        AtualizacaoWS.PegaRetornoPedidos()
        Assert.Equal("2", Cabeçalho(1, "situacaope"))
        Assert.Equal("N", Cabeçalho(1, "situacao_pedido"))
        Assert.IsType(Of DBNull)(Cabeçalho(1, "notafiscal"))
        Assert.Equal(0L, Valor("select qtd_atendida from valbera_peditem where cod_pedidope = 1"))
    End Sub

    <Fact>
    Public Sub PegarPedidosAnteriores_traz_os_pedidos_que_não_estão_aqui_uma_vez()
        NovaPasta(carga:=False)
        AtualizacaoWS.PegarPedidosAnteriores()
        ' A second call must add nothing: the single row for order 5002 shows duplicates are
        ' skipped.
        AtualizacaoWS.PegarPedidosAnteriores()
        Assert.Equal(1L, Valor("select count(*) from valbera_pedcab where cod_pedido = 5002"))
        Assert.Equal(1003L, Valor("select cod_cliente from valbera_pedcab where cod_pedido = 5002"))
        Assert.Equal("2", Valor("select situacaope from valbera_pedcab where cod_pedido = 5002"))
        Assert.Equal(10L, Valor("select qtd_solicitada from valbera_peditem i, valbera_pedcab c where c.cod_pedidope = i.cod_pedidope and c.cod_pedido = 5002 and i.cod_produto = 2005"))
    End Sub

    <Fact>
    Public Sub Rotina_pós_sincronização_envia_a_carta_náutica_e_FinalizaSincronizacao_grava_hoje()
        NovaPasta()
        ' Records one carta náutica entry. The empty table afterwards shows the routine sent and
        ' removed it.
        funcoes.Carta_Nautica("AN", "PU", "lancamento_cafe.png")
        AtualizacaoWS.Command("update valbera_licenca set tempodamaquina = '2024-01-02 03:04:05'", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        ' Set so the routine also brings order 5001, found exactly once below.
        principal.ExistemPedidosParaAnalise = True
        Dim sinc As New Sincronizacao
        AtualizacaoWS.Busca_HTTP_FTP()
        Passo(sinc, "RotinaPosSincronizacao", True)
        ' FinalizaSincronizacao shows a dialog, so its answer is queued before the call.
        Responde("OK")
        Passo(sinc, "FinalizaSincronizacao")
        Assert.Equal(0L, Valor("select count(*) from valbera_cartanautica"))
        Assert.Equal(1L, Valor("select count(*) from valbera_pedcab where cod_pedido = 5001"))
        ' tempodamaquina moves from the 2024 value to today.
        Assert.Equal(Date.Today, CDate(Valor("select tempodamaquina from valbera_licenca")).Date)
    End Sub

    <Fact>
    Public Sub AtualizaVersão_sem_versão_mais_nova_no_servidor_não_faz_nada()
        NovaPasta()
        ' With no newer version on the server, AtualizaVersão returns False.
        Assert.False(New Versao().AtualizaVersão())
    End Sub

End Class
