' Stand-in for the back end's web methods (BrivoMex.asmx), not the real service: only the methods a
' job of the program reaches, each working from this server's data (Banco) and its inputs. Licences
' are never accepted: the licence methods always answer a refusal. Any other method is a fault.
Imports System.Globalization
Imports System.Text.RegularExpressions

Module Metodos

    Private ReadOnly Brasil As New CultureInfo("pt-BR")

    Public Function Executa(ByVal Metodo As String, ByVal p As Dictionary(Of String, String)) As Object
        Dim v As Func(Of String, String) = Function(Nome) If(p.ContainsKey(Nome), p(Nome), "")
        Select Case Metodo
            Case "LicencaOK" : Return LicencaOK(v("licenca"), v("idmaquina"))
            Case "Licenca" : Return Licenca(v("licenca"), v("idmaquina"))
            Case "Licenca_Grava" : Return Licenca_Grava(v("licenca"), v("idmaquina"), v("usuario"), v("cpu"), v("disco"), v("livre"), v("so"), v("memoria"), v("versao"))
            Case "PegainfoLicenca" : Return PegainfoLicenca(v("licenca"), v("idmaquina"))
            Case "Busca_HTTP_FTP" : Return Busca_HTTP_FTP()
            Case "PegaCarga" : Return PegaCarga(v("licenca"), v("IDMaquina"))
            Case "FinalizaCarga" : Return FinalizaCarga(v("licenca"), v("IDMaquina"), v("cod_conexão"))
            Case "BuscarInstrucoesSql" : Return BuscarInstrucoesSql(v("chave"), v("licenca"), v("idmaquina"))
            Case "MarcarExecucaoInstrucoesSql" : Return MarcarExecucaoInstrucoesSql(v("cod_instrucao"), v("licenca"), v("idmaquina"))
            Case "Send_Carta_Nautica" : Return Send_Carta_Nautica(v("licenca"), v("Evento"), v("Onde"), v("Qual"), v("Quando"), v("Quem"))
            Case "MarketingLA" : Return Marketing("LA", "valbera_marketinglapu", "x.mensagem")
            Case "MarketingPUTexto" : Return Marketing("PU", "valbera_marketinglapu", "x.mensagem")
            Case "MarketingPUImagem" : Return Marketing("PU", "valbera_marketingsppu", "x.imagem, x.link1, x.link2, x.link3, x.http_link1, x.http_link2, x.http_link3")
            Case "MarketingSP" : Return Marketing("SP", "valbera_marketingsppu", "x.imagem, x.link1, x.link2, x.link3, x.http_link1, x.http_link2, x.http_link3")
            Case "MarketingFU" : Return Marketing("FU", "valbera_marketingfu", "x.arquivo")
            Case "Pedido_Abre" : Return Pedido_Abre(p, v)
            Case "Pedido_Insere_produtos" : Return Pedido_Insere_produtos(v("cod_pedido"), v("produtos"))
            Case "Pedido_Divergencias" : Return Pedido_Divergencias(v("licenca"), v("cod_pedido"))
            Case "Pedido_Fecha" : Return Pedido_Fecha(v("cod_pedido"), v("cod_pedidope"), v("Exclui"))
            Case "Pedido_Retorno" : Return Pedido_Retorno(v("licenca"))
            Case "Pedido_PegaAnteriores" : Return Pedido_PegaAnteriores(v("licenca"))
            Case "NovaVersao" : Return NovaVersao(v("Sistema"))
            Case "NovaVersao_Arquivos" : Return NovaVersao_Arquivos(v("Sistema"), v("versao"))
            Case "SolicitarSuporte" : Return SolicitarSuporte(v("licenca"), v("IDMaquina"), v("mensagemCliente"))
            Case Else
                Throw New NotImplementedException("Método " & Metodo & " não implementado no servidor substituto.")
        End Select
    End Function

