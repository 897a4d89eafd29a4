Partial Public Class brivomexDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledpc_aplicarst = CType(MyBase.Tables("valbera_aplicarst"),valbera_aplicarstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_aplicarst) Is Nothing) Then
                Me.tabledpc_aplicarst.InitVars
            End If
        End If
        Me.tabledpc_atividade = CType(MyBase.Tables("valbera_atividade"),valbera_atividadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_atividade) Is Nothing) Then
                Me.tabledpc_atividade.InitVars
            End If
        End If
        Me.tabledpc_bloqprod = CType(MyBase.Tables("valbera_bloqprod"),valbera_bloqprodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_bloqprod) Is Nothing) Then
                Me.tabledpc_bloqprod.InitVars
            End If
        End If
        Me.tabledpc_cartanautica = CType(MyBase.Tables("valbera_cartanautica"),valbera_cartanauticaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_cartanautica) Is Nothing) Then
                Me.tabledpc_cartanautica.InitVars
            End If
        End If
        Me.tabledpc_casadinha = CType(MyBase.Tables("valbera_casadinha"),valbera_casadinhaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_casadinha) Is Nothing) Then
                Me.tabledpc_casadinha.InitVars
            End If
        End If
        Me.tabledpc_casadinhaempresa = CType(MyBase.Tables("valbera_casadinhaempresa"),valbera_casadinhaempresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_casadinhaempresa) Is Nothing) Then
                Me.tabledpc_casadinhaempresa.InitVars
            End If
        End If
        Me.tabledpc_casadinhapre = CType(MyBase.Tables("valbera_casadinhapre"),valbera_casadinhapreDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_casadinhapre) Is Nothing) Then
                Me.tabledpc_casadinhapre.InitVars
            End If
        End If
        Me.tabledpc_casadinhapro = CType(MyBase.Tables("valbera_casadinhapro"),valbera_casadinhaproDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_casadinhapro) Is Nothing) Then
                Me.tabledpc_casadinhapro.InitVars
            End If
        End If
        Me.tabledpc_categorias = CType(MyBase.Tables("valbera_categorias"),valbera_categoriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_categorias) Is Nothing) Then
                Me.tabledpc_categorias.InitVars
            End If
        End If
        Me.tabledpc_cliente = CType(MyBase.Tables("valbera_cliente"),valbera_clienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_cliente) Is Nothing) Then
                Me.tabledpc_cliente.InitVars
            End If
        End If
        Me.tabledpc_clienterep = CType(MyBase.Tables("valbera_clienterep"),valbera_clienterepDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_clienterep) Is Nothing) Then
                Me.tabledpc_clienterep.InitVars
            End If
        End If
        Me.tabledpc_condicaopgto = CType(MyBase.Tables("valbera_condicaopgto"),valbera_condicaopgtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_condicaopgto) Is Nothing) Then
                Me.tabledpc_condicaopgto.InitVars
            End If
        End If
        Me.tabledpc_condicaopgtocliente = CType(MyBase.Tables("valbera_condicaopgtocliente"),valbera_condicaopgtoclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_condicaopgtocliente) Is Nothing) Then
                Me.tabledpc_condicaopgtocliente.InitVars
            End If
        End If
        Me.tabledpc_condicaopgtoempresas = CType(MyBase.Tables("valbera_condicaopgtoempresas"),valbera_condicaopgtoempresasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_condicaopgtoempresas) Is Nothing) Then
                Me.tabledpc_condicaopgtoempresas.InitVars
            End If
        End If
        Me.tabledpc_condicaopgtosegmentos = CType(MyBase.Tables("valbera_condicaopgtosegmentos"),valbera_condicaopgtosegmentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_condicaopgtosegmentos) Is Nothing) Then
                Me.tabledpc_condicaopgtosegmentos.InitVars
            End If
        End If
        Me.tabledpc_condicaopgtotabelapreco = CType(MyBase.Tables("valbera_condicaopgtotabelapreco"),valbera_condicaopgtotabelaprecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_condicaopgtotabelapreco) Is Nothing) Then
                Me.tabledpc_condicaopgtotabelapreco.InitVars
            End If
        End If
        Me.tabledpc_config = CType(MyBase.Tables("valbera_config"),valbera_configDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_config) Is Nothing) Then
                Me.tabledpc_config.InitVars
            End If
        End If
        Me.tabledpc_descontoprogressivo = CType(MyBase.Tables("valbera_descontoprogressivo"),valbera_descontoprogressivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_descontoprogressivo) Is Nothing) Then
                Me.tabledpc_descontoprogressivo.InitVars
            End If
        End If
        Me.tabledpc_elsegmentos = CType(MyBase.Tables("valbera_elsegmentos"),valbera_elsegmentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_elsegmentos) Is Nothing) Then
                Me.tabledpc_elsegmentos.InitVars
            End If
        End If
        Me.tabledpc_empresalogistica = CType(MyBase.Tables("valbera_empresalogistica"),valbera_empresalogisticaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_empresalogistica) Is Nothing) Then
                Me.tabledpc_empresalogistica.InitVars
            End If
        End If
        Me.tabledpc_empresas = CType(MyBase.Tables("valbera_empresas"),valbera_empresasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_empresas) Is Nothing) Then
                Me.tabledpc_empresas.InitVars
            End If
        End If
        Me.tabledpc_formapgto = CType(MyBase.Tables("valbera_formapgto"),valbera_formapgtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_formapgto) Is Nothing) Then
                Me.tabledpc_formapgto.InitVars
            End If
        End If
        Me.tabledpc_formapgtoempresas = CType(MyBase.Tables("valbera_formapgtoempresas"),valbera_formapgtoempresasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_formapgtoempresas) Is Nothing) Then
                Me.tabledpc_formapgtoempresas.InitVars
            End If
        End If
        Me.tabledpc_formapgtoprazo = CType(MyBase.Tables("valbera_formapgtoprazo"),valbera_formapgtoprazoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_formapgtoprazo) Is Nothing) Then
                Me.tabledpc_formapgtoprazo.InitVars
            End If
        End If
        Me.tabledpc_fornecedor = CType(MyBase.Tables("valbera_fornecedor"),valbera_fornecedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_fornecedor) Is Nothing) Then
                Me.tabledpc_fornecedor.InitVars
            End If
        End If
        Me.tabledpc_licenca = CType(MyBase.Tables("valbera_licenca"),valbera_licencaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_licenca) Is Nothing) Then
                Me.tabledpc_licenca.InitVars
            End If
        End If
        Me.tabledpc_licencacliente = CType(MyBase.Tables("valbera_licencacliente"),valbera_licencaclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_licencacliente) Is Nothing) Then
                Me.tabledpc_licencacliente.InitVars
            End If
        End If
        Me.tabledpc_marketing = CType(MyBase.Tables("valbera_marketing"),valbera_marketingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_marketing) Is Nothing) Then
                Me.tabledpc_marketing.InitVars
            End If
        End If
        Me.tabledpc_marketingfu = CType(MyBase.Tables("valbera_marketingfu"),valbera_marketingfuDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_marketingfu) Is Nothing) Then
                Me.tabledpc_marketingfu.InitVars
            End If
        End If
        Me.tabledpc_marketinglapu = CType(MyBase.Tables("valbera_marketinglapu"),valbera_marketinglapuDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_marketinglapu) Is Nothing) Then
                Me.tabledpc_marketinglapu.InitVars
            End If
        End If
        Me.tabledpc_marketingsppu = CType(MyBase.Tables("valbera_marketingsppu"),valbera_marketingsppuDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_marketingsppu) Is Nothing) Then
                Me.tabledpc_marketingsppu.InitVars
            End If
        End If
        Me.tabledpc_mixideal = CType(MyBase.Tables("valbera_mixideal"),valbera_mixidealDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_mixideal) Is Nothing) Then
                Me.tabledpc_mixideal.InitVars
            End If
        End If
        Me.tabledpc_pedcab = CType(MyBase.Tables("valbera_pedcab"),valbera_pedcabDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_pedcab) Is Nothing) Then
                Me.tabledpc_pedcab.InitVars
            End If
        End If
        Me.tabledpc_pedidominimo = CType(MyBase.Tables("valbera_pedidominimo"),valbera_pedidominimoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_pedidominimo) Is Nothing) Then
                Me.tabledpc_pedidominimo.InitVars
            End If
        End If
        Me.tabledpc_peditem = CType(MyBase.Tables("valbera_peditem"),valbera_peditemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_peditem) Is Nothing) Then
                Me.tabledpc_peditem.InitVars
            End If
        End If
        Me.tabledpc_prodembalagem = CType(MyBase.Tables("valbera_prodembalagem"),valbera_prodembalagemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_prodembalagem) Is Nothing) Then
                Me.tabledpc_prodembalagem.InitVars
            End If
        End If
        Me.tabledpc_prodempresa = CType(MyBase.Tables("valbera_prodempresa"),valbera_prodempresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_prodempresa) Is Nothing) Then
                Me.tabledpc_prodempresa.InitVars
            End If
        End If
        Me.tabledpc_prodsegmento = CType(MyBase.Tables("valbera_prodsegmento"),valbera_prodsegmentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_prodsegmento) Is Nothing) Then
                Me.tabledpc_prodsegmento.InitVars
            End If
        End If
        Me.tabledpc_produtos = CType(MyBase.Tables("valbera_produtos"),valbera_produtosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_produtos) Is Nothing) Then
                Me.tabledpc_produtos.InitVars
            End If
        End If
        Me.tabledpc_representantes = CType(MyBase.Tables("valbera_representantes"),valbera_representantesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_representantes) Is Nothing) Then
                Me.tabledpc_representantes.InitVars
            End If
        End If
        Me.tabledpc_segmentos = CType(MyBase.Tables("valbera_segmentos"),valbera_segmentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_segmentos) Is Nothing) Then
                Me.tabledpc_segmentos.InitVars
            End If
        End If
        Me.tabledpc_st = CType(MyBase.Tables("valbera_st"),valbera_stDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_st) Is Nothing) Then
                Me.tabledpc_st.InitVars
            End If
        End If
        Me.tabledpc_statuspe = CType(MyBase.Tables("valbera_statuspe"),valbera_statuspeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_statuspe) Is Nothing) Then
                Me.tabledpc_statuspe.InitVars
            End If
        End If
        Me.tabledpc_statuspedido = CType(MyBase.Tables("valbera_statuspedido"),valbera_statuspedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_statuspedido) Is Nothing) Then
                Me.tabledpc_statuspedido.InitVars
            End If
        End If
        Me.tabledpc_stcliente = CType(MyBase.Tables("valbera_stcliente"),valbera_stclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_stcliente) Is Nothing) Then
                Me.tabledpc_stcliente.InitVars
            End If
        End If
        Me.tabledpc_tabelapreco = CType(MyBase.Tables("valbera_tabelapreco"),valbera_tabelaprecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_tabelapreco) Is Nothing) Then
                Me.tabledpc_tabelapreco.InitVars
            End If
        End If
        Me.tabledpc_tabelaprecossegmento = CType(MyBase.Tables("valbera_tabelaprecossegmento"),valbera_tabelaprecossegmentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_tabelaprecossegmento) Is Nothing) Then
                Me.tabledpc_tabelaprecossegmento.InitVars
            End If
        End If
        Me.tabledpc_tabpreco_preco = CType(MyBase.Tables("valbera_tabpreco_preco"),valbera_tabpreco_precoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_tabpreco_preco) Is Nothing) Then
                Me.tabledpc_tabpreco_preco.InitVars
            End If
        End If
        Me.tabledpc_tabprecocliente = CType(MyBase.Tables("valbera_tabprecocliente"),valbera_tabprecoclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_tabprecocliente) Is Nothing) Then
                Me.tabledpc_tabprecocliente.InitVars
            End If
        End If
        Me.tabledpc_titulo = CType(MyBase.Tables("valbera_titulo"),valbera_tituloDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpc_titulo) Is Nothing) Then
                Me.tabledpc_titulo.InitVars
            End If
        End If
        Me.tabledpcv_clierepseg = CType(MyBase.Tables("dpcv_clierepseg"),dpcv_clierepsegDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpcv_clierepseg) Is Nothing) Then
                Me.tabledpcv_clierepseg.InitVars
            End If
        End If
        Me.tabledpcv_pedidos = CType(MyBase.Tables("dpcv_pedidos"),dpcv_pedidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpcv_pedidos) Is Nothing) Then
                Me.tabledpcv_pedidos.InitVars
            End If
        End If
        Me.tabledpcv_pedidos_exibir = CType(MyBase.Tables("dpcv_pedidos_exibir"),dpcv_pedidos_exibirDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpcv_pedidos_exibir) Is Nothing) Then
                Me.tabledpcv_pedidos_exibir.InitVars
            End If
        End If
        Me.tabledpcv_peditens = CType(MyBase.Tables("dpcv_peditens"),dpcv_peditensDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpcv_peditens) Is Nothing) Then
                Me.tabledpcv_peditens.InitVars
            End If
        End If
        Me.tabledpcv_prod = CType(MyBase.Tables("dpcv_prod"),dpcv_prodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpcv_prod) Is Nothing) Then
                Me.tabledpcv_prod.InitVars
            End If
        End If
        Me.tabledpcv_produtos = CType(MyBase.Tables("dpcv_produtos"),dpcv_produtosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpcv_produtos) Is Nothing) Then
                Me.tabledpcv_produtos.InitVars
            End If
        End If
        Me.tabledpcv_st = CType(MyBase.Tables("dpcv_st"),dpcv_stDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpcv_st) Is Nothing) Then
                Me.tabledpcv_st.InitVars
            End If
        End If
        Me.tabledpcv_stc = CType(MyBase.Tables("dpcv_stc"),dpcv_stcDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpcv_stc) Is Nothing) Then
                Me.tabledpcv_stc.InitVars
            End If
        End If
        Me.relationdpc_clientedpc_bloqprod = Me.Relations("valbera_clientedpc_bloqprod")
        Me.relationdpc_prodembalagemdpc_bloqprod = Me.Relations("valbera_prodembalagemdpc_bloqprod")
        Me.relationdpc_segmentosdpc_bloqprod = Me.Relations("valbera_segmentosdpc_bloqprod")
        Me.relationdpc_casadinhadpc_casadinhaempresa = Me.Relations("valbera_casadinhadpc_casadinhaempresa")
        Me.relationdpc_empresasdpc_casadinhaempresa = Me.Relations("valbera_empresasdpc_casadinhaempresa")
        Me.relationdpc_casadinhadpc_casadinhapre = Me.Relations("valbera_casadinhadpc_casadinhapre")
        Me.relationdpc_prodembalagemdpc_casadinhapre = Me.Relations("valbera_prodembalagemdpc_casadinhapre")
        Me.relationdpc_casadinhadpc_casadinhapro = Me.Relations("valbera_casadinhadpc_casadinhapro")
        Me.relationdpc_prodembalagemdpc_casadinhapro = Me.Relations("valbera_prodembalagemdpc_casadinhapro")
        Me.relationdpc_atividadedpc_cliente = Me.Relations("valbera_atividadedpc_cliente")
        Me.relationdpc_clientedpc_clienterep = Me.Relations("valbera_clientedpc_clienterep")
        Me.relationdpc_representantesdpc_clienterep = Me.Relations("valbera_representantesdpc_clienterep")
        Me.relationdpc_segmentosdpc_clienterep = Me.Relations("valbera_segmentosdpc_clienterep")
        Me.relationdpc_clientedpc_condicaopgtocliente = Me.Relations("valbera_clientedpc_condicaopgtocliente")
        Me.relationdpc_condicaopgtodpc_condicaopgtocliente = Me.Relations("valbera_condicaopgtodpc_condicaopgtocliente")
        Me.relationdpc_condicaopgtodpc_condicaopgtoempresas = Me.Relations("valbera_condicaopgtodpc_condicaopgtoempresas")
        Me.relationdpc_empresasdpc_condicaopgtoempresas = Me.Relations("valbera_empresasdpc_condicaopgtoempresas")
        Me.relationdpc_condicaopgtodpc_condicaopgtosegmentos = Me.Relations("valbera_condicaopgtodpc_condicaopgtosegmentos")
        Me.relationdpc_condicaopgtodpc_condicaopgtotabelapreco = Me.Relations("valbera_condicaopgtodpc_condicaopgtotabelapreco")
        Me.relationdpc_empresasdpc_condicaopgtotabelapreco = Me.Relations("valbera_empresasdpc_condicaopgtotabelapreco")
        Me.relationdpc_empresasdpc_descontoprogressivo = Me.Relations("valbera_empresasdpc_descontoprogressivo")
        Me.relationdpc_prodembalagemdpc_descontoprogressivo = Me.Relations("valbera_prodembalagemdpc_descontoprogressivo")
        Me.relationdpc_empresasdpc_elsegmentos = Me.Relations("valbera_empresasdpc_elsegmentos")
        Me.relationdpc_segmentosdpc_elsegmentos = Me.Relations("valbera_segmentosdpc_elsegmentos")
        Me.relationdpc_empresasdpc_empresalogistica = Me.Relations("valbera_empresasdpc_empresalogistica")
        Me.relationdpc_empresasdpc_empresalogistica1 = Me.Relations("valbera_empresasdpc_empresalogistica1")
        Me.relationdpc_empresasdpc_formapgtoempresas = Me.Relations("valbera_empresasdpc_formapgtoempresas")
        Me.relationdpc_formapgtodpc_formapgtoempresas = Me.Relations("valbera_formapgtodpc_formapgtoempresas")
        Me.relationdpc_condicaopgtodpc_formapgtoprazo = Me.Relations("valbera_condicaopgtodpc_formapgtoprazo")
        Me.relationdpc_formapgtodpc_formapgtoprazo = Me.Relations("valbera_formapgtodpc_formapgtoprazo")
        Me.relationdpc_clientedpc_licencacliente = Me.Relations("valbera_clientedpc_licencacliente")
        Me.relationdpc_licencadpc_licencacliente = Me.Relations("valbera_licencadpc_licencacliente")
        Me.relationdpc_marketingdpc_marketingfu = Me.Relations("valbera_marketingdpc_marketingfu")
        Me.relationdpc_marketingdpc_marketinglapu = Me.Relations("valbera_marketingdpc_marketinglapu")
        Me.relationdpc_marketingdpc_marketingsppu = Me.Relations("valbera_marketingdpc_marketingsppu")
        Me.relationdpc_atividadedpc_mixideal = Me.Relations("valbera_atividadedpc_mixideal")
        Me.relationdpc_produtosdpc_mixideal = Me.Relations("valbera_produtosdpc_mixideal")
        Me.relationdpc_clientedpc_pedidominimo = Me.Relations("valbera_clientedpc_pedidominimo")
        Me.relationdpc_pedcabdpc_peditem = Me.Relations("valbera_pedcabdpc_peditem")
        Me.relationdpc_produtosdpc_prodembalagem = Me.Relations("valbera_produtosdpc_prodembalagem")
        Me.relationdpc_empresasdpc_prodempresa = Me.Relations("valbera_empresasdpc_prodempresa")
        Me.relationdpc_prodembalagemdpc_prodempresa = Me.Relations("valbera_prodembalagemdpc_prodempresa")
        Me.relationdpc_prodembalagemdpc_prodsegmento = Me.Relations("valbera_prodembalagemdpc_prodsegmento")
        Me.relationdpc_segmentosdpc_prodsegmento = Me.Relations("valbera_segmentosdpc_prodsegmento")
        Me.relationdpc_fornecedordpc_produtos = Me.Relations("valbera_fornecedordpc_produtos")
        Me.relationdpc_empresasdpc_st = Me.Relations("valbera_empresasdpc_st")
        Me.relationdpc_produtosdpc_st = Me.Relations("valbera_produtosdpc_st")
        Me.relationdpc_tabelaprecodpc_st = Me.Relations("valbera_tabelaprecodpc_st")
        Me.relationdpc_clientedpc_stcliente = Me.Relations("valbera_clientedpc_stcliente")
        Me.relationdpc_produtosdpc_stcliente = Me.Relations("valbera_produtosdpc_stcliente")
        Me.relationdpc_tabelaprecodpc_stcliente = Me.Relations("valbera_tabelaprecodpc_stcliente")
        Me.relationdpc_segmentosdpc_tabelaprecossegmento = Me.Relations("valbera_segmentosdpc_tabelaprecossegmento")
        Me.relationdpc_tabelaprecodpc_tabelaprecossegmento = Me.Relations("valbera_tabelaprecodpc_tabelaprecossegmento")
        Me.relationdpc_prodembalagemdpc_tabpreco_preco = Me.Relations("valbera_prodembalagemdpc_tabpreco_preco")
        Me.relationdpc_tabelaprecodpc_tabpreco_preco = Me.Relations("valbera_tabelaprecodpc_tabpreco_preco")
        Me.relationdpc_clientedpc_tabprecocliente = Me.Relations("valbera_clientedpc_tabprecocliente")
        Me.relationdpc_tabelaprecodpc_tabprecocliente = Me.Relations("valbera_tabelaprecodpc_tabprecocliente")
    End Sub
    
End Class
