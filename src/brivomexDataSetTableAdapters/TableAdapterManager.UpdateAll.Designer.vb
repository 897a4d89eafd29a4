Option Strict Off
Option Explicit On

Namespace brivomexDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As brivomexDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If (Not (Me._valbera_aplicarstTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_aplicarstTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_atividadeTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_atividadeTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_bloqprodTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_bloqprodTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_cartanauticaTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_cartanauticaTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_casadinhaTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_casadinhaTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_casadinhaempresaTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_casadinhaempresaTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_casadinhapreTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_casadinhapreTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_casadinhaproTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_casadinhaproTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_categoriasTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_categoriasTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_clienteTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_clienteTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_clienterepTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_clienterepTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_condicaopgtoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_condicaopgtoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_condicaopgtoclienteTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_condicaopgtoclienteTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_condicaopgtoempresasTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_condicaopgtoempresasTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_condicaopgtosegmentosTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_condicaopgtosegmentosTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_condicaopgtotabelaprecoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_condicaopgtotabelaprecoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_configTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_configTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_descontoprogressivoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_descontoprogressivoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_elsegmentosTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_elsegmentosTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_empresalogisticaTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_empresalogisticaTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_empresasTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_empresasTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_formapgtoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_formapgtoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_formapgtoempresasTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_formapgtoempresasTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_formapgtoprazoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_formapgtoprazoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_fornecedorTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_fornecedorTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_licencaTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_licencaTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_licencaclienteTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_licencaclienteTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_marketingTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_marketingTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_marketingfuTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_marketingfuTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_marketinglapuTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_marketinglapuTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_marketingsppuTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_marketingsppuTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_mixidealTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_mixidealTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_pedcabTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_pedcabTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_pedidominimoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_pedidominimoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_peditemTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_peditemTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_prodembalagemTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_prodembalagemTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_prodempresaTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_prodempresaTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_prodsegmentoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_prodsegmentoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_produtosTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_produtosTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_representantesTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_representantesTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_segmentosTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_segmentosTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_stTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_stTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_statuspeTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_statuspeTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_statuspedidoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_statuspedidoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_stclienteTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_stclienteTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_tabelaprecoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_tabelaprecoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_tabelaprecossegmentoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_tabelaprecossegmentoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_tabpreco_precoTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_tabpreco_precoTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_tabprecoclienteTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_tabprecoclienteTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If (Not (Me._valbera_tituloTableAdapter) Is Nothing AndAlso Not (Me.MatchTableAdapterConnection(Me._valbera_tituloTableAdapter.Connection))) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((CType(workConnection.State,Integer) AND CType(Global.System.Data.ConnectionState.Broken,Integer))  _
                        = CType(Global.System.Data.ConnectionState.Broken,Integer)) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transactions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try
                '---- Prepare for update -----------
                '
                If (Not (Me._valbera_aplicarstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_aplicarstTableAdapter, Me._valbera_aplicarstTableAdapter.Connection)
                    Me._valbera_aplicarstTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_aplicarstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_aplicarstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_aplicarstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_aplicarstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_atividadeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_atividadeTableAdapter, Me._valbera_atividadeTableAdapter.Connection)
                    Me._valbera_atividadeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_atividadeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_atividadeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_atividadeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_atividadeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_bloqprodTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_bloqprodTableAdapter, Me._valbera_bloqprodTableAdapter.Connection)
                    Me._valbera_bloqprodTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_bloqprodTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_bloqprodTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_bloqprodTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_bloqprodTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_cartanauticaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_cartanauticaTableAdapter, Me._valbera_cartanauticaTableAdapter.Connection)
                    Me._valbera_cartanauticaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_cartanauticaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_cartanauticaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_cartanauticaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_cartanauticaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_casadinhaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_casadinhaTableAdapter, Me._valbera_casadinhaTableAdapter.Connection)
                    Me._valbera_casadinhaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_casadinhaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_casadinhaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_casadinhaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_casadinhaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_casadinhaempresaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_casadinhaempresaTableAdapter, Me._valbera_casadinhaempresaTableAdapter.Connection)
                    Me._valbera_casadinhaempresaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_casadinhaempresaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_casadinhaempresaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_casadinhaempresaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_casadinhaempresaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_casadinhapreTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_casadinhapreTableAdapter, Me._valbera_casadinhapreTableAdapter.Connection)
                    Me._valbera_casadinhapreTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_casadinhapreTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_casadinhapreTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_casadinhapreTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_casadinhapreTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_casadinhaproTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_casadinhaproTableAdapter, Me._valbera_casadinhaproTableAdapter.Connection)
                    Me._valbera_casadinhaproTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_casadinhaproTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_casadinhaproTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_casadinhaproTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_casadinhaproTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_categoriasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_categoriasTableAdapter, Me._valbera_categoriasTableAdapter.Connection)
                    Me._valbera_categoriasTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_categoriasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_categoriasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_categoriasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_categoriasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_clienteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_clienteTableAdapter, Me._valbera_clienteTableAdapter.Connection)
                    Me._valbera_clienteTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_clienteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_clienteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_clienteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_clienteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_clienterepTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_clienterepTableAdapter, Me._valbera_clienterepTableAdapter.Connection)
                    Me._valbera_clienterepTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_clienterepTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_clienterepTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_clienterepTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_clienterepTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_condicaopgtoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_condicaopgtoTableAdapter, Me._valbera_condicaopgtoTableAdapter.Connection)
                    Me._valbera_condicaopgtoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_condicaopgtoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_condicaopgtoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_condicaopgtoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_condicaopgtoclienteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_condicaopgtoclienteTableAdapter, Me._valbera_condicaopgtoclienteTableAdapter.Connection)
                    Me._valbera_condicaopgtoclienteTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtoclienteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_condicaopgtoclienteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_condicaopgtoclienteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_condicaopgtoclienteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_condicaopgtoempresasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_condicaopgtoempresasTableAdapter, Me._valbera_condicaopgtoempresasTableAdapter.Connection)
                    Me._valbera_condicaopgtoempresasTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtoempresasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_condicaopgtoempresasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_condicaopgtoempresasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_condicaopgtoempresasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_condicaopgtosegmentosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_condicaopgtosegmentosTableAdapter, Me._valbera_condicaopgtosegmentosTableAdapter.Connection)
                    Me._valbera_condicaopgtosegmentosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtosegmentosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_condicaopgtosegmentosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_condicaopgtosegmentosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_condicaopgtosegmentosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_condicaopgtotabelaprecoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_condicaopgtotabelaprecoTableAdapter, Me._valbera_condicaopgtotabelaprecoTableAdapter.Connection)
                    Me._valbera_condicaopgtotabelaprecoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtotabelaprecoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_condicaopgtotabelaprecoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_condicaopgtotabelaprecoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_condicaopgtotabelaprecoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_configTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_configTableAdapter, Me._valbera_configTableAdapter.Connection)
                    Me._valbera_configTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_configTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_configTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_configTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_configTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_descontoprogressivoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_descontoprogressivoTableAdapter, Me._valbera_descontoprogressivoTableAdapter.Connection)
                    Me._valbera_descontoprogressivoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_descontoprogressivoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_descontoprogressivoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_descontoprogressivoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_descontoprogressivoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_elsegmentosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_elsegmentosTableAdapter, Me._valbera_elsegmentosTableAdapter.Connection)
                    Me._valbera_elsegmentosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_elsegmentosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_elsegmentosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_elsegmentosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_elsegmentosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_empresalogisticaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_empresalogisticaTableAdapter, Me._valbera_empresalogisticaTableAdapter.Connection)
                    Me._valbera_empresalogisticaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_empresalogisticaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_empresalogisticaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_empresalogisticaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_empresalogisticaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_empresasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_empresasTableAdapter, Me._valbera_empresasTableAdapter.Connection)
                    Me._valbera_empresasTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_empresasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_empresasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_empresasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_empresasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_formapgtoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_formapgtoTableAdapter, Me._valbera_formapgtoTableAdapter.Connection)
                    Me._valbera_formapgtoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_formapgtoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_formapgtoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_formapgtoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_formapgtoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_formapgtoempresasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_formapgtoempresasTableAdapter, Me._valbera_formapgtoempresasTableAdapter.Connection)
                    Me._valbera_formapgtoempresasTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_formapgtoempresasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_formapgtoempresasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_formapgtoempresasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_formapgtoempresasTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_formapgtoprazoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_formapgtoprazoTableAdapter, Me._valbera_formapgtoprazoTableAdapter.Connection)
                    Me._valbera_formapgtoprazoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_formapgtoprazoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_formapgtoprazoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_formapgtoprazoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_formapgtoprazoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_fornecedorTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_fornecedorTableAdapter, Me._valbera_fornecedorTableAdapter.Connection)
                    Me._valbera_fornecedorTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_fornecedorTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_fornecedorTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_fornecedorTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_fornecedorTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_licencaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_licencaTableAdapter, Me._valbera_licencaTableAdapter.Connection)
                    Me._valbera_licencaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_licencaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_licencaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_licencaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_licencaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_licencaclienteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_licencaclienteTableAdapter, Me._valbera_licencaclienteTableAdapter.Connection)
                    Me._valbera_licencaclienteTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_licencaclienteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_licencaclienteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_licencaclienteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_licencaclienteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_marketingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_marketingTableAdapter, Me._valbera_marketingTableAdapter.Connection)
                    Me._valbera_marketingTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_marketingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_marketingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_marketingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_marketingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_marketingfuTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_marketingfuTableAdapter, Me._valbera_marketingfuTableAdapter.Connection)
                    Me._valbera_marketingfuTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_marketingfuTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_marketingfuTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_marketingfuTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_marketingfuTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_marketinglapuTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_marketinglapuTableAdapter, Me._valbera_marketinglapuTableAdapter.Connection)
                    Me._valbera_marketinglapuTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_marketinglapuTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_marketinglapuTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_marketinglapuTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_marketinglapuTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_marketingsppuTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_marketingsppuTableAdapter, Me._valbera_marketingsppuTableAdapter.Connection)
                    Me._valbera_marketingsppuTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_marketingsppuTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_marketingsppuTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_marketingsppuTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_marketingsppuTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_mixidealTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_mixidealTableAdapter, Me._valbera_mixidealTableAdapter.Connection)
                    Me._valbera_mixidealTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_mixidealTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_mixidealTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_mixidealTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_mixidealTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_pedcabTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_pedcabTableAdapter, Me._valbera_pedcabTableAdapter.Connection)
                    Me._valbera_pedcabTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_pedcabTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_pedcabTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_pedcabTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_pedcabTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_pedidominimoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_pedidominimoTableAdapter, Me._valbera_pedidominimoTableAdapter.Connection)
                    Me._valbera_pedidominimoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_pedidominimoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_pedidominimoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_pedidominimoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_pedidominimoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_peditemTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_peditemTableAdapter, Me._valbera_peditemTableAdapter.Connection)
                    Me._valbera_peditemTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_peditemTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_peditemTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_peditemTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_peditemTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_prodembalagemTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_prodembalagemTableAdapter, Me._valbera_prodembalagemTableAdapter.Connection)
                    Me._valbera_prodembalagemTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_prodembalagemTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_prodembalagemTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_prodembalagemTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_prodembalagemTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_prodempresaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_prodempresaTableAdapter, Me._valbera_prodempresaTableAdapter.Connection)
                    Me._valbera_prodempresaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_prodempresaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_prodempresaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_prodempresaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_prodempresaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_prodsegmentoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_prodsegmentoTableAdapter, Me._valbera_prodsegmentoTableAdapter.Connection)
                    Me._valbera_prodsegmentoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_prodsegmentoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_prodsegmentoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_prodsegmentoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_prodsegmentoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_produtosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_produtosTableAdapter, Me._valbera_produtosTableAdapter.Connection)
                    Me._valbera_produtosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_produtosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_produtosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_produtosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_produtosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_representantesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_representantesTableAdapter, Me._valbera_representantesTableAdapter.Connection)
                    Me._valbera_representantesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_representantesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_representantesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_representantesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_representantesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_segmentosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_segmentosTableAdapter, Me._valbera_segmentosTableAdapter.Connection)
                    Me._valbera_segmentosTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_segmentosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_segmentosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_segmentosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_segmentosTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_stTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_stTableAdapter, Me._valbera_stTableAdapter.Connection)
                    Me._valbera_stTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_stTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_stTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_stTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_stTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_statuspeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_statuspeTableAdapter, Me._valbera_statuspeTableAdapter.Connection)
                    Me._valbera_statuspeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_statuspeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_statuspeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_statuspeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_statuspeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_statuspedidoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_statuspedidoTableAdapter, Me._valbera_statuspedidoTableAdapter.Connection)
                    Me._valbera_statuspedidoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_statuspedidoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_statuspedidoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_statuspedidoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_statuspedidoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_stclienteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_stclienteTableAdapter, Me._valbera_stclienteTableAdapter.Connection)
                    Me._valbera_stclienteTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_stclienteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_stclienteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_stclienteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_stclienteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_tabelaprecoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_tabelaprecoTableAdapter, Me._valbera_tabelaprecoTableAdapter.Connection)
                    Me._valbera_tabelaprecoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tabelaprecoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_tabelaprecoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_tabelaprecoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_tabelaprecoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_tabelaprecossegmentoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_tabelaprecossegmentoTableAdapter, Me._valbera_tabelaprecossegmentoTableAdapter.Connection)
                    Me._valbera_tabelaprecossegmentoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tabelaprecossegmentoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_tabelaprecossegmentoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_tabelaprecossegmentoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_tabelaprecossegmentoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_tabpreco_precoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_tabpreco_precoTableAdapter, Me._valbera_tabpreco_precoTableAdapter.Connection)
                    Me._valbera_tabpreco_precoTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tabpreco_precoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_tabpreco_precoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_tabpreco_precoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_tabpreco_precoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_tabprecoclienteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_tabprecoclienteTableAdapter, Me._valbera_tabprecoclienteTableAdapter.Connection)
                    Me._valbera_tabprecoclienteTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tabprecoclienteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_tabprecoclienteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_tabprecoclienteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_tabprecoclienteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._valbera_tituloTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._valbera_tituloTableAdapter, Me._valbera_tituloTableAdapter.Connection)
                    Me._valbera_tituloTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tituloTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._valbera_tituloTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._valbera_tituloTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._valbera_tituloTableAdapter.Adapter)
                    End If
                End If

                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))

                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._valbera_aplicarstTableAdapter) Is Nothing) Then
                    Me._valbera_aplicarstTableAdapter.Connection = CType(revertConnections(Me._valbera_aplicarstTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_aplicarstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_atividadeTableAdapter) Is Nothing) Then
                    Me._valbera_atividadeTableAdapter.Connection = CType(revertConnections(Me._valbera_atividadeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_atividadeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_bloqprodTableAdapter) Is Nothing) Then
                    Me._valbera_bloqprodTableAdapter.Connection = CType(revertConnections(Me._valbera_bloqprodTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_bloqprodTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_cartanauticaTableAdapter) Is Nothing) Then
                    Me._valbera_cartanauticaTableAdapter.Connection = CType(revertConnections(Me._valbera_cartanauticaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_cartanauticaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_casadinhaTableAdapter) Is Nothing) Then
                    Me._valbera_casadinhaTableAdapter.Connection = CType(revertConnections(Me._valbera_casadinhaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_casadinhaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_casadinhaempresaTableAdapter) Is Nothing) Then
                    Me._valbera_casadinhaempresaTableAdapter.Connection = CType(revertConnections(Me._valbera_casadinhaempresaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_casadinhaempresaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_casadinhapreTableAdapter) Is Nothing) Then
                    Me._valbera_casadinhapreTableAdapter.Connection = CType(revertConnections(Me._valbera_casadinhapreTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_casadinhapreTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_casadinhaproTableAdapter) Is Nothing) Then
                    Me._valbera_casadinhaproTableAdapter.Connection = CType(revertConnections(Me._valbera_casadinhaproTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_casadinhaproTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_categoriasTableAdapter) Is Nothing) Then
                    Me._valbera_categoriasTableAdapter.Connection = CType(revertConnections(Me._valbera_categoriasTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_categoriasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_clienteTableAdapter) Is Nothing) Then
                    Me._valbera_clienteTableAdapter.Connection = CType(revertConnections(Me._valbera_clienteTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_clienteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_clienterepTableAdapter) Is Nothing) Then
                    Me._valbera_clienterepTableAdapter.Connection = CType(revertConnections(Me._valbera_clienterepTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_clienterepTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_condicaopgtoTableAdapter) Is Nothing) Then
                    Me._valbera_condicaopgtoTableAdapter.Connection = CType(revertConnections(Me._valbera_condicaopgtoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_condicaopgtoclienteTableAdapter) Is Nothing) Then
                    Me._valbera_condicaopgtoclienteTableAdapter.Connection = CType(revertConnections(Me._valbera_condicaopgtoclienteTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtoclienteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_condicaopgtoempresasTableAdapter) Is Nothing) Then
                    Me._valbera_condicaopgtoempresasTableAdapter.Connection = CType(revertConnections(Me._valbera_condicaopgtoempresasTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtoempresasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_condicaopgtosegmentosTableAdapter) Is Nothing) Then
                    Me._valbera_condicaopgtosegmentosTableAdapter.Connection = CType(revertConnections(Me._valbera_condicaopgtosegmentosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtosegmentosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_condicaopgtotabelaprecoTableAdapter) Is Nothing) Then
                    Me._valbera_condicaopgtotabelaprecoTableAdapter.Connection = CType(revertConnections(Me._valbera_condicaopgtotabelaprecoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_condicaopgtotabelaprecoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_configTableAdapter) Is Nothing) Then
                    Me._valbera_configTableAdapter.Connection = CType(revertConnections(Me._valbera_configTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_configTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_descontoprogressivoTableAdapter) Is Nothing) Then
                    Me._valbera_descontoprogressivoTableAdapter.Connection = CType(revertConnections(Me._valbera_descontoprogressivoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_descontoprogressivoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_elsegmentosTableAdapter) Is Nothing) Then
                    Me._valbera_elsegmentosTableAdapter.Connection = CType(revertConnections(Me._valbera_elsegmentosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_elsegmentosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_empresalogisticaTableAdapter) Is Nothing) Then
                    Me._valbera_empresalogisticaTableAdapter.Connection = CType(revertConnections(Me._valbera_empresalogisticaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_empresalogisticaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_empresasTableAdapter) Is Nothing) Then
                    Me._valbera_empresasTableAdapter.Connection = CType(revertConnections(Me._valbera_empresasTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_empresasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_formapgtoTableAdapter) Is Nothing) Then
                    Me._valbera_formapgtoTableAdapter.Connection = CType(revertConnections(Me._valbera_formapgtoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_formapgtoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_formapgtoempresasTableAdapter) Is Nothing) Then
                    Me._valbera_formapgtoempresasTableAdapter.Connection = CType(revertConnections(Me._valbera_formapgtoempresasTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_formapgtoempresasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_formapgtoprazoTableAdapter) Is Nothing) Then
                    Me._valbera_formapgtoprazoTableAdapter.Connection = CType(revertConnections(Me._valbera_formapgtoprazoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_formapgtoprazoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_fornecedorTableAdapter) Is Nothing) Then
                    Me._valbera_fornecedorTableAdapter.Connection = CType(revertConnections(Me._valbera_fornecedorTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_fornecedorTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_licencaTableAdapter) Is Nothing) Then
                    Me._valbera_licencaTableAdapter.Connection = CType(revertConnections(Me._valbera_licencaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_licencaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_licencaclienteTableAdapter) Is Nothing) Then
                    Me._valbera_licencaclienteTableAdapter.Connection = CType(revertConnections(Me._valbera_licencaclienteTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_licencaclienteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_marketingTableAdapter) Is Nothing) Then
                    Me._valbera_marketingTableAdapter.Connection = CType(revertConnections(Me._valbera_marketingTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_marketingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_marketingfuTableAdapter) Is Nothing) Then
                    Me._valbera_marketingfuTableAdapter.Connection = CType(revertConnections(Me._valbera_marketingfuTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_marketingfuTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_marketinglapuTableAdapter) Is Nothing) Then
                    Me._valbera_marketinglapuTableAdapter.Connection = CType(revertConnections(Me._valbera_marketinglapuTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_marketinglapuTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_marketingsppuTableAdapter) Is Nothing) Then
                    Me._valbera_marketingsppuTableAdapter.Connection = CType(revertConnections(Me._valbera_marketingsppuTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_marketingsppuTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_mixidealTableAdapter) Is Nothing) Then
                    Me._valbera_mixidealTableAdapter.Connection = CType(revertConnections(Me._valbera_mixidealTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_mixidealTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_pedcabTableAdapter) Is Nothing) Then
                    Me._valbera_pedcabTableAdapter.Connection = CType(revertConnections(Me._valbera_pedcabTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_pedcabTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_pedidominimoTableAdapter) Is Nothing) Then
                    Me._valbera_pedidominimoTableAdapter.Connection = CType(revertConnections(Me._valbera_pedidominimoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_pedidominimoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_peditemTableAdapter) Is Nothing) Then
                    Me._valbera_peditemTableAdapter.Connection = CType(revertConnections(Me._valbera_peditemTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_peditemTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_prodembalagemTableAdapter) Is Nothing) Then
                    Me._valbera_prodembalagemTableAdapter.Connection = CType(revertConnections(Me._valbera_prodembalagemTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_prodembalagemTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_prodempresaTableAdapter) Is Nothing) Then
                    Me._valbera_prodempresaTableAdapter.Connection = CType(revertConnections(Me._valbera_prodempresaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_prodempresaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_prodsegmentoTableAdapter) Is Nothing) Then
                    Me._valbera_prodsegmentoTableAdapter.Connection = CType(revertConnections(Me._valbera_prodsegmentoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_prodsegmentoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_produtosTableAdapter) Is Nothing) Then
                    Me._valbera_produtosTableAdapter.Connection = CType(revertConnections(Me._valbera_produtosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_produtosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_representantesTableAdapter) Is Nothing) Then
                    Me._valbera_representantesTableAdapter.Connection = CType(revertConnections(Me._valbera_representantesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_representantesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_segmentosTableAdapter) Is Nothing) Then
                    Me._valbera_segmentosTableAdapter.Connection = CType(revertConnections(Me._valbera_segmentosTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_segmentosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_stTableAdapter) Is Nothing) Then
                    Me._valbera_stTableAdapter.Connection = CType(revertConnections(Me._valbera_stTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_stTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_statuspeTableAdapter) Is Nothing) Then
                    Me._valbera_statuspeTableAdapter.Connection = CType(revertConnections(Me._valbera_statuspeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_statuspeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_statuspedidoTableAdapter) Is Nothing) Then
                    Me._valbera_statuspedidoTableAdapter.Connection = CType(revertConnections(Me._valbera_statuspedidoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_statuspedidoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_stclienteTableAdapter) Is Nothing) Then
                    Me._valbera_stclienteTableAdapter.Connection = CType(revertConnections(Me._valbera_stclienteTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_stclienteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_tabelaprecoTableAdapter) Is Nothing) Then
                    Me._valbera_tabelaprecoTableAdapter.Connection = CType(revertConnections(Me._valbera_tabelaprecoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tabelaprecoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_tabelaprecossegmentoTableAdapter) Is Nothing) Then
                    Me._valbera_tabelaprecossegmentoTableAdapter.Connection = CType(revertConnections(Me._valbera_tabelaprecossegmentoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tabelaprecossegmentoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_tabpreco_precoTableAdapter) Is Nothing) Then
                    Me._valbera_tabpreco_precoTableAdapter.Connection = CType(revertConnections(Me._valbera_tabpreco_precoTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tabpreco_precoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_tabprecoclienteTableAdapter) Is Nothing) Then
                    Me._valbera_tabprecoclienteTableAdapter.Connection = CType(revertConnections(Me._valbera_tabprecoclienteTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tabprecoclienteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._valbera_tituloTableAdapter) Is Nothing) Then
                    Me._valbera_tituloTableAdapter.Connection = CType(revertConnections(Me._valbera_tituloTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._valbera_tituloTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
    
End Namespace
