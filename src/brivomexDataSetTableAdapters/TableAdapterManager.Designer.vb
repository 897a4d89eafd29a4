Option Strict Off
Option Explicit On

Namespace brivomexDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _valbera_aplicarstTableAdapter As valbera_aplicarstTableAdapter
        
        Private _valbera_atividadeTableAdapter As valbera_atividadeTableAdapter
        
        Private _valbera_bloqprodTableAdapter As valbera_bloqprodTableAdapter
        
        Private _valbera_cartanauticaTableAdapter As valbera_cartanauticaTableAdapter
        
        Private _valbera_casadinhaTableAdapter As valbera_casadinhaTableAdapter
        
        Private _valbera_casadinhaempresaTableAdapter As valbera_casadinhaempresaTableAdapter
        
        Private _valbera_casadinhapreTableAdapter As valbera_casadinhapreTableAdapter
        
        Private _valbera_casadinhaproTableAdapter As valbera_casadinhaproTableAdapter
        
        Private _valbera_categoriasTableAdapter As valbera_categoriasTableAdapter
        
        Private _valbera_clienteTableAdapter As valbera_clienteTableAdapter
        
        Private _valbera_clienterepTableAdapter As valbera_clienterepTableAdapter
        
        Private _valbera_condicaopgtoTableAdapter As valbera_condicaopgtoTableAdapter
        
        Private _valbera_condicaopgtoclienteTableAdapter As valbera_condicaopgtoclienteTableAdapter
        
        Private _valbera_condicaopgtoempresasTableAdapter As valbera_condicaopgtoempresasTableAdapter
        
        Private _valbera_condicaopgtosegmentosTableAdapter As valbera_condicaopgtosegmentosTableAdapter
        
        Private _valbera_condicaopgtotabelaprecoTableAdapter As valbera_condicaopgtotabelaprecoTableAdapter
        
        Private _valbera_configTableAdapter As valbera_configTableAdapter
        
        Private _valbera_descontoprogressivoTableAdapter As valbera_descontoprogressivoTableAdapter
        
        Private _valbera_elsegmentosTableAdapter As valbera_elsegmentosTableAdapter
        
        Private _valbera_empresalogisticaTableAdapter As valbera_empresalogisticaTableAdapter
        
        Private _valbera_empresasTableAdapter As valbera_empresasTableAdapter
        
        Private _valbera_formapgtoTableAdapter As valbera_formapgtoTableAdapter
        
        Private _valbera_formapgtoempresasTableAdapter As valbera_formapgtoempresasTableAdapter
        
        Private _valbera_formapgtoprazoTableAdapter As valbera_formapgtoprazoTableAdapter
        
        Private _valbera_fornecedorTableAdapter As valbera_fornecedorTableAdapter
        
        Private _valbera_licencaTableAdapter As valbera_licencaTableAdapter
        
        Private _valbera_licencaclienteTableAdapter As valbera_licencaclienteTableAdapter
        
        Private _valbera_marketingTableAdapter As valbera_marketingTableAdapter
        
        Private _valbera_marketingfuTableAdapter As valbera_marketingfuTableAdapter
        
        Private _valbera_marketinglapuTableAdapter As valbera_marketinglapuTableAdapter
        
        Private _valbera_marketingsppuTableAdapter As valbera_marketingsppuTableAdapter
        
        Private _valbera_mixidealTableAdapter As valbera_mixidealTableAdapter
        
        Private _valbera_pedcabTableAdapter As valbera_pedcabTableAdapter
        
        Private _valbera_pedidominimoTableAdapter As valbera_pedidominimoTableAdapter
        
        Private _valbera_peditemTableAdapter As valbera_peditemTableAdapter
        
        Private _valbera_prodembalagemTableAdapter As valbera_prodembalagemTableAdapter
        
        Private _valbera_prodempresaTableAdapter As valbera_prodempresaTableAdapter
        
        Private _valbera_prodsegmentoTableAdapter As valbera_prodsegmentoTableAdapter
        
        Private _valbera_produtosTableAdapter As valbera_produtosTableAdapter
        
        Private _valbera_representantesTableAdapter As valbera_representantesTableAdapter
        
        Private _valbera_segmentosTableAdapter As valbera_segmentosTableAdapter
        
        Private _valbera_stTableAdapter As valbera_stTableAdapter
        
        Private _valbera_statuspeTableAdapter As valbera_statuspeTableAdapter
        
        Private _valbera_statuspedidoTableAdapter As valbera_statuspedidoTableAdapter
        
        Private _valbera_stclienteTableAdapter As valbera_stclienteTableAdapter
        
        Private _valbera_tabelaprecoTableAdapter As valbera_tabelaprecoTableAdapter
        
        Private _valbera_tabelaprecossegmentoTableAdapter As valbera_tabelaprecossegmentoTableAdapter
        
        Private _valbera_tabpreco_precoTableAdapter As valbera_tabpreco_precoTableAdapter
        
        Private _valbera_tabprecoclienteTableAdapter As valbera_tabprecoclienteTableAdapter
        
        Private _valbera_tituloTableAdapter As valbera_tituloTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_prodempresaTableAdapter() As valbera_prodempresaTableAdapter
            Get
                Return Me._valbera_prodempresaTableAdapter
            End Get
            Set
                Me._valbera_prodempresaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_prodsegmentoTableAdapter() As valbera_prodsegmentoTableAdapter
            Get
                Return Me._valbera_prodsegmentoTableAdapter
            End Get
            Set
                Me._valbera_prodsegmentoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_produtosTableAdapter() As valbera_produtosTableAdapter
            Get
                Return Me._valbera_produtosTableAdapter
            End Get
            Set
                Me._valbera_produtosTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_representantesTableAdapter() As valbera_representantesTableAdapter
            Get
                Return Me._valbera_representantesTableAdapter
            End Get
            Set
                Me._valbera_representantesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_segmentosTableAdapter() As valbera_segmentosTableAdapter
            Get
                Return Me._valbera_segmentosTableAdapter
            End Get
            Set
                Me._valbera_segmentosTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_stTableAdapter() As valbera_stTableAdapter
            Get
                Return Me._valbera_stTableAdapter
            End Get
            Set
                Me._valbera_stTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_statuspeTableAdapter() As valbera_statuspeTableAdapter
            Get
                Return Me._valbera_statuspeTableAdapter
            End Get
            Set
                Me._valbera_statuspeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_statuspedidoTableAdapter() As valbera_statuspedidoTableAdapter
            Get
                Return Me._valbera_statuspedidoTableAdapter
            End Get
            Set
                Me._valbera_statuspedidoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_stclienteTableAdapter() As valbera_stclienteTableAdapter
            Get
                Return Me._valbera_stclienteTableAdapter
            End Get
            Set
                Me._valbera_stclienteTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_tabelaprecoTableAdapter() As valbera_tabelaprecoTableAdapter
            Get
                Return Me._valbera_tabelaprecoTableAdapter
            End Get
            Set
                Me._valbera_tabelaprecoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_tabelaprecossegmentoTableAdapter() As valbera_tabelaprecossegmentoTableAdapter
            Get
                Return Me._valbera_tabelaprecossegmentoTableAdapter
            End Get
            Set
                Me._valbera_tabelaprecossegmentoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_tabpreco_precoTableAdapter() As valbera_tabpreco_precoTableAdapter
            Get
                Return Me._valbera_tabpreco_precoTableAdapter
            End Get
            Set
                Me._valbera_tabpreco_precoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_tabprecoclienteTableAdapter() As valbera_tabprecoclienteTableAdapter
            Get
                Return Me._valbera_tabprecoclienteTableAdapter
            End Get
            Set
                Me._valbera_tabprecoclienteTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property valbera_tituloTableAdapter() As valbera_tituloTableAdapter
            Get
                Return Me._valbera_tituloTableAdapter
            End Get
            Set
                Me._valbera_tituloTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._valbera_aplicarstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_aplicarstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_aplicarstTableAdapter.Connection
                End If
                If ((Not (Me._valbera_atividadeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_atividadeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_atividadeTableAdapter.Connection
                End If
                If ((Not (Me._valbera_bloqprodTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_bloqprodTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_bloqprodTableAdapter.Connection
                End If
                If ((Not (Me._valbera_cartanauticaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_cartanauticaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_cartanauticaTableAdapter.Connection
                End If
                If ((Not (Me._valbera_casadinhaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_casadinhaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_casadinhaTableAdapter.Connection
                End If
                If ((Not (Me._valbera_casadinhaempresaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_casadinhaempresaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_casadinhaempresaTableAdapter.Connection
                End If
                If ((Not (Me._valbera_casadinhapreTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_casadinhapreTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_casadinhapreTableAdapter.Connection
                End If
                If ((Not (Me._valbera_casadinhaproTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_casadinhaproTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_casadinhaproTableAdapter.Connection
                End If
                If ((Not (Me._valbera_categoriasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_categoriasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_categoriasTableAdapter.Connection
                End If
                If ((Not (Me._valbera_clienteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_clienteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_clienteTableAdapter.Connection
                End If
                If ((Not (Me._valbera_clienterepTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_clienterepTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_clienterepTableAdapter.Connection
                End If
                If ((Not (Me._valbera_condicaopgtoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_condicaopgtoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_condicaopgtoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_condicaopgtoclienteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_condicaopgtoclienteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_condicaopgtoclienteTableAdapter.Connection
                End If
                If ((Not (Me._valbera_condicaopgtoempresasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_condicaopgtoempresasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_condicaopgtoempresasTableAdapter.Connection
                End If
                If ((Not (Me._valbera_condicaopgtosegmentosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_condicaopgtosegmentosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_condicaopgtosegmentosTableAdapter.Connection
                End If
                If ((Not (Me._valbera_condicaopgtotabelaprecoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_condicaopgtotabelaprecoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_condicaopgtotabelaprecoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_configTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_configTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_configTableAdapter.Connection
                End If
                If ((Not (Me._valbera_descontoprogressivoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_descontoprogressivoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_descontoprogressivoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_elsegmentosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_elsegmentosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_elsegmentosTableAdapter.Connection
                End If
                If ((Not (Me._valbera_empresalogisticaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_empresalogisticaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_empresalogisticaTableAdapter.Connection
                End If
                If ((Not (Me._valbera_empresasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_empresasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_empresasTableAdapter.Connection
                End If
                If ((Not (Me._valbera_formapgtoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_formapgtoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_formapgtoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_formapgtoempresasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_formapgtoempresasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_formapgtoempresasTableAdapter.Connection
                End If
                If ((Not (Me._valbera_formapgtoprazoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_formapgtoprazoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_formapgtoprazoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_fornecedorTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_fornecedorTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_fornecedorTableAdapter.Connection
                End If
                If ((Not (Me._valbera_licencaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_licencaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_licencaTableAdapter.Connection
                End If
                If ((Not (Me._valbera_licencaclienteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_licencaclienteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_licencaclienteTableAdapter.Connection
                End If
                If ((Not (Me._valbera_marketingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_marketingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_marketingTableAdapter.Connection
                End If
                If ((Not (Me._valbera_marketingfuTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_marketingfuTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_marketingfuTableAdapter.Connection
                End If
                If ((Not (Me._valbera_marketinglapuTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_marketinglapuTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_marketinglapuTableAdapter.Connection
                End If
                If ((Not (Me._valbera_marketingsppuTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_marketingsppuTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_marketingsppuTableAdapter.Connection
                End If
                If ((Not (Me._valbera_mixidealTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_mixidealTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_mixidealTableAdapter.Connection
                End If
                If ((Not (Me._valbera_pedcabTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_pedcabTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_pedcabTableAdapter.Connection
                End If
                If ((Not (Me._valbera_pedidominimoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_pedidominimoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_pedidominimoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_peditemTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_peditemTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_peditemTableAdapter.Connection
                End If
                If ((Not (Me._valbera_prodembalagemTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_prodembalagemTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_prodembalagemTableAdapter.Connection
                End If
                If ((Not (Me._valbera_prodempresaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_prodempresaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_prodempresaTableAdapter.Connection
                End If
                If ((Not (Me._valbera_prodsegmentoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_prodsegmentoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_prodsegmentoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_produtosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_produtosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_produtosTableAdapter.Connection
                End If
                If ((Not (Me._valbera_representantesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_representantesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_representantesTableAdapter.Connection
                End If
                If ((Not (Me._valbera_segmentosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_segmentosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_segmentosTableAdapter.Connection
                End If
                If ((Not (Me._valbera_stTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_stTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_stTableAdapter.Connection
                End If
                If ((Not (Me._valbera_statuspeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_statuspeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_statuspeTableAdapter.Connection
                End If
                If ((Not (Me._valbera_statuspedidoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_statuspedidoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_statuspedidoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_stclienteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_stclienteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_stclienteTableAdapter.Connection
                End If
                If ((Not (Me._valbera_tabelaprecoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_tabelaprecoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_tabelaprecoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_tabelaprecossegmentoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_tabelaprecossegmentoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_tabelaprecossegmentoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_tabpreco_precoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_tabpreco_precoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_tabpreco_precoTableAdapter.Connection
                End If
                If ((Not (Me._valbera_tabprecoclienteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_tabprecoclienteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_tabprecoclienteTableAdapter.Connection
                End If
                If ((Not (Me._valbera_tituloTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._valbera_tituloTableAdapter.Connection) Is Nothing)) Then
                    Return Me._valbera_tituloTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._valbera_aplicarstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_atividadeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_bloqprodTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_cartanauticaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_casadinhaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_casadinhaempresaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_casadinhapreTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_casadinhaproTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_categoriasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_clienteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_clienterepTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_condicaopgtoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_condicaopgtoclienteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_condicaopgtoempresasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_condicaopgtosegmentosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_condicaopgtotabelaprecoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_configTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_descontoprogressivoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_elsegmentosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_empresalogisticaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_empresasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_formapgtoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_formapgtoempresasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_formapgtoprazoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_fornecedorTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_licencaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_licencaclienteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_marketingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_marketingfuTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_marketinglapuTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_marketingsppuTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_mixidealTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_pedcabTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_pedidominimoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_peditemTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_prodembalagemTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_prodempresaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_prodsegmentoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_produtosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_representantesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_segmentosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_stTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_statuspeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_statuspedidoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_stclienteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_tabelaprecoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_tabelaprecossegmentoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_tabpreco_precoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_tabprecoclienteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._valbera_tituloTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
