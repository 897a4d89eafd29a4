Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

' Jobs 8 (new order) and 9 (product photo) behind the licence, on a carga the program brought from
' the stand-in; then the rules they rest on: progressive discount tiers, ST, combos and the answers
' that close an order.
<Collection("Programa"), Vigiado>
Public Class PedidoTests

    ''' <summary>
    ''' A folder behind the licence with a carga, the tips off (statusvcsabia 'I') and no pop-up
    ''' campaign.
    ''' </summary>
    Private Shared Sub Pasta()
        NovaPasta()
        SemDicasNemPopUp()
    End Sub

    ''' <summary>What frmSelecionaInformações leaves after "Confirmar": table 1 (company 1, no adjustment), boleto, 30 days, retail segment.</summary>
    Private Shared Sub Escolhe(ByVal cliente As Integer)
        With parametros.selecionado
            .CLienteSelecionado = cliente : .TabelaSelecionada = "1" : .EmpresaSelecionada = "1" : .FormaSelecionada = "1"
            .CondiçãoSelecionada = "2" : .SegmentoSelecionado = "10" : .RepresentanteSelecionado = "501"
            .PercentualdeAjuste = "1" : .NãoPerguntarNestaSessão = False
        End With
    End Sub

    Private Shared Function Chama(ByVal f As Object, ByVal nome As String, ByVal ParamArray args() As Object) As Object
        Return f.GetType.GetMethod(nome, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(f, args)
    End Function

    ''' <summary>
    ''' A new order as the user makes it: F2 in the main window, the client chosen in
    ''' frmSelecionaInformações with table 1, boleto and 30 days, each {product, units per package,
    ''' quantity} typed in its grid line and committed through the form's CellParsing, then "Fechar"
    ''' and each answer clicked in frmDialogo in turn (none when the order is worth nothing).
    ''' Returns the order's code; dialogos gets each dialog's text and whether "Finalizar" was on.
    ''' </summary>
    Private Function FazPedido(ByVal cliente As Integer, ByVal respostas As String(), ByVal dialogos As List(Of String), ByVal ParamArray itens()() As Integer) As Integer
        Dim erros As New List(Of String)
        Dim codigo As Integer = 0
        Dim fim As Boolean = False
        Dim fila As New Queue(Of String)(respostas)
        principal.SplashPrincipal = New frmSplash
        Dim janela As frmprincipal = ElnoNix.My.MyProject.Forms.frmprincipal
        janela.Show()
        AoAbrir(Of frmSelecionaInformações)(
                Sub(x)
                    Dim s As frmSelecionaInformações = CType(x, frmSelecionaInformações)
                    s.cboCliente.SelectedValue = CLng(cliente)
                    s.cboTabela.SelectedValue = 1L
                    s.cboFormadePagamento.SelectedValue = 1L
                    s.cboCondiçãodePagamento.SelectedValue = 2L
                    s.btnconfirmar.PerformClick()
                End Sub, erros:=erros)
        AoAbrir(Of frmPedido_Digitar)(
                Sub(x)
                    Dim f As frmPedido_Digitar = CType(x, frmPedido_Digitar)
                    AddHandler f.FormClosed, Sub() fim = True
                    codigo = CInt(f.txtPedido.Text)
                    Try
                        For Each item As Integer() In itens
                            Dim linha As DataGridViewRow = f.dtgvProdutos.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(f.cod_produto.Name).Value) = item(0) AndAlso CInt(r.Cells(f.qtd_embvenda.Name).Value) = item(1))
                            ' The user leaves the previous quantity and clicks this line's.
                            f.dtgvProdutos.EndEdit()
                            f.dtgvProdutos.CurrentCell = linha.Cells(f.qtde.Name)
                            linha.Selected = True
                            Chama(f, "dtgvProdutos_CellParsing", f.dtgvProdutos, New DataGridViewCellParsingEventArgs(linha.Index, f.qtde.Index, item(2).ToString, GetType(String), linha.Cells(f.qtde.Name).InheritedStyle))
                        Next
                    Catch ex As Exception
                        ' The order is dropped so the form still closes.
                        erros.Add(ex.ToString)
                        fila.Clear()
                        fila.Enqueue("E")
                    End Try
                    Do
                        If fila.Count > 0 Then Responde(fila.Dequeue, dialogos, erros)
                        f.Close()
                    Loop While f.Visible AndAlso fila.Count > 0
                End Sub, erros:=erros)

        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        janela.DigitarPedidosToolStripMenuItem.PerformClick()

        Dim limite As Date = Date.Now.AddSeconds(90)
        Do Until fim OrElse Date.Now > limite
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Application.DoEvents()
        Assert.True(erros.Count = 0, String.Join(vbLf, erros))
        Assert.True(fim)
        Assert.True(janela.Visible)
        Return codigo
    End Function

    ''' <summary>Clicks the button whose Tag is resposta in the next frmDialogo, noting its message and whether "Finalizar" was on.</summary>
    Private Sub Responde(ByVal resposta As String, ByVal dialogos As List(Of String), ByVal erros As List(Of String))
        AoAbrir(Of frmDialogo)(
                Sub(x)
                    Dim d As frmDialogo = CType(x, frmDialogo)
                    dialogos.Add(d.lblMenssagem.Text & If(d.btnFinalizar.Enabled, " [Finalizar]", ""))
                    d.Controls.OfType(Of Button).First(Function(b) CStr(b.Tag) = resposta).PerformClick()
                End Sub, erros:=erros)
    End Sub

    Private Shared Function Itens(ByVal codigo As Integer) As String()
        Dim dt As New DataTable
        AtualizacaoWS.DataAdapter("select cod_produto, tipo_embalagem, qtd_embvenda, qtd_solicitada, valor, desconto, icmsst from valbera_peditem where cod_pedidope = " & codigo & " order by cod_produto, qtd_embvenda", principal.ConexãoBD_Cliente.RetConexão).Fill(dt)
        Return dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))).ToArray
    End Function

    <Fact>
    Public Sub Pedido_finalizado_grava_cabeçalho_itens_e_totais()
        Pasta()
        Dim dialogos As New List(Of String)

        ' Rice in units and in bales, water past its first discount tier, soda with ST.
        Dim codigo As Integer = FazPedido(1001, {"F"}, dialogos, {2001, 1, 10}, {2001, 6, 2}, {2005, 1, 12}, {2004, 1, 6})

        Assert.Equal({"2001|UN|1|10|24.9|0.5|0", "2001|FD|6|2|142|0|0", "2004|UN|1|6|7.99|0|1.05", "2005|UN|1|12|2.5|0.075|0.31"}, Itens(codigo))
        Assert.Equal("F", Valor("select situacaope from valbera_pedcab where cod_pedidope = " & codigo))
        Assert.Equal("LIC-TESTE-01|1001|1|1|2|1|10|501", Convert.ToString(Valor("select licenca || '|' || cod_cliente || '|' || cod_empresa || '|' || cod_tabela || '|' || cod_prazo || '|' || cod_formapgto || '|' || cod_segmento || '|' || cod_representante from valbera_pedcab where cod_pedidope = " & codigo)))
        Assert.NotNull(Valor("select data_fechamento from valbera_pedcab where cod_pedidope = " & codigo))
        Dim totais As New DataTable
        AtualizacaoWS.DataAdapter("select * from (" & views.dpcv_pedidos & ") dpcv_pedidos where cod_pedidope = " & codigo, principal.ConexãoBD_Cliente.RetConexão).Fill(totais)
        Assert.Equal(610.94, CDbl(totais.Rows(0)("totalbruto")), 2)
        Assert.Equal(10.02, CDbl(totais.Rows(0)("totalst")), 2)
        Assert.Equal(5.9, CDbl(totais.Rows(0)("totaldesconto")), 2)
        Assert.Equal(615.06, CDbl(totais.Rows(0)("totalliquido")), 2)
        Assert.Equal({"O valor total do seu pedido é igual a R$ 615,06 [Finalizar]"}, dialogos)
    End Sub

    <Fact>
    Public Sub Foto_do_produto_é_baixada_descompactada_e_mostrada()
        Pasta()
        Dim erros As New List(Of String)
        Dim tamanho As Drawing.Size
        AoAbrir(Of frmPedFotoProduto)(
                Sub(x)
                    tamanho = CType(x, frmPedFotoProduto).pbImagemProduto.Image.Size
                    x.Close()
                End Sub, erros:=erros)

        Dim imagens As String = New frmPedFotoProduto().AbrirImagem("2005")

        Assert.Empty(erros)
        Assert.Equal(New Drawing.Size(320, 320), tamanho)
        Assert.True(File.Exists(imagens & "\2005.zip"))
        ' The picture shown is deleted once its window closes.
        Assert.False(File.Exists(imagens & "\2005.jpg"))
    End Sub

    <Fact>
    Public Sub Produto_sem_foto_no_servidor_avisa()
        Pasta()
        Dim erros As New List(Of String)
        Dim avisos As New List(Of String)
        AoAbrir(Of Form)(Sub(x)
                             avisos.Add(x.Controls.OfType(Of Label).Select(Function(l) l.Text).FirstOrDefault & x.Text)
                             x.Controls.OfType(Of Button).First.PerformClick()
                         End Sub, Function(x) x.GetType.Name = "MessageBoxForm", erros)

        Call New frmPedFotoProduto().AbrirImagem("9999")

        Assert.Empty(erros)
        Assert.Single(avisos)
    End Sub

    <Fact>
    Public Sub Desconto_progressivo_vale_pela_faixa_da_quantidade()
        Pasta()
        Dim fdp As New frmDescProgress
        Assert.Equal("S", fdp.ExistemDescontosProgressivos("2005", "1", "2.5"))
        Assert.Equal("N", fdp.ExistemDescontosProgressivos("2001", "1", "24.9"))
        ' Tiers of the water: from 10 units 3%, from 30 5%.
        Assert.Equal(0.0, CDbl(fdp.PegaDescontoProgress("2005", "1", "2.5", "9")))
        Assert.Equal(0.075, CDbl(fdp.PegaDescontoProgress("2005", "1", "2.5", "10")), 6)
        Assert.Equal(0.075, CDbl(fdp.PegaDescontoProgress("2005", "1", "2.5", "29")), 6)
        Assert.Equal(0.125, CDbl(fdp.PegaDescontoProgress("2005", "1", "2.5", "30")), 6)
        Assert.Equal(0.125, CDbl(fdp.PegaDescontoProgress("2005", "1", "2.5", "200")), 6)
    End Sub

    ''' <summary>The ST the product grid shows per line, as CarregaProdutos computes it for the chosen client.</summary>
    Private Shared Function StDaGrade(ByVal cliente As Integer) As Dictionary(Of String, String)
        Escolhe(cliente)
        Dim f As New frmPedido_Digitar
        Try
            Chama(f, "carrega_st_cliente")
            Assert.True(CBool(Chama(f, "CarregaProdutos", "")))
            Return f.bsProdutos.Cast(Of DataRowView).ToDictionary(Function(r) r("cod_produto").ToString & "/" & r("qtd_embvenda").ToString, Function(r) r("st").ToString)
        Finally
            f.Dispose()
        End Try
    End Function

    <Fact>
    Public Sub ST_vem_da_regra_do_cliente_antes_da_regra_da_tabela()
        Pasta()
        Dim geral As Dictionary(Of String, String) = StDaGrade(1001)
        ' Soda (MVA 40, ST 18%, ICMS 12% on 7,99), water (on the net price), detergent (fixed base 40 at 18%).
        Assert.Equal("R$ 1,05", geral("2004/1"))
        Assert.Equal("R$ 0,31", geral("2005/1"))
        Assert.Equal("R$ 7,20", geral("2008/24"))
        Assert.Equal("R$ 0,00", geral("2001/1"))

        ' Client 1002 has its own ST row for the soda on table 1 (exempt); the water keeps the table's rule.
        Dim cliente As Dictionary(Of String, String) = StDaGrade(1002)
        Assert.Equal("R$ 0,00", cliente("2004/1"))
        Assert.Equal("R$ 0,31", cliente("2005/1"))
    End Sub

    <Fact>
    Public Sub Casadinhas_do_produto_conforme_empresa_segmento_e_cliente()
        Pasta()
        Dim bonif As String = String.Empty
        Assert.True(New frmCasadinha().ExisteCasadinhas("2001", "1", "10", bonif, "1001"))
        Assert.Equal("1", bonif)
        ' Combo 2 is only for client 1002.
        bonif = String.Empty
        Assert.True(New frmCasadinha().ExisteCasadinhas("2006", "1", "10", bonif, "1002"))
        Assert.Equal("2", bonif)
        Assert.False(New frmCasadinha().ExisteCasadinhas("2006", "1", "10", bonif, "1001"))
        ' A client that takes no combos (bloqbonifprod 'S') sees none, even those for every client.
        Assert.False(New frmCasadinha().ExisteCasadinhas("2001", "1", "10", bonif, "1004"))
        Assert.False(New frmCasadinha().ExisteCasadinhas("2001", "1", "20", bonif, "1001"))
    End Sub

    <Fact>
    Public Sub Salvar_guarda_o_pedido_em_digitação_e_abaixo_do_mínimo_não_deixa_finalizar()
        Pasta()
        Dim dialogos As New List(Of String)

        Dim codigo As Integer = FazPedido(1002, {"S"}, dialogos, {2004, 1, 5})

        Assert.Equal({"Seu pedido não atingiu o valor minimo" & vbCrLf & "O valor minimo para esta condição é R$ 100,00" & vbCrLf & "O valor do seu pedido é R$ 39,95"}, dialogos)
        Assert.Equal("E", Valor("select situacaope from valbera_pedcab where cod_pedidope = " & codigo))
        Assert.IsType(Of DBNull)(Valor("select data_fechamento from valbera_pedcab where cod_pedidope = " & codigo))
        Assert.Equal({"2004|UN|1|5|7.99|0|0"}, Itens(codigo))
    End Sub

    <Fact>
    Public Sub Cancelar_mantém_o_pedido_aberto_e_Excluir_apaga_cabeçalho_e_itens()
        Pasta()
        Dim dialogos As New List(Of String)

        Dim codigo As Integer = FazPedido(1001, {"C", "E"}, dialogos, {2001, 6, 1})

        Assert.Equal(2, dialogos.Count)
        Assert.Equal(0L, Valor("select count(*) from valbera_pedcab where cod_pedidope = " & codigo))
        Assert.Equal(0L, Valor("select count(*) from valbera_peditem where cod_pedidope = " & codigo))
    End Sub

    <Fact>
    Public Sub Pedido_sem_itens_é_apagado_ao_fechar_sem_perguntar()
        Pasta()
        Dim dialogos As New List(Of String)

        Dim codigo As Integer = FazPedido(1001, {}, dialogos)

        Assert.NotEqual(0, codigo)
        Assert.Empty(dialogos)
        Assert.Equal(0L, Valor("select count(*) from valbera_pedcab where cod_pedidope = " & codigo))
    End Sub

    <Fact>
    Public Sub Trocar_cabeçalho_oferece_a_única_tabela_do_cliente_e_mantém_o_item_que_saiu_da_carga()
        Pasta()
        Dim codigo As Integer = FazPedido(1002, {"S"}, New List(Of String), {2004, 1, 5})
        ' The order was saved on table 2, which client 1002 no longer has, and holds a product the carga no longer lists.
        AtualizacaoWS.Command("update valbera_pedcab set cod_tabela = 2 where cod_pedidope = " & codigo, principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        parametros.selecionado.TabelaSelecionada = "2"
        Dim cmd = AtualizacaoWS.Command("insert into valbera_peditem values(?, ?, ?, ?, ?, ?, ?, ?, 0 , ?, ?, ?, ?, '', '', '', ?, ?, ?, 'S')", principal.ConexãoBD_Cliente.RetConexão)
        For Each v As Object In {codigo, 1, 1002, 2, 9999, "UN", 1, 3, 3.5, 0, 0, principal.Info.idmaquina, 3.5, 0, 0}
            cmd.Parameters.AddWithValue("?", v)
        Next
        cmd.ExecuteNonQuery()
        Dim tabela As Object = Nothing, erros As New List(Of String)
        AoAbrir(Of frmSelecionaInformações)(
                Sub(s)
                    tabela = s.cboTabela.SelectedValue
                    s.cboFormadePagamento.SelectedValue = 1L
                    s.cboCondiçãodePagamento.SelectedValue = 2L
                    If s.btnconfirmar.Enabled Then s.btnconfirmar.PerformClick() Else s.Close()
                End Sub, erros:=erros)

        Dim f As New frmPedido_Digitar
        Try
            f.txtPedido.Text = codigo.ToString
            f.btnTrocarCabeçalho.PerformClick()
        Finally
            f.Dispose()
        End Try

        Assert.Empty(erros)
        Assert.Equal("1", Convert.ToString(tabela))
        Assert.Equal("1", Convert.ToString(Valor("select cod_tabela from valbera_pedcab where cod_pedidope = " & codigo)))
        Assert.Equal({"2004|UN|1|5|7.99|0|0", "9999|UN|1|3|3.5|0|0"}, Itens(codigo))
    End Sub

End Class