#Region "Licença (sempre recusada)"

    ''' <summary>Notes which machine asked for the licence; the situation stays 'I' (not active).</summary>
    Private Sub RegistraConsulta(ByVal Licenca As String, ByVal IdMaquina As String)
        Banco.Executa("insert or ignore into srv_licencas(licenca, idmaquina, situacao) values(?, ?, 'I')", Licenca, IdMaquina)
        Banco.Executa("update srv_licencas set ultima_consulta = ? where licenca = ? and idmaquina = ?", Agora(), Licenca, IdMaquina)
    End Sub

    Private Function LicencaOK(ByVal Licenca As String, ByVal IdMaquina As String) As String
        RegistraConsulta(Licenca, IdMaquina)
        If Licenca.Trim = "" Then Return "Licença não informada."
        Return "Licença " & Licenca & " não autorizada: este servidor não valida licenças."
    End Function

    Private Function Licenca(ByVal Chave As String, ByVal IdMaquina As String) As DataSet
        RegistraConsulta(Chave, IdMaquina)
        Return Banco.Conjunto(Banco.Tabela("Licenca", "select licenca, idmaquina, situacao, 'NAO' as atualiza, ultima_consulta as datahora from srv_licencas where licenca = ? and idmaquina = ?", Chave, IdMaquina))
    End Function

    Private Function Licenca_Grava(ByVal Licenca As String, ByVal IdMaquina As String, ByVal Usuario As String, ByVal Cpu As String, ByVal Disco As String,
                                   ByVal Livre As String, ByVal So As String, ByVal Memoria As String, ByVal Versao As String) As String
        RegistraConsulta(Licenca, IdMaquina)
        Banco.Executa("update srv_licencas set usuario = ?, cpu = ?, disco = ?, livre = ?, so = ?, memoria = ?, versao = ? where licenca = ? and idmaquina = ?",
                      Usuario, Cpu, Disco, Livre, So, Memoria, Versao, Licenca, IdMaquina)
        Return "Conexão não registrada: licença " & Licenca & " não autorizada."
    End Function

    Private Function PegainfoLicenca(ByVal Licenca As String, ByVal IdMaquina As String) As String
        Dim Ultima As Object = Banco.Escalar("select max(ultima_consulta) from srv_licencas where licenca = ?", Licenca)
        Return "<FONT FACE=""Arial"" COLOR=""#0000AA""><b>Licença:</b></FONT> " & Licenca & "<br>" & vbNewLine &
               "<FONT FACE=""Arial"" COLOR=""#0000AA""><b>Máquina:</b></FONT> " & IdMaquina & "<br>" & vbNewLine &
               "<FONT FACE=""Arial"" COLOR=""#0000AA""><b>Situação:</b></FONT> não autorizada (este servidor não valida licenças)<br>" & vbNewLine &
               "<FONT FACE=""Arial"" COLOR=""#0000AA""><b>Última consulta:</b></FONT> " & If(Ultima, "nenhuma").ToString & "<br>"
    End Function

#End Region

#Region "Endereços, cargas, instruções, eventos, marketing, versões, suporte"

    Private Function Busca_HTTP_FTP() As DataSet
        Return Banco.Conjunto(Banco.Tabela("Servidores",
            "select ? as webservice1, ? as webservice2, ? as SERVER1, '' as usuario1, '' as senha1," &
            " (select valor from srv_config where chave = 'ftp_usuario') as USUARIO2," &
            " (select valor from srv_config where chave = 'ftp_senha') as SENHA2," &
            " (select valor from srv_config where chave = 'ped_tempdisp') as PED_TEMPDISP",
            Soap.EnderecoBase & "/BrivoMex.asmx", Soap.EnderecoBase & "/BrivoMex.asmx", Soap.EnderecoBase & "/arquivos"))
    End Function

    Private Function PegaCarga(ByVal Licenca As String, ByVal IdMaquina As String) As String()
        Dim Nome As String = Arquivos.GeraCarga(Licenca, IdMaquina)
        Banco.Executa("insert into srv_cargas(licenca, idmaquina, arquivo, datahora) values(?, ?, ?, ?)", Licenca, IdMaquina, Nome, Agora())
        Return {Soap.EnderecoBase & "/arquivos/cargas/" & Nome}
    End Function

    Private Function FinalizaCarga(ByVal Licenca As String, ByVal IdMaquina As String, ByVal CodConexao As String) As String
        Dim Linhas As Integer = Banco.Executa("update srv_cargas set finalizada = ?, cod_conexao = ? where licenca = ? and idmaquina = ? and finalizada is null", Agora(), CodConexao, Licenca, IdMaquina)
        Return If(Linhas > 0, "OK", "Nenhuma carga em aberto para esta licença e máquina.")
    End Function

    ''' <summary>Instructions of this key, for every licence or this one, not yet run on this machine: "id|SQL".</summary>
    Private Function BuscarInstrucoesSql(ByVal Chave As String, ByVal Licenca As String, ByVal IdMaquina As String) As String()
        Dim Lista As New List(Of String)
        For Each Linha As DataRow In Banco.Tabela("instrucoes", "select i.cod_instrucao, i.instrucao from srv_instrucoes i where i.chave = ? and (i.licenca is null or i.licenca = ?)" &
                                                  " and not exists (select 1 from srv_instrucoes_exec e where e.cod_instrucao = i.cod_instrucao and e.licenca = ? and e.idmaquina = ?) order by i.cod_instrucao",
                                                  Chave, Licenca, Licenca, IdMaquina).Rows
            Lista.Add(Linha("cod_instrucao").ToString & "|" & Linha("instrucao").ToString)
        Next
        Return Lista.ToArray
    End Function

    Private Function MarcarExecucaoInstrucoesSql(ByVal Codigos As String, ByVal Licenca As String, ByVal IdMaquina As String) As Boolean
        For Each Codigo As String In Codigos.Split(";"c)
            If IsNumeric(Codigo) Then Banco.Executa("insert or ignore into srv_instrucoes_exec(cod_instrucao, licenca, idmaquina, datahora) values(?, ?, ?, ?)", CLng(Codigo), Licenca, IdMaquina, Agora())
        Next
        Return True
    End Function

    ''' <summary>Quando arrives as "to_date('dd/MM/yyyy HH:mm:ss','dd/mm/yyyy HH24:MI:SS')"; the date inside is kept.</summary>
    Private Function Send_Carta_Nautica(ByVal Licenca As String, ByVal Evento As String, ByVal Onde As String, ByVal Qual As String, ByVal Quando As String, ByVal Quem As String) As String
        Dim Achado As Match = Regex.Match(Quando, "'([^']*)'")
        Banco.Executa("insert into srv_eventos(licenca, evento, onde, qual, quando, quem, recebido) values(?, ?, ?, ?, ?, ?, ?)",
                      Licenca, Evento, Onde, Qual, Data(If(Achado.Success, Achado.Groups(1).Value, Quando)), Quem, Agora())
        Return "OK"
    End Function

    ''' <summary>Active campaigns of one type in force today, with the columns of their detail table.</summary>
    Private Function Marketing(ByVal Tipo As String, ByVal Detalhe As String, ByVal Colunas As String) As DataSet
        Return Banco.Conjunto(Banco.Tabela("Marketing", "select m.cod_marketing, m.descricao, m.inicio, m.fim, m.tipo, " & Colunas &
                                           " from valbera_marketing m join " & Detalhe & " x on x.cod_marketing = m.cod_marketing" &
                                           " where m.tipo = ? and m.status = 'A' and date('now', 'localtime') between date(m.inicio) and date(m.fim)" &
                                           If(Detalhe = "valbera_marketingfu", "", " and x.tipo = m.tipo") & " order by m.cod_marketing", Tipo))
    End Function

    ''' <summary>The newest version of the system; the program compares it with its own.</summary>
    Private Function NovaVersao(ByVal Sistema As String) As DataSet
        Dim Versoes As DataTable = Banco.Tabela("Versao", "select versao, autoupdate as AutoUpdate, mensagem, executar from srv_versoes where sistema = ?", Sistema)
        Dim Nova As DataTable = Versoes.Clone
        Dim Maior As DataRow = Versoes.Rows.Cast(Of DataRow).OrderByDescending(Function(r) New Version(r("versao").ToString)).FirstOrDefault
        If Maior IsNot Nothing Then Nova.ImportRow(Maior)
        Return Banco.Conjunto(Nova)
    End Function

    Private Function NovaVersao_Arquivos(ByVal Sistema As String, ByVal Versao As String) As DataSet
        Return Banco.Conjunto(Banco.Tabela("Arquivos", "select ? || nomearquivo as ARQUIVOremoto, nomearquivo as NOMEARQUIVO from srv_versao_arquivos where sistema = ? and versao = ?",
                                           Soap.EnderecoBase & "/arquivos/versoes/", Sistema, Versao))
    End Function

    Private Function SolicitarSuporte(ByVal Licenca As String, ByVal IdMaquina As String, ByVal Mensagem As String) As String
        Banco.Executa("insert into srv_suporte(licenca, idmaquina, mensagem, datahora) values(?, ?, ?, ?)", Licenca, IdMaquina, Mensagem, Agora())
        Return "OK"
    End Function

#End Region

#Region "Pedidos"

    ''' <summary>Opens a remote order from the local header; answers its new code, or the reason it was not opened.</summary>
    Private Function Pedido_Abre(ByVal p As Dictionary(Of String, String), ByVal v As Func(Of String, String)) As String
        If Not IsNumeric(v("cod_cliente")) OrElse Banco.Escalar("select count(*) from valbera_cliente where cod_cliente = ?", CLng(v("cod_cliente"))) = 0 Then
            Return "Cliente " & v("cod_cliente") & " não cadastrado no servidor."
        End If
        Dim Maquina As Object = Banco.Escalar("select idmaquina from srv_licencas where licenca = ? order by ultima_consulta desc limit 1", v("licenca"))
        Banco.Executa("insert into srv_pedidos(licenca, cod_pedidope, cod_maquina, cod_tabela, cod_cliente, cod_empresa, datacriacao, dataalteracao, datainclusao," &
                      " situacaope, cod_formapagto, cod_segmento, cod_rca, cod_condicaopagto, vialayout, qtditens, total, observacao, cod_conexao, situacao_pedido)" &
                      " values(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 'A')",
                      v("licenca"), Inteiro(v("cod_pedidope")), If(Maquina, ""), Inteiro(v("cod_tabela")), CLng(v("cod_cliente")), Inteiro(v("cod_empresa")),
                      Data(v("datacriacao")), Data(v("dataalteracao")), Data(v("datainclusao")), v("situacaope"), Inteiro(v("cod_formapagto")),
                      Inteiro(v("cod_segmento")), Inteiro(v("cod_rca")), Inteiro(v("cod_condicaopagto")), v("vialayout"), Inteiro(v("qtditens")),
                      Numero(v("total")), v("observações"), v("cod_conexao"))
        Return Banco.Escalar("select last_insert_rowid()").ToString
    End Function

    ''' <summary>Lines "cod_produto;tipo_emb;qtd_embvenda;quantidade (units);valor;desconto;icmsst;" replace the order's items.</summary>
    Private Function Pedido_Insere_produtos(ByVal CodPedido As String, ByVal Produtos As String) As String
        If Not IsNumeric(CodPedido) OrElse Banco.Escalar("select count(*) from srv_pedidos where cod_pedido = ? and situacao_pedido = 'A'", CLng(CodPedido)) = 0 Then
            Return "Pedido " & CodPedido & " não está aberto no servidor."
        End If
        Banco.Executa("delete from srv_pedido_itens where cod_pedido = ?", CLng(CodPedido))
        For Each Linha As String In Produtos.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim c() As String = Linha.Split(";"c)
            If c.Length < 7 OrElse Not IsNumeric(c(0)) OrElse Banco.Escalar("select count(*) from valbera_produtos where cod_produto = ?", CLng(c(0))) = 0 Then
                Return "Produto inválido na linha: " & Linha
            End If
            Banco.Executa("insert or replace into srv_pedido_itens(cod_pedido, cod_produto, tipo_embalagem, qtd_embvenda, quantidade, valor, desconto, icmsst) values(?, ?, ?, ?, ?, ?, ?, ?)",
                          CLng(CodPedido), CLng(c(0)), c(1), Inteiro(c(2)), Inteiro(c(3)), Numero(c(4)), Numero(c(5)), Numero(c(6)))
        Next
        Return "OK"
    End Function

    ''' <summary>
    ''' Prices each item from this server's data the way the program prices it (price table ×
    ''' adjustment of the payment condition and client + surcharge; segment or progressive discount;
    ''' ST of valbera_st) and compares with the sent values. "Cabeçalho" has one row when any item
    ''' differs by more than 0.01 and none otherwise; "Itens" then lists every item with divergente S/N.
    ''' </summary>
    Private Function Pedido_Divergencias(ByVal Licenca As String, ByVal CodPedido As String) As DataSet
        Dim Cab As New DataTable("Cabeçalho")
        For Each Coluna As String In {"cod_pedido", "licenca", "unidade", "formapgto", "condicao", "cliente", "endereco"}
            Cab.Columns.Add(Coluna, GetType(String))
        Next
        Dim Itens As New DataTable("Itens")
        For Each Coluna As String In {"cod_pedido", "licenca", "cod_produto", "produto", "qtdembalagem", "quantidadesolicitada", "divergente"}
            Itens.Columns.Add(Coluna, GetType(String))
        Next
        For Each Coluna As String In {"valor_cl", "valor_cs", "desconto_cl", "desconto_cs", "icmsst_cl", "icmsst_cs", "total_cl", "total_cs"}
            Itens.Columns.Add(Coluna, GetType(Double))
        Next

        Dim Pedidos As DataTable = Banco.Tabela("p", "select p.*, e.descricao as unidade, f.descricao as formapgto, c.descricao as condicao, cl.razao as cliente," &
                                                " cl.endereco || ' - ' || cl.bairro || ' - ' || cl.cidade || '/' || cl.uf as endereco, coalesce(cl.coef_ajuste * 1.0, 0) as coef_ajuste," &
                                                " coalesce((select percentualajuste from valbera_condicaopgtotabelapreco a where a.cod_empresa = p.cod_empresa and a.cod_tabela = p.cod_tabela and a.cod_prazo = p.cod_condicaopagto), 0) as ajuste" &
                                                " from srv_pedidos p left join valbera_empresas e on e.cod_empresa = p.cod_empresa left join valbera_formapgto f on f.cod_formapgto = p.cod_formapagto" &
                                                " left join valbera_condicaopgto c on c.cod_prazo = p.cod_condicaopagto left join valbera_cliente cl on cl.cod_cliente = p.cod_cliente" &
                                                " where p.cod_pedido = ?", Inteiro(CodPedido))
        If Pedidos.Rows.Count = 0 Then Throw New Exception("Pedido " & CodPedido & " não encontrado no servidor.")
        Dim Ped As DataRow = Pedidos.Rows(0)
        Dim Fator As Double = (100 + CDbl(Ped("ajuste"))) / 100 + CDbl(Ped("coef_ajuste"))
        Dim Diverge As Boolean = False

        For Each Item As DataRow In Banco.Tabela("i", "select i.*, pr.descricao as produto from srv_pedido_itens i left join valbera_produtos pr on pr.cod_produto = i.cod_produto where i.cod_pedido = ? order by pr.descricao", Ped("cod_pedido")).Rows
            Dim Emb As Integer = Math.Max(1, CInt(Item("qtd_embvenda")))
            Dim Pacotes As Double = CDbl(Item("quantidade")) / Emb
            Dim Valor, Desconto, St As Double
            Precifica(Ped, Item, Fator, Pacotes, Valor, Desconto, St)
            Banco.Executa("update srv_pedido_itens set valor_cs = ?, desconto_cs = ?, icmsst_cs = ? where cod_pedido = ? and cod_produto = ? and qtd_embvenda = ?",
                          Valor, Desconto, St, Ped("cod_pedido"), Item("cod_produto"), Item("qtd_embvenda"))
            Dim Difere As Boolean = Math.Abs(Valor - CDbl(Item("valor"))) > 0.01 OrElse Math.Abs(Desconto - CDbl(Item("desconto"))) > 0.01 OrElse Math.Abs(St - CDbl(Item("icmsst"))) > 0.01
            Diverge = Diverge Or Difere
            Itens.Rows.Add(Ped("cod_pedido").ToString, Licenca, Item("cod_produto").ToString, Item("produto").ToString, Emb.ToString, Item("quantidade").ToString, If(Difere, "S", "N"),
                           Item("valor"), Valor, Item("desconto"), Desconto, Item("icmsst"), St,
                           Math.Round((CDbl(Item("valor")) - CDbl(Item("desconto")) + CDbl(Item("icmsst"))) * Pacotes, 2), Math.Round((Valor - Desconto + St) * Pacotes, 2))
        Next

        Banco.Executa("update srv_pedidos set divergente = ? where cod_pedido = ?", If(Diverge, "S", "N"), Ped("cod_pedido"))
        If Not Diverge Then
            Itens.Rows.Clear()
            Return Banco.Conjunto(Cab, Itens)
        End If
        Cab.Rows.Add(Ped("cod_pedido").ToString, Licenca, Ped("unidade").ToString, Ped("formapgto").ToString, Ped("condicao").ToString, Ped("cliente").ToString, Ped("endereco").ToString)
        Return Banco.Conjunto(Cab, Itens)
    End Function

    ''' <summary>Price, discount and ST of one package of the item, as frmPedido_Digitar computes them.</summary>
    Private Sub Precifica(ByVal Ped As DataRow, ByVal Item As DataRow, ByVal Fator As Double, ByVal Pacotes As Double, ByRef Valor As Double, ByRef Desconto As Double, ByRef St As Double)
        Dim Preco As DataTable = Banco.Tabela("preco", "select preco * 1.0 as preco, desconto * 1.0 as desconto, acrescimo * 1.0 as acrescimo from dpcv_prod where cod_produto = ? and qtd_embvenda = ? and cod_tabela = ? and cod_cliente = ?" &
                                              " order by case when cod_segmento = ? then 0 else 1 end limit 1",
                                              Item("cod_produto"), Item("qtd_embvenda"), Ped("cod_tabela"), Ped("cod_cliente"), Ped("cod_segmento"))
        If Preco.Rows.Count = 0 Then
            Valor = 0 : Desconto = 0 : St = 0
            Return
        End If
        Dim Base As Double = CDbl(Preco.Rows(0)("preco"))
        Valor = Base * Fator + CDbl(Preco.Rows(0)("acrescimo"))
        Dim DescontoTabela As Double = If(Base = 0, 0, Valor * CDbl(Preco.Rows(0)("desconto")) / Base)

        ' Progressive discount: the tier reached by the packages ordered, a percentage of the price.
        If Banco.Escalar("select count(*) from valbera_descontoprogressivo where cod_produto = ? and cod_empresa = ?", Item("cod_produto"), Ped("cod_empresa")) > 0 Then
            Dim Faixa As Object = Banco.Escalar("select desconto from valbera_descontoprogressivo where cod_produto = ? and cod_empresa = ? and quantidade <= ? order by quantidade desc limit 1",
                                                Item("cod_produto"), Ped("cod_empresa"), Pacotes)
            Desconto = If(Faixa Is Nothing, 0, Valor * CDbl(Faixa) / 100)
        Else
            Desconto = Math.Round(DescontoTabela, 4)
        End If

        ' ST from valbera_st (the table's rule for the product), on the price less the table discount.
        St = 0
        Dim Regras As DataTable = Banco.Tabela("st", "select * from valbera_st where cod_tabela = ? and cod_produto = ? limit 1", Ped("cod_tabela"), Item("cod_produto"))
        If Regras.Rows.Count > 0 Then
            Dim r As DataRow = Regras.Rows(0)
            Dim n As Func(Of String, Double) = Function(c) If(IsDBNull(r(c)), 0, CDbl(r(c)))
            Dim Liquido As Double = Valor - DescontoTabela
            If r("tp_aplica_base").ToString = "S" Then
                St = n("base_calculo") * n("aliquota_st_bc") / 100
            ElseIf r("ind_calc_vpe").ToString = "S" Then
                Dim Reduzido As Double = Valor - Valor * n("reducao_vpe") / 100
                St = (Reduzido + Reduzido * n("mva") / 100) * n("aliqst") / 100 - Reduzido * n("aliqvpe") / 100
            Else
                Dim BaseSt As Double = If(r("tipo").ToString = "B", Valor, Liquido)
                St = (BaseSt + BaseSt * n("mva") / 100) * n("aliqst") / 100 - Liquido * n("aliqicms") / 100
            End If
            If n("vlr_pauta") > 0 AndAlso n("base_calculo") < n("vlr_pauta") * 80 / 100 Then
                St = n("vlr_pauta") * n("aliqst") / 100 - If(n("base_calculo") = 0, Liquido, n("base_calculo")) * n("aliqicms") / 100
                Dim Emb As Double = Math.Max(1, CDbl(Item("qtd_embvenda")))
                St = Math.Round(Math.Round(St / Emb, 2) * Emb, 2)
            End If
        End If
        St = Math.Round(St, 2)
    End Sub

    ''' <summary>
    ''' Closes the order, or cancels it (Exclui). A closed order is served at once from the stock
    ''' (valbera_prodempresa.qtde_est, in packages) at this server's prices, and invoiced.
    ''' </summary>
    Private Function Pedido_Fecha(ByVal CodPedido As String, ByVal CodPedidoPE As String, ByVal Exclui As String) As String
        Dim Pedidos As DataTable = Banco.Tabela("p", "select * from srv_pedidos where cod_pedido = ?", Inteiro(CodPedido))
        If Pedidos.Rows.Count = 0 Then Return "Pedido " & CodPedido & " não encontrado no servidor."
        Dim Ped As DataRow = Pedidos.Rows(0)
        If Ped("cod_pedidope").ToString <> Inteiro(CodPedidoPE).ToString Then Return "O pedido " & CodPedido & " não corresponde ao pedido local " & CodPedidoPE & "."
        If Ped("situacao_pedido").ToString <> "A" Then Return "O pedido " & CodPedido & " já está fechado."
        If Verdadeiro(Exclui) Then
            Banco.Executa("update srv_pedidos set situacao_pedido = 'C' where cod_pedido = ?", Ped("cod_pedido"))
            Return "OK"
        End If

        Dim Atendidos As Integer = 0
        For Each Item As DataRow In Banco.Tabela("i", "select * from srv_pedido_itens where cod_pedido = ?", Ped("cod_pedido")).Rows
            Dim Pacotes As Integer = CInt(Item("quantidade")) \ Math.Max(1, CInt(Item("qtd_embvenda")))
            Dim Estoque As Object = Banco.Escalar("select qtde_est from valbera_prodempresa where cod_produto = ? and qtd_embvenda = ? and cod_empresa = ?", Item("cod_produto"), Item("qtd_embvenda"), Ped("cod_empresa"))
            Dim Atendida As Integer = Math.Max(0, Math.Min(Pacotes, If(Estoque Is Nothing, 0, CInt(Estoque))))
            Banco.Executa("update valbera_prodempresa set qtde_est = qtde_est - ? where cod_produto = ? and qtd_embvenda = ? and cod_empresa = ?", Atendida, Item("cod_produto"), Item("qtd_embvenda"), Ped("cod_empresa"))
            Banco.Executa("update srv_pedido_itens set qtd_atendida = ?, valor_cs = coalesce(valor_cs, valor), desconto_cs = coalesce(desconto_cs, desconto), icmsst_cs = coalesce(icmsst_cs, icmsst)" &
                          " where cod_pedido = ? and cod_produto = ? and qtd_embvenda = ?", Atendida, Ped("cod_pedido"), Item("cod_produto"), Item("qtd_embvenda"))
            If Atendida > 0 Then Atendidos += 1
        Next
        Dim Situacao As String = If(Atendidos = 0, "N", If(Banco.Escalar("select count(*) from srv_pedido_itens where cod_pedido = ? and qtd_atendida * qtd_embvenda < quantidade", Ped("cod_pedido")) > 0, "T", "F"))
        Banco.Executa("update srv_pedidos set situacao_pedido = ?, data_retorno = ?, serienf = case when ? = 'N' then null else 1 end," &
                      " notafiscal = case when ? = 'N' then null else (select coalesce(max(notafiscal), 1000) + 1 from srv_pedidos) end where cod_pedido = ?",
                      Situacao, Agora(), Situacao, Situacao, Ped("cod_pedido"))
        Return "OK"
    End Function

    ''' <summary>
    ''' Returns of this licence's served orders. Table "Pedidos": licenca, cod_pedido, cod_pedidope,
    ''' cod_maquina, cod_cliente, data_retorno, situacao_pedido, situacao_pedido_descricao, notafiscal,
    ''' serienf. Table "Itens": cod_pedido, cod_pedidope, cod_cliente, cod_produto, cod_maquina,
    ''' qtd_atendida (packages), valoratendido, descontoatendido, icmsstatendido, notafiscal, serienf.
    ''' </summary>
    Private Function Pedido_Retorno(ByVal Licenca As String) As DataSet
        Return Banco.Conjunto(
            Banco.Tabela("Pedidos", "select p.licenca, p.cod_pedido, p.cod_pedidope, p.cod_maquina, p.cod_cliente, strftime('%Y-%m-%d %H:%M:%S', p.data_retorno) as data_retorno," &
                         " p.situacao_pedido, coalesce(s.descricao, '') as situacao_pedido_descricao, p.notafiscal, p.serienf" &
                         " from srv_pedidos p left join valbera_statuspedido s on s.status = p.situacao_pedido" &
                         " where p.licenca = ? and p.data_retorno is not null order by p.cod_pedido", Licenca),
            Banco.Tabela("Itens", "select p.cod_pedido, p.cod_pedidope, p.cod_cliente, i.cod_produto, p.cod_maquina, coalesce(i.qtd_atendida, 0) as qtd_atendida," &
                         " i.valor_cs as valoratendido, i.desconto_cs as descontoatendido, i.icmsst_cs as icmsstatendido, coalesce(cast(p.notafiscal as text), '') as notafiscal, coalesce(cast(p.serienf as text), '') as serienf" &
                         " from srv_pedidos p join srv_pedido_itens i on i.cod_pedido = p.cod_pedido" &
                         " where p.licenca = ? and p.data_retorno is not null order by p.cod_pedido, i.cod_produto", Licenca))
    End Function

    ''' <summary>
    ''' This licence's closed orders, in the columns UpdatePedidosAnteriores (AtualizacaoWS.Banco.vb)
    ''' reads: "Pedidos" and "Itens" (quantities in packages).
    ''' </summary>
    Private Function Pedido_PegaAnteriores(ByVal Licenca As String) As DataSet
        Return Banco.Conjunto(
            Banco.Tabela("Pedidos", "select licenca, cod_pedido, cod_tabela, strftime('%Y-%m-%d %H:%M:%S', datacriacao) as datacriacao," &
                         " strftime('%Y-%m-%d %H:%M:%S', dataalteracao) as dataalteracao, strftime('%Y-%m-%d %H:%M:%S', datainclusao) as datainclusao," &
                         " cod_cliente, cod_empresa, case when data_retorno is null then '1' else '2' end as situacaope, situacao_pedido as situacaoped," &
                         " cod_formapagto, cod_condicaopagto as cod_condicaopgto, cod_segmento, cod_rca, coalesce(observacao, '') as observacao, coalesce(divergente, 'N') as divergente" &
                         " from srv_pedidos where licenca = ? and situacao_pedido not in ('A', 'C') order by cod_pedido", Licenca),
            Banco.Tabela("Itens", "select i.cod_pedido, p.cod_tabela, i.cod_produto, i.tipo_embalagem as tipoembalagem, i.qtd_embvenda as qtdembalagem," &
                         " i.quantidade / i.qtd_embvenda as quantidadesolicidata, coalesce(i.qtd_atendida, 0) as quantidadeatendida, i.valor, i.desconto, i.icmsst" &
                         " from srv_pedidos p join srv_pedido_itens i on i.cod_pedido = p.cod_pedido" &
                         " where p.licenca = ? and p.situacao_pedido not in ('A', 'C') order by i.cod_pedido, i.cod_produto", Licenca))
    End Function

