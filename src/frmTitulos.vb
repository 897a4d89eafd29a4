' Shows the remote title table in a grid, filtered by client and, optionally, by a due-date range.
' CarregaTitulos fills the shared titulos table and opens the form modally only when rows came
' back. Load then fills the client lists and binds the grid through bsTitulos. Each filter control
' calls Filtrar, which rebuilds the BindingSource filter from scratch. The form closing, or an
' empty result, calls Fundo(True).
Imports System.Data.SqlServerCe
Public Class frmTitulos
    ''' <summary>
    ''' Filled by CarregaTitulos before the form is shown, and bound to bsTitulos only in Load.
    ''' </summary>
    Dim titulos As New DataTable
    ''' <summary>
    ''' Binding cboClientes raises SelectedIndexChanged during Load; until this is True, Filtrar
    ''' adds no client condition.
    ''' </summary>
    Dim inicializado As Boolean = False
    Private Sub frmTitulos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        CarregaComboboxes()

        ' Binding selects the first client, so this clears it and the grid opens unfiltered by
        ' client.
        cboClientes.SelectedIndex = -1
        ' Mono's DataGridView binds its designer columns only when its own DataSource is set, so it
        ' is set again once bsTitulos holds the titles.
        bsTitulos.DataSource = titulos
        dtgvPedidos.DataSource = Nothing
        dtgvPedidos.DataSource = bsTitulos
        inicializado = True
        Dim formOQueVoceSabia As New frmVoceSabia
        formOQueVoceSabia.Carregar(Me.Name)

    End Sub

    ''' <summary>
    ''' The combobox and the grid column cod_cliente each get their own DataTable, filled by the
    ''' same query, rather than sharing one list.
    ''' </summary>
    Private Sub CarregaComboboxes()
        Dim dt As New DataTable
        Dim dtb As New DataTable
        Dim daClientes As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select cod_cliente, cod_cliente & ' - ' & razao as razao from valbera_cliente", ConexãoBD_Remoto.RetConexão)
        daClientes.Fill(dt)
        Dim daClientesb As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select cod_cliente, cod_cliente & ' - ' & razao as razao from valbera_cliente", ConexãoBD_Remoto.RetConexão)
        daClientesb.Fill(dtb)
        cboClientes.DataSource = dtb
        cod_cliente.DataSource = dt
        cboClientes.DisplayMember = "razao"
        cboClientes.ValueMember = "cod_cliente"
        cod_cliente.DisplayMember = "razao"
        cod_cliente.ValueMember = "cod_cliente"

    End Sub
    ''' <summary>
    ''' Must run before the form is displayed, since Load only binds what this has already filled.
    ''' </summary>
    Public Sub CarregaTitulos()
        Dim da As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_titulo order by dtaemissao asc, dtavencimento asc", ConexãoBD_Remoto.RetConexão)
        da.Fill(titulos)
        If titulos.Rows.Count > 0 Then
            Me.ShowDialog()
        Else
            MessageBox.Show("Não existem titulos a serem exibidos", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Fundo(True)
        End If
    End Sub

    Private Sub chkDT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDT.CheckedChanged

        dtInicial.Enabled = chkDT.Checked
        dtFinal.Enabled = chkDT.Checked
        Filtrar()
    End Sub

    Private Sub dtInicial_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtInicial.ValueChanged, dtFinal.ValueChanged
        ' Each picker bounds the other, so the start date can never pass the end date.
        dtInicial.MaxDate = dtFinal.Value
        dtFinal.MinDate = dtInicial.Value
        Filtrar()

    End Sub

    Private Sub Filtrar()
        Dim stFiltro As String = String.Empty

        ' A condition is added only once Load has finished and a client is selected.
        If cboClientes.SelectedIndex > -1 And inicializado Then
            If stFiltro = String.Empty Then
                stFiltro = "cod_cliente = " & cboClientes.SelectedValue
            Else
                stFiltro = stFiltro & " and cod_cliente = " & cboClientes.SelectedValue
            End If
        End If
        If chkDT.Checked Then
            If stFiltro = String.Empty Then
                ' Both ends are inclusive and use only the date part of each picker.
                stFiltro = "dtavencimento >= '" & dtInicial.Value.ToShortDateString & "' and dtavencimento <= '" & dtFinal.Value.ToShortDateString & "'"
            Else
                stFiltro = stFiltro & " and dtavencimento >= '" & dtInicial.Value.ToShortDateString & "' and dtavencimento <= '" & dtFinal.Value.ToShortDateString & "'"
            End If

        End If
        ' An empty string clears the filter, so every title shows again.
        bsTitulos.Filter = stFiltro

    End Sub

    Private Sub frmTitulos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Fundo(True)
    End Sub

    Private Sub cboClientes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClientes.SelectedIndexChanged
        Filtrar()
    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub frmTitulos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F12 closes the form through the same path as the close button.
        If e.KeyCode = Keys.F12 Then
            btnFechar.PerformClick()
        End If

    End Sub
End Class
