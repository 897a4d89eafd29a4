Imports System.Windows.Forms

' Jobs 10 (manage orders), 11 (order PDF) and 12 (open titles) behind the licence, on the licence's
' previous orders and returns brought from the stand-in by the program, and on orders written as
' the order screen (frmPedido_Digitar) writes them; then the rules they rest on.
<Collection("Programa"), Vigiado>
Public Class GerenciarTests

    ''' <summary>
    ''' A folder behind the licence with a carga, the tips turned off (valbera_config.statusvcsabia
    ''' 'I') and no pop-up campaign, and the licence's previous orders and their returns, brought by
    ''' the program from the stand-in.
    ''' </summary>
    Private Shared Function PastaComPedidos() As String
        Dim pasta As String = NovaPasta()
        SemDicasNemPopUp()
        AtualizacaoWS.PegarPedidosAnteriores()
        AtualizacaoWS.PegaRetornoPedidos()
        Return pasta
    End Function

    ''' <summary>
    ''' An order of company 1 written as frmPedido_Digitar writes it: CriarCabeçalho's header, one
    ''' item insert per {product, package, units per package, quantity, value, discount, ST} with the
    ''' values as the grid's text, and with finalizar the update of "Finalizar".
    ''' </summary>
    Private Shared Function NovoPedido(ByVal cliente As Integer, ByVal abertura As Date, ByVal finalizar As Boolean, ByVal ParamArray itens()() As Object) As Integer
        ' The header and all item inserts go through the same DB_Cliente connection.
        Dim conexao = principal.ConexãoBD_Cliente.RetConexão
        ' The key comes from the program's own funcoes.proximo, so it follows whatever numbering
        ' the order screen would give; the header and every item share it.
        Dim codigo As Integer = CInt(funcoes.proximo("valbera_pedcab", "cod_pedidope", 9))
        ' The ? placeholders are positional: the header has twelve, filled in the order of the
        ' list below. Columns are not named, so any change to valbera_pedcab's column order breaks
        ' this insert.
        Dim cab = AtualizacaoWS.Command(" insert into valbera_pedcab values (?, null, ?, ?, ?, ?, null, ?, null, null, null, null, ?, ?, 'E', null, 'X', null, ?, ?, ?, ?, '', 'N')", conexao)
        ' The opening time appears twice as "yyyy-MM-dd HH:mm:ss" text, matching what the program
        ' stores, not as a Date parameter.
        For Each v As Object In {principal.Licenca, codigo, principal.Info.idmaquina, 1, abertura.ToString("yyyy-MM-dd HH:mm:ss"), abertura.ToString("yyyy-MM-dd HH:mm:ss"), cliente, 1, 1, 2, 10, 501}
            cab.Parameters.AddWithValue("?", v)
        Next
        cab.ExecuteNonQuery()
        For Each item As Object() In itens
            ' The item insert has fifteen positional ? placeholders. Value, discount and ST are
            ' each bound twice, as the grid's text, e.g. "24.90".
            Dim cmd = AtualizacaoWS.Command("insert into valbera_peditem values(?, ?, ?, ?, ?, ?, ?, ?, 0 , ?, ?, ?, ?, '', '', '', ?, ?, ?, 'S')", conexao)
            ' The array order is: product, package, units per package, quantity, value, discount,
            ' ST.
            For Each v As Object In {codigo, 1, cliente, 1, item(0), item(1), item(2), item(3), item(4), item(5), item(6), principal.Info.idmaquina, item(4), item(5), item(6)}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
        Next
        If finalizar Then
            ' This closes the order 20 minutes after it opened. An opening at 15:30 gets
            ' alteration and closing times of 15:50, which the PDF test checks.
            AtualizacaoWS.Command("update valbera_pedcab set data_altecacao = '" & abertura.AddMinutes(20).ToString("yyyy-MM-dd HH:mm:ss") & "', situacaope = 'F', data_fechamento = '" &
                                  abertura.AddMinutes(20).ToString("yyyy-MM-dd HH:mm:ss") & "' where cod_pedidope = " & codigo, conexao).ExecuteNonQuery()
        End If
        Return codigo
    End Function

    Private Shared Function Pedido(ByVal codPedido As Integer) As Integer
        Return CInt(Valor("select cod_pedidope from valbera_pedcab where cod_pedido = " & codPedido))
    End Function

    ''' <summary>The cod_pedidope of the rows the grid shows, top to bottom.</summary>
    Private Shared Function Visiveis(ByVal fr As frmPedidosGerenciar) As Integer()
        ' Cells are read through the grid column's Name, so a renamed column in the designer still
        ' resolves.
        Return fr.dtgvPedidos.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(fr.cod_pedidope.Name).Value)).ToArray
    End Function

    ''' <summary>Selects the order's row as a click on it does.</summary>
    Private Shared Sub Seleciona(ByVal fr As frmPedidosGerenciar, ByVal codigo As Integer)
        Dim linha As DataGridViewRow = fr.dtgvPedidos.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(fr.cod_pedidope.Name).Value) = codigo)
        ' Setting CurrentCell moves the selection to that row; the button visibility checked in
        ' the tests below follows that selection.
        fr.dtgvPedidos.CurrentCell = linha.Cells(fr.data_abertura.Name)
    End Sub

    ''' <summary>Chooses the client in the combo as the user does, by its line.</summary>
    Private Shared Sub Escolhe(ByVal combo As ComboBox, ByVal cliente As Integer)
        ' The combo is bound to rows (DataRowView). A client not in the list gives FindIndex -1,
        ' which clears the choice instead of failing.
        combo.SelectedIndex = combo.Items.Cast(Of DataRowView).ToList.FindIndex(Function(r) CInt(r("cod_cliente")) = cliente)
    End Sub

    <Fact>
    Public Sub Gerenciar_lista_os_pedidos_e_filtra_por_cliente_data_e_situação()
        PastaComPedidos()
        ' This is a saved but open order for client 1002 on 10 March; the next one, for client
        ' 1001, is finalized on 25 March.
        Dim salvo As Integer = NovoPedido(1002, New Date(2024, 3, 10, 10, 0, 0), False, {2002, "UN", 1, 6, "8.50", "0", "0"})
        Dim finalizado As Integer = NovoPedido(1001, New Date(2024, 3, 25, 15, 30, 0), True, {2001, "UN", 1, 4, "24.90", "0.5", "0"})
        Dim p5001 As Integer = Pedido(5001), p5002 As Integer = Pedido(5002)
        Dim fr As New frmPedidosGerenciar
        fr.Show()
        Try
            ' Newest first; orders other tests sent today would come before these.
            Assert.Equal({p5002, p5001, finalizado, salvo}, Visiveis(fr).Skip(Visiveis(fr).Length - 4))
            ' The row before last is the 25 March order, and the grid shows its date as dd/MM/yyyy
            ' text.
            Assert.Equal("25/03/2024", fr.dtgvPedidos.Rows(Visiveis(fr).Length - 2).Cells(fr.dtabertura.Name).Value)

            fr.chkRazaoSocial.Checked = True
            Escolhe(fr.cboClientes, 1001)
            Assert.Contains(finalizado, Visiveis(fr))
            Assert.Contains(p5001, Visiveis(fr))
            Assert.All(fr.dtgvPedidos.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(1001, CInt(r.Cells(fr.cod_cliente.Name).Value)))
            fr.chkRazaoSocial.Checked = False

            ' A March 2024 range keeps only the two local orders; each status box is unchecked
            ' before the next, so the filters never combine.
            fr.dtInicial.Value = New Date(2024, 3, 1)
            fr.dtFinal.Value = New Date(2024, 3, 31)
            fr.chkDT.Checked = True
            Assert.Equal({finalizado, salvo}, Visiveis(fr))
            fr.chkEmAberto.Checked = True
            Assert.Equal({salvo}, Visiveis(fr))
            fr.chkEmAberto.Checked = False
            fr.chkFechados.Checked = True
            Assert.Equal({finalizado}, Visiveis(fr))
            fr.chkFechados.Checked = False
            fr.chkDT.Checked = False

            fr.chkEnviados.Checked = True
            Assert.Contains(p5001, Visiveis(fr))
            Assert.DoesNotContain(finalizado, Visiveis(fr))
            Assert.DoesNotContain(salvo, Visiveis(fr))
        Finally
            ' The form is closed in Finally so a failed assert does not leave it open until the
            ' guard ends it.
            fr.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Excluir_apaga_o_pedido_e_seus_itens_e_não_se_oferece_no_pedido_retornado()
        PastaComPedidos()
        ' The order has two items, so the delete must remove more than one valbera_peditem row.
        Dim salvo As Integer = NovoPedido(1002, New Date(2024, 3, 10, 10, 0, 0), False, {2002, "UN", 1, 6, "8.50", "0", "0"}, {2006, "CX", 12, 2, "18.00", "0.5", "0"})
        Dim fr As New frmPedidosGerenciar
        fr.Show()
        Try
            Seleciona(fr, Pedido(5002))
            Assert.False(fr.btnExcluir.Visible)
            Seleciona(fr, salvo)
            Assert.True(fr.btnExcluir.Visible)
            ' The answer is armed before the click, because the confirmation blocks PerformClick
            ' in its own message loop; the timer clicks "Yes" from inside it.
            Dim perguntas As List(Of String) = Responde("Yes")

            fr.btnExcluir.PerformClick()

            ' Exactly one box was shown, captioned with the program name.
            Assert.Equal({principal.NomedoPrograma}, perguntas)
            ' count(*) comes back as Long through this path, hence 0L.
            Assert.Equal(0L, Valor("select count(*) from valbera_pedcab where cod_pedidope = " & salvo))
            Assert.Equal(0L, Valor("select count(*) from valbera_peditem where cod_pedidope = " & salvo))
            Assert.DoesNotContain(salvo, Visiveis(fr))
            Assert.Contains(Pedido(5002), Visiveis(fr))
        Finally
            fr.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Imprimir_grava_Pedidos_código_pdf_com_o_cabeçalho_e_os_itens_do_pedido()
        ' The folder is kept to find the Pedidos subfolder where the PDF is written.
        Dim pasta As String = PastaComPedidos()
        Dim finalizado As Integer = NovoPedido(1001, New Date(2024, 3, 25, 15, 30, 0), True, {2001, "UN", 1, 4, "24.90", "0.5", "0"}, {2004, "UN", 1, 12, "7.99", "0", "1.47"})
        Dim fr As New frmPedidosGerenciar
        fr.Show()
        Try
            Seleciona(fr, finalizado)
            Assert.True(fr.btnGerarPDF.Visible)
            ' Any box shown during generation is answered "OK" so it cannot hang the test; the
            ' captions list must stay empty, meaning none appeared.
            Dim erros As List(Of String) = Responde("OK")

            fr.btnGerarPDF.PerformClick()

            Assert.Empty(erros)
        Finally
            fr.Close()
        End Try
        ' The file name is the order code padded to nine digits by funcoes.CompletaZeros.
        Dim pdf As String = Path.Combine(pasta, "Pedidos", funcoes.CompletaZeros(finalizado, 9) & ".pdf")
        ' pdftotext writes the layout-preserved text to standard output ("-").
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Standard output is read to its end before WaitForExit, so a full pipe cannot block the
        ' child process.
        Dim texto As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Assert.Contains("Espelho do Pedido", texto)
        Assert.Contains("Codigo Interno do Pedido: " & finalizado, texto)
        Assert.Contains("Codigo do Cliente: 1001 - Cliente: Mercado Bom Preço Ltda", texto)
        Assert.Contains("Data de Abertura: 25/03/2024 15:30:00 Data de Finalização: 25/03/2024 15:50:00", texto)
        ' The first item's unit net is 24,90 - 0,50 + 0,00 = 24,40; times 4 units this gives
        ' 97,60.
        Assert.Matches("2001\s+ARROZ TIPO 1 5KG\s+R\$ 24,90\s+R\$ 0,50\s+R\$ 0,00\s+R\$ 24,40\s+4\s+R\$ 97,60", texto)
        ' Here ST adds to the price: 7,99 - 0 + 1,47 = 9,46; times 12 this gives 113,52.
        Assert.Matches("2004\s+REFRIGERANTE GUARANA 2L\s+R\$ 7,99\s+R\$ 0,00\s+R\$ 1,47\s+R\$ 9,46\s+12\s+R\$ 113,52", texto)
        ' The totals line is 4 + 12 = 16 units and 97,60 + 113,52 = 211,12; the regex lets other
        ' total columns sit between.
        Assert.Matches("Totais(\s|R\$|[\d,])+16\s+R\$ 211,12", texto)
    End Sub

    <Fact>
    Public Sub Titulos_lista_os_títulos_da_carga_e_filtra_por_cliente_e_vencimento()
        PastaComPedidos()
        Dim vistas As New List(Of String), erros As New List(Of String)
        ' Each row is rendered as titulo-parcela, joined by spaces, in grid order.
        Dim linhas As Func(Of frmTitulos, String) = Function(t) String.Join(" ", t.dtgvPedidos.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(t.titulo.Name).Value & "-" & r.Cells(t.parcela.Name).Value))
        ' The asserts after CarregaTitulos expect vistas to be filled, so the window runs inside
        ' that call; the handler is armed first and closes it with btnFechar.
        AoAbrir(Of frmTitulos)(
                Sub(f)
                    Dim t As frmTitulos = DirectCast(f, frmTitulos)
                    vistas.Add(linhas(t))
                    ' A due-date range from 14 June to 14 July 2024 keeps 000123-2/2, 000151-1/3
                    ' and 000162-1/1.
                    t.dtInicial.Value = New Date(2024, 6, 14)
                    t.dtFinal.Value = New Date(2024, 7, 14)
                    t.chkDT.Checked = True
                    vistas.Add(linhas(t))
                    ' The date filter is still on, so client 1003 narrows the list further to
                    ' 000151-1/3.
                    Escolhe(t.cboClientes, 1003)
                    vistas.Add(linhas(t))
                    t.btnFechar.PerformClick()
                End Sub, erros:=erros)

        Call New frmTitulos().CarregaTitulos()

        Assert.Empty(erros)
        Assert.Equal({"000123-1/2 000123-2/2 000140-1/1 000151-1/3 000151-2/3 000162-1/1", "000123-2/2 000151-1/3 000162-1/1", "000151-1/3"}, vistas)
    End Sub

    ' Rules: an empty title table; a returned order's items and the divergences kept for it.

    <Fact>
    Public Sub Sem_títulos_CarregaTitulos_dá_a_mensagem_do_programa_e_não_abre_a_tela()
        PastaComPedidos()
        ' This empties the title table of DB_Remoto, where the carga put the titles.
        AtualizacaoWS.Command("delete from valbera_titulo", principal.ConexãoBD_Remoto.RetConexão).ExecuteNonQuery()
        Dim abriu As Boolean = False
        ' If the screen opened anyway, it is closed at once so the test ends, and abriu records
        ' it.
        AoAbrir(Of frmTitulos)(Sub(f)
                                   abriu = True
                                   f.Close()
                               End Sub)
        Dim mensagens As List(Of String) = Responde("OK")

        Call New frmTitulos().CarregaTitulos()

        ' Exactly one message was shown, with the program name as caption.
        Assert.Equal({principal.NomedoPrograma}, mensagens)
        Assert.False(abriu)
    End Sub

    <Fact>
    Public Sub Pedido_retornado_mostra_os_itens_atendidos_e_as_divergências_guardadas()
        PastaComPedidos()
        ' As the transmission leaves an order whose prices the server corrected (AtualizacaoWS.vb,
        ' InsereLogDeDivergencias).
        AtualizacaoWS.Command("update valbera_pedcab set precocorrigido = 'S' where cod_pedido = 5001", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        ' This divergence header for order 5001 uses the columns the transmission fills.
        Dim cab = AtualizacaoWS.Command("insert into valbera_divergencia (licenca, cod_pedido, unidade, formapgto, condicao, cliente, endereco) values (?, ?, ?, ?, ?, ?, ?)", principal.ConexãoBD_Cliente.RetConexão)
        For Each v As Object In {LicencaTeste, 5001, "Tabela Varejo Norte", "Boleto bancário", "30 dias", "Mercado Bom Preço Ltda", "Av. Paulista, 1000"}
            cab.Parameters.AddWithValue("?", v)
        Next
        cab.ExecuteNonQuery()
        Dim item = AtualizacaoWS.Command("insert into valbera_divergenciaitem (cod_pedido, licenca, cod_produto, produto, qtdembalagem, quantidadesolicitada, divergente, valor_cl, valor_cs, desconto_cl, desconto_cs, icmsst_cl, icmsst_cs, total_cl, total_cs) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", principal.ConexãoBD_Cliente.RetConexão)
        ' The divergent item has valor_cl 24.0 against valor_cs 24.9 and total_cl 235.0 against
        ' total_cs 244.0; the online screen is expected to show the _cs value, R$ 24,90.
        For Each v As Object In {5001, LicencaTeste, 2001, "ARROZ TIPO 1 5KG", 1, 10, "S", 24.0, 24.9, 0.5, 0.5, 0, 0, 235.0, 244.0}
            item.Parameters.AddWithValue("?", v)
        Next
        item.ExecuteNonQuery()
        Dim vistas As New List(Of String), erros As New List(Of String)
        ' This opens from BtnVerItens on 5002: the number is padded to twelve digits and both
        ' items are listed.
        AoAbrir(Of frmPedidosDivergencias)(
                Sub(f)
                    Dim d As frmPedidosDivergencias = DirectCast(f, frmPedidosDivergencias)
                    vistas.Add(d.txtnroPedidope.Text & " " & d.dtgvProdutos.Rows.Count & " " & d.lblVlFaturados.Text)
                    d.Close()
                End Sub, erros:=erros)
        ' This opens from btnDivergencias on 5001 and shows the single stored divergent item;
        ' Button1 closes it.
        AoAbrir(Of frmPedidoDivOnline)(
                Sub(f)
                    Dim d As frmPedidoDivOnline = DirectCast(f, frmPedidoDivOnline)
                    vistas.Add(d.txtnroPedidope.Text & " " & d.dtgvProdutos.Rows.Count & " " & d.txtValorCS.Text)
                    d.Button1.PerformClick()
                End Sub, erros:=erros)
        Dim fr As New frmPedidosGerenciar
        fr.Show()
        Try
            Seleciona(fr, Pedido(5002))
            ' Order 5002 has no corrected prices, so the divergences button stays hidden; 5001,
            ' updated above, shows it.
            Assert.False(fr.btnDivergencias.Visible)
            fr.BtnVerItens.PerformClick()
            Seleciona(fr, Pedido(5001))
            Assert.True(fr.btnDivergencias.Visible)
            fr.btnDivergencias.PerformClick()
        Finally
            fr.Close()
        End Try

        Assert.Empty(erros)
        ' The views come in click order: items of 5002 first, then the divergences of 5001.
        Assert.Equal({"000000005002 2 Valor Faturado: R$ 841,68", "5001 1 R$ 24,90"}, vistas)
    End Sub

End Class