#End Region

#Region "Conversões"

    Private Function Agora() As String
        Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

    ''' <summary>A date as the program sends it (pt-BR text or ISO) in 'yyyy-MM-dd HH:mm:ss'; other text as it came.</summary>
    Private Function Data(ByVal Texto As String) As String
        Dim d As Date
        If Date.TryParse(Texto, Brasil, DateTimeStyles.None, d) OrElse Date.TryParse(Texto, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
            Return d.ToString("yyyy-MM-dd HH:mm:ss")
        End If
        Return Texto
    End Function

    ''' <summary>A number as the program writes it, with a decimal comma ("12,5") or point.</summary>
    Private Function Numero(ByVal Texto As String) As Double
        Texto = Texto.Trim
        If Texto = "" Then Return 0
        If Texto.Contains(",") Then Texto = Texto.Replace(".", "").Replace(",", ".")
        Return Double.Parse(Texto, CultureInfo.InvariantCulture)
    End Function

    Private Function Inteiro(ByVal Texto As String) As Long
        Return If(Texto.Trim = "", 0, CLng(Numero(Texto)))
    End Function

    Private Function Verdadeiro(ByVal Texto As String) As Boolean
        Return Texto.Trim.ToLower = "true" OrElse Texto.Trim = "1"
    End Function

#End Region

End Module
