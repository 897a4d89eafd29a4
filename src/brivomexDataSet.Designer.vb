Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("brivomexDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class brivomexDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabledpc_aplicarst As valbera_aplicarstDataTable
    
    Private tabledpc_atividade As valbera_atividadeDataTable
    
    Private tabledpc_bloqprod As valbera_bloqprodDataTable
    
    Private tabledpc_cartanautica As valbera_cartanauticaDataTable
    
    Private tabledpc_casadinha As valbera_casadinhaDataTable
    
    Private tabledpc_casadinhaempresa As valbera_casadinhaempresaDataTable
    
    Private tabledpc_casadinhapre As valbera_casadinhapreDataTable
    
    Private tabledpc_casadinhapro As valbera_casadinhaproDataTable
    
    Private tabledpc_categorias As valbera_categoriasDataTable
    
    Private tabledpc_cliente As valbera_clienteDataTable
    
    Private tabledpc_clienterep As valbera_clienterepDataTable
    
    Private tabledpc_condicaopgto As valbera_condicaopgtoDataTable
    
    Private tabledpc_condicaopgtocliente As valbera_condicaopgtoclienteDataTable
    
    Private tabledpc_condicaopgtoempresas As valbera_condicaopgtoempresasDataTable
    
    Private tabledpc_condicaopgtosegmentos As valbera_condicaopgtosegmentosDataTable
    
    Private tabledpc_condicaopgtotabelapreco As valbera_condicaopgtotabelaprecoDataTable
    
    Private tabledpc_config As valbera_configDataTable
    
    Private tabledpc_descontoprogressivo As valbera_descontoprogressivoDataTable
    
    Private tabledpc_elsegmentos As valbera_elsegmentosDataTable
    
    Private tabledpc_empresalogistica As valbera_empresalogisticaDataTable
    
    Private tabledpc_empresas As valbera_empresasDataTable
    
    Private tabledpc_formapgto As valbera_formapgtoDataTable
    
    Private tabledpc_formapgtoempresas As valbera_formapgtoempresasDataTable
    
    Private tabledpc_formapgtoprazo As valbera_formapgtoprazoDataTable
    
    Private tabledpc_fornecedor As valbera_fornecedorDataTable
    
    Private tabledpc_licenca As valbera_licencaDataTable
    
    Private tabledpc_licencacliente As valbera_licencaclienteDataTable
    
    Private tabledpc_marketing As valbera_marketingDataTable
    
    Private tabledpc_marketingfu As valbera_marketingfuDataTable
    
    Private tabledpc_marketinglapu As valbera_marketinglapuDataTable
    
    Private tabledpc_marketingsppu As valbera_marketingsppuDataTable
    
    Private tabledpc_mixideal As valbera_mixidealDataTable
    
    Private tabledpc_pedcab As valbera_pedcabDataTable
    
    Private tabledpc_pedidominimo As valbera_pedidominimoDataTable
    
    Private tabledpc_peditem As valbera_peditemDataTable
    
    Private tabledpc_prodembalagem As valbera_prodembalagemDataTable
    
    Private tabledpc_prodempresa As valbera_prodempresaDataTable
    
    Private tabledpc_prodsegmento As valbera_prodsegmentoDataTable
    
    Private tabledpc_produtos As valbera_produtosDataTable
    
    Private tabledpc_representantes As valbera_representantesDataTable
    
    Private tabledpc_segmentos As valbera_segmentosDataTable
    
    Private tabledpc_st As valbera_stDataTable
    
    Private tabledpc_statuspe As valbera_statuspeDataTable
    
    Private tabledpc_statuspedido As valbera_statuspedidoDataTable
    
    Private tabledpc_stcliente As valbera_stclienteDataTable
    
    Private tabledpc_tabelapreco As valbera_tabelaprecoDataTable
    
    Private tabledpc_tabelaprecossegmento As valbera_tabelaprecossegmentoDataTable
    
    Private tabledpc_tabpreco_preco As valbera_tabpreco_precoDataTable
    
    Private tabledpc_tabprecocliente As valbera_tabprecoclienteDataTable
    
    Private tabledpc_titulo As valbera_tituloDataTable
    
    Private tabledpcv_clierepseg As dpcv_clierepsegDataTable
    
    Private tabledpcv_pedidos As dpcv_pedidosDataTable
    
    Private tabledpcv_pedidos_exibir As dpcv_pedidos_exibirDataTable
    
    Private tabledpcv_peditens As dpcv_peditensDataTable
    
    Private tabledpcv_prod As dpcv_prodDataTable
    
    Private tabledpcv_produtos As dpcv_produtosDataTable
    
    Private tabledpcv_st As dpcv_stDataTable
    
    Private tabledpcv_stc As dpcv_stcDataTable
    
    Private relationdpc_clientedpc_bloqprod As Global.System.Data.DataRelation
    
    Private relationdpc_prodembalagemdpc_bloqprod As Global.System.Data.DataRelation
    
    Private relationdpc_segmentosdpc_bloqprod As Global.System.Data.DataRelation
    
    Private relationdpc_casadinhadpc_casadinhaempresa As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_casadinhaempresa As Global.System.Data.DataRelation
    
    Private relationdpc_casadinhadpc_casadinhapre As Global.System.Data.DataRelation
    
    Private relationdpc_prodembalagemdpc_casadinhapre As Global.System.Data.DataRelation
    
    Private relationdpc_casadinhadpc_casadinhapro As Global.System.Data.DataRelation
    
    Private relationdpc_prodembalagemdpc_casadinhapro As Global.System.Data.DataRelation
    
    Private relationdpc_atividadedpc_cliente As Global.System.Data.DataRelation
    
    Private relationdpc_clientedpc_clienterep As Global.System.Data.DataRelation
    
    Private relationdpc_representantesdpc_clienterep As Global.System.Data.DataRelation
    
    Private relationdpc_segmentosdpc_clienterep As Global.System.Data.DataRelation
    
    Private relationdpc_clientedpc_condicaopgtocliente As Global.System.Data.DataRelation
    
    Private relationdpc_condicaopgtodpc_condicaopgtocliente As Global.System.Data.DataRelation
    
    Private relationdpc_condicaopgtodpc_condicaopgtoempresas As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_condicaopgtoempresas As Global.System.Data.DataRelation
    
    Private relationdpc_condicaopgtodpc_condicaopgtosegmentos As Global.System.Data.DataRelation
    
    Private relationdpc_condicaopgtodpc_condicaopgtotabelapreco As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_condicaopgtotabelapreco As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_descontoprogressivo As Global.System.Data.DataRelation
    
    Private relationdpc_prodembalagemdpc_descontoprogressivo As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_elsegmentos As Global.System.Data.DataRelation
    
    Private relationdpc_segmentosdpc_elsegmentos As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_empresalogistica As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_empresalogistica1 As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_formapgtoempresas As Global.System.Data.DataRelation
    
    Private relationdpc_formapgtodpc_formapgtoempresas As Global.System.Data.DataRelation
    
    Private relationdpc_condicaopgtodpc_formapgtoprazo As Global.System.Data.DataRelation
    
    Private relationdpc_formapgtodpc_formapgtoprazo As Global.System.Data.DataRelation
    
    Private relationdpc_clientedpc_licencacliente As Global.System.Data.DataRelation
    
    Private relationdpc_licencadpc_licencacliente As Global.System.Data.DataRelation
    
    Private relationdpc_marketingdpc_marketingfu As Global.System.Data.DataRelation
    
    Private relationdpc_marketingdpc_marketinglapu As Global.System.Data.DataRelation
    
    Private relationdpc_marketingdpc_marketingsppu As Global.System.Data.DataRelation
    
    Private relationdpc_atividadedpc_mixideal As Global.System.Data.DataRelation
    
    Private relationdpc_produtosdpc_mixideal As Global.System.Data.DataRelation
    
    Private relationdpc_clientedpc_pedidominimo As Global.System.Data.DataRelation
    
    Private relationdpc_pedcabdpc_peditem As Global.System.Data.DataRelation
    
    Private relationdpc_produtosdpc_prodembalagem As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_prodempresa As Global.System.Data.DataRelation
    
    Private relationdpc_prodembalagemdpc_prodempresa As Global.System.Data.DataRelation
    
    Private relationdpc_prodembalagemdpc_prodsegmento As Global.System.Data.DataRelation
    
    Private relationdpc_segmentosdpc_prodsegmento As Global.System.Data.DataRelation
    
    Private relationdpc_fornecedordpc_produtos As Global.System.Data.DataRelation
    
    Private relationdpc_empresasdpc_st As Global.System.Data.DataRelation
    
    Private relationdpc_produtosdpc_st As Global.System.Data.DataRelation
    
    Private relationdpc_tabelaprecodpc_st As Global.System.Data.DataRelation
    
    Private relationdpc_clientedpc_stcliente As Global.System.Data.DataRelation
    
    Private relationdpc_produtosdpc_stcliente As Global.System.Data.DataRelation
    
    Private relationdpc_tabelaprecodpc_stcliente As Global.System.Data.DataRelation
    
    Private relationdpc_segmentosdpc_tabelaprecossegmento As Global.System.Data.DataRelation
    
    Private relationdpc_tabelaprecodpc_tabelaprecossegmento As Global.System.Data.DataRelation
    
    Private relationdpc_prodembalagemdpc_tabpreco_preco As Global.System.Data.DataRelation
    
    Private relationdpc_tabelaprecodpc_tabpreco_preco As Global.System.Data.DataRelation
    
    Private relationdpc_clientedpc_tabprecocliente As Global.System.Data.DataRelation
    
    Private relationdpc_tabelaprecodpc_tabprecocliente As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_aplicarst() As valbera_aplicarstDataTable
        Get
            Return Me.tabledpc_aplicarst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_atividade() As valbera_atividadeDataTable
        Get
            Return Me.tabledpc_atividade
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_bloqprod() As valbera_bloqprodDataTable
        Get
            Return Me.tabledpc_bloqprod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_cartanautica() As valbera_cartanauticaDataTable
        Get
            Return Me.tabledpc_cartanautica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_casadinha() As valbera_casadinhaDataTable
        Get
            Return Me.tabledpc_casadinha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_casadinhaempresa() As valbera_casadinhaempresaDataTable
        Get
            Return Me.tabledpc_casadinhaempresa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_casadinhapre() As valbera_casadinhapreDataTable
        Get
            Return Me.tabledpc_casadinhapre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_casadinhapro() As valbera_casadinhaproDataTable
        Get
            Return Me.tabledpc_casadinhapro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_categorias() As valbera_categoriasDataTable
        Get
            Return Me.tabledpc_categorias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_cliente() As valbera_clienteDataTable
        Get
            Return Me.tabledpc_cliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_clienterep() As valbera_clienterepDataTable
        Get
            Return Me.tabledpc_clienterep
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_condicaopgto() As valbera_condicaopgtoDataTable
        Get
            Return Me.tabledpc_condicaopgto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valbera_condicaopgtocliente() As valbera_condicaopgtoclienteDataTable
        Get
            Return Me.tabledpc_condicaopgtocliente
        End Get
    End Property
    
End Class
