Imports System.Data.OleDb

Module parametros
    ''' <summary>
    ''' A single shared instance created once with the module, so values set on it persist for the
    ''' program's lifetime unless code replaces them.
    ''' </summary>
    Public selecionado As New ElnoNix.inf_dm_pedido

    ''' <summary>
    ''' Each loader selects every row of one remote view and returns a new table. Fill opens the
    ''' connection if it is closed and closes it again, and an empty view yields an empty table that
    ''' still has its columns.
    ''' </summary>
    Public Function Clientes() As DataTable

        Dim dt As New DataTable

        Dim qr As String = "Select * from valbera_cliente"

        Dim oleAdp As OleDbDataAdapter = New OleDbDataAdapter(qr, ConexãoBD_Remoto.RetConexão)

        oleAdp.Fill(dt)

        Return dt

    End Function

    Public Function TabelasdePreço() As DataTable
        Dim dt As New DataTable

        Dim qr As String = "Select * from valbera_tabelapreco"

        Dim oleAdp As OleDbDataAdapter = New OleDbDataAdapter(qr, ConexãoBD_Remoto.RetConexão)

        oleAdp.Fill(dt)

        Return dt

    End Function

    Public Function CondiçõesdePagamento() As DataTable
        Dim dt As New DataTable

        Dim qr As String = "Select * from valbera_condicaopgto"

        Dim oleAdp As OleDbDataAdapter = New OleDbDataAdapter(qr, ConexãoBD_Remoto.RetConexão)

        oleAdp.Fill(dt)

        Return dt

    End Function

    Public Function FormasdePagamento() As DataTable
        Dim dt As New DataTable

        Dim qr As String = "Select * from valbera_formapgto"

        Dim oleAdp As OleDbDataAdapter = New OleDbDataAdapter(qr, ConexãoBD_Remoto.RetConexão)

        oleAdp.Fill(dt)

        Return dt

    End Function

End Module
