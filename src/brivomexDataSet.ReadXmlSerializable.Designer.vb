Option Strict Off
Option Explicit On

Partial Public Class brivomexDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("valbera_aplicarst")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_aplicarstDataTable(ds.Tables("valbera_aplicarst")))
            End If
            If (Not (ds.Tables("valbera_atividade")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_atividadeDataTable(ds.Tables("valbera_atividade")))
            End If
            If (Not (ds.Tables("valbera_bloqprod")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_bloqprodDataTable(ds.Tables("valbera_bloqprod")))
            End If
            If (Not (ds.Tables("valbera_cartanautica")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_cartanauticaDataTable(ds.Tables("valbera_cartanautica")))
            End If
            If (Not (ds.Tables("valbera_casadinha")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_casadinhaDataTable(ds.Tables("valbera_casadinha")))
            End If
            If (Not (ds.Tables("valbera_casadinhaempresa")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_casadinhaempresaDataTable(ds.Tables("valbera_casadinhaempresa")))
            End If
            If (Not (ds.Tables("valbera_casadinhapre")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_casadinhapreDataTable(ds.Tables("valbera_casadinhapre")))
            End If
            If (Not (ds.Tables("valbera_casadinhapro")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_casadinhaproDataTable(ds.Tables("valbera_casadinhapro")))
            End If
            If (Not (ds.Tables("valbera_categorias")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_categoriasDataTable(ds.Tables("valbera_categorias")))
            End If
            If (Not (ds.Tables("valbera_cliente")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_clienteDataTable(ds.Tables("valbera_cliente")))
            End If
            If (Not (ds.Tables("valbera_clienterep")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_clienterepDataTable(ds.Tables("valbera_clienterep")))
            End If
            If (Not (ds.Tables("valbera_condicaopgto")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_condicaopgtoDataTable(ds.Tables("valbera_condicaopgto")))
            End If
            If (Not (ds.Tables("valbera_condicaopgtocliente")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_condicaopgtoclienteDataTable(ds.Tables("valbera_condicaopgtocliente")))
            End If
            If (Not (ds.Tables("valbera_condicaopgtoempresas")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_condicaopgtoempresasDataTable(ds.Tables("valbera_condicaopgtoempresas")))
            End If
            If (Not (ds.Tables("valbera_condicaopgtosegmentos")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_condicaopgtosegmentosDataTable(ds.Tables("valbera_condicaopgtosegmentos")))
            End If
            If (Not (ds.Tables("valbera_condicaopgtotabelapreco")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_condicaopgtotabelaprecoDataTable(ds.Tables("valbera_condicaopgtotabelapreco")))
            End If
            If (Not (ds.Tables("valbera_config")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_configDataTable(ds.Tables("valbera_config")))
            End If
            If (Not (ds.Tables("valbera_descontoprogressivo")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_descontoprogressivoDataTable(ds.Tables("valbera_descontoprogressivo")))
            End If
            If (Not (ds.Tables("valbera_elsegmentos")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_elsegmentosDataTable(ds.Tables("valbera_elsegmentos")))
            End If
            If (Not (ds.Tables("valbera_empresalogistica")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_empresalogisticaDataTable(ds.Tables("valbera_empresalogistica")))
            End If
            If (Not (ds.Tables("valbera_empresas")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_empresasDataTable(ds.Tables("valbera_empresas")))
            End If
            If (Not (ds.Tables("valbera_formapgto")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_formapgtoDataTable(ds.Tables("valbera_formapgto")))
            End If
            If (Not (ds.Tables("valbera_formapgtoempresas")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_formapgtoempresasDataTable(ds.Tables("valbera_formapgtoempresas")))
            End If
            If (Not (ds.Tables("valbera_formapgtoprazo")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_formapgtoprazoDataTable(ds.Tables("valbera_formapgtoprazo")))
            End If
            If (Not (ds.Tables("valbera_fornecedor")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_fornecedorDataTable(ds.Tables("valbera_fornecedor")))
            End If
            If (Not (ds.Tables("valbera_licenca")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_licencaDataTable(ds.Tables("valbera_licenca")))
            End If
            If (Not (ds.Tables("valbera_licencacliente")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_licencaclienteDataTable(ds.Tables("valbera_licencacliente")))
            End If
            If (Not (ds.Tables("valbera_marketing")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_marketingDataTable(ds.Tables("valbera_marketing")))
            End If
            If (Not (ds.Tables("valbera_marketingfu")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_marketingfuDataTable(ds.Tables("valbera_marketingfu")))
            End If
            If (Not (ds.Tables("valbera_marketinglapu")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_marketinglapuDataTable(ds.Tables("valbera_marketinglapu")))
            End If
            If (Not (ds.Tables("valbera_marketingsppu")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_marketingsppuDataTable(ds.Tables("valbera_marketingsppu")))
            End If
            If (Not (ds.Tables("valbera_mixideal")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_mixidealDataTable(ds.Tables("valbera_mixideal")))
            End If
            If (Not (ds.Tables("valbera_pedcab")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_pedcabDataTable(ds.Tables("valbera_pedcab")))
            End If
            If (Not (ds.Tables("valbera_pedidominimo")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_pedidominimoDataTable(ds.Tables("valbera_pedidominimo")))
            End If
            If (Not (ds.Tables("valbera_peditem")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_peditemDataTable(ds.Tables("valbera_peditem")))
            End If
            If (Not (ds.Tables("valbera_prodembalagem")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_prodembalagemDataTable(ds.Tables("valbera_prodembalagem")))
            End If
            If (Not (ds.Tables("valbera_prodempresa")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_prodempresaDataTable(ds.Tables("valbera_prodempresa")))
            End If
            If (Not (ds.Tables("valbera_prodsegmento")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_prodsegmentoDataTable(ds.Tables("valbera_prodsegmento")))
            End If
            If (Not (ds.Tables("valbera_produtos")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_produtosDataTable(ds.Tables("valbera_produtos")))
            End If
            If (Not (ds.Tables("valbera_representantes")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_representantesDataTable(ds.Tables("valbera_representantes")))
            End If
            If (Not (ds.Tables("valbera_segmentos")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_segmentosDataTable(ds.Tables("valbera_segmentos")))
            End If
            If (Not (ds.Tables("valbera_st")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_stDataTable(ds.Tables("valbera_st")))
            End If
            If (Not (ds.Tables("valbera_statuspe")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_statuspeDataTable(ds.Tables("valbera_statuspe")))
            End If
            If (Not (ds.Tables("valbera_statuspedido")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_statuspedidoDataTable(ds.Tables("valbera_statuspedido")))
            End If
            If (Not (ds.Tables("valbera_stcliente")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_stclienteDataTable(ds.Tables("valbera_stcliente")))
            End If
            If (Not (ds.Tables("valbera_tabelapreco")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_tabelaprecoDataTable(ds.Tables("valbera_tabelapreco")))
            End If
            If (Not (ds.Tables("valbera_tabelaprecossegmento")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_tabelaprecossegmentoDataTable(ds.Tables("valbera_tabelaprecossegmento")))
            End If
            If (Not (ds.Tables("valbera_tabpreco_preco")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_tabpreco_precoDataTable(ds.Tables("valbera_tabpreco_preco")))
            End If
            If (Not (ds.Tables("valbera_tabprecocliente")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_tabprecoclienteDataTable(ds.Tables("valbera_tabprecocliente")))
            End If
            If (Not (ds.Tables("valbera_titulo")) Is Nothing) Then
                MyBase.Tables.Add(New valbera_tituloDataTable(ds.Tables("valbera_titulo")))
            End If
            If (Not (ds.Tables("dpcv_clierepseg")) Is Nothing) Then
                MyBase.Tables.Add(New dpcv_clierepsegDataTable(ds.Tables("dpcv_clierepseg")))
            End If
            If (Not (ds.Tables("dpcv_pedidos")) Is Nothing) Then
                MyBase.Tables.Add(New dpcv_pedidosDataTable(ds.Tables("dpcv_pedidos")))
            End If
            If (Not (ds.Tables("dpcv_pedidos_exibir")) Is Nothing) Then
                MyBase.Tables.Add(New dpcv_pedidos_exibirDataTable(ds.Tables("dpcv_pedidos_exibir")))
            End If
            If (Not (ds.Tables("dpcv_peditens")) Is Nothing) Then
                MyBase.Tables.Add(New dpcv_peditensDataTable(ds.Tables("dpcv_peditens")))
            End If
            If (Not (ds.Tables("dpcv_prod")) Is Nothing) Then
                MyBase.Tables.Add(New dpcv_prodDataTable(ds.Tables("dpcv_prod")))
            End If
            If (Not (ds.Tables("dpcv_produtos")) Is Nothing) Then
                MyBase.Tables.Add(New dpcv_produtosDataTable(ds.Tables("dpcv_produtos")))
            End If
            If (Not (ds.Tables("dpcv_st")) Is Nothing) Then
                MyBase.Tables.Add(New dpcv_stDataTable(ds.Tables("dpcv_st")))
            End If
            If (Not (ds.Tables("dpcv_stc")) Is Nothing) Then
                MyBase.Tables.Add(New dpcv_stcDataTable(ds.Tables("dpcv_stc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
End Class
