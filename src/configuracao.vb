''' <summary>
''' Shows and saves the web-service address kept in the single row of valbera_config.
''' </summary>
Public Class configuracao

    Private Sub configuracao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Dt As New DataTable
        AtualizacaoWS.DataAdapter("select * from valbera_config", principal.ConexãoBD_Cliente.RetConexão).Fill(Dt)
        If Dt.Rows.Count > 0 AndAlso Dt.Rows(0).Item("webservice").ToString <> String.Empty Then
            txtWebservice.Text = Dt.Rows(0).Item("webservice").ToString
        Else
            txtWebservice.Text = principal.WS.Url
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim endereço As Uri = Nothing
        ' WS.Url takes only an absolute address.
        If Not Uri.TryCreate(txtWebservice.Text.Trim, UriKind.Absolute, endereço) Then
            MessageBox.Show("Informe um endereço de webservice válido.", principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim Dt As New DataTable
        AtualizacaoWS.DataAdapter("select * from valbera_config", principal.ConexãoBD_Cliente.RetConexão).Fill(Dt)
        ' Kept as a single row, as Busca_HTTP_FTP keeps it: inserted when empty, else updated.
        Dim sql As String = IIf(Dt.Rows.Count = 0, "insert into valbera_config(webservice) values(?)", "update valbera_config set webservice = ?")
        Dim Cmd As OleDb.OleDbCommand = AtualizacaoWS.Command(sql, principal.ConexãoBD_Cliente.RetConexão)
        Cmd.Parameters.AddWithValue("?", endereço.AbsoluteUri)
        Cmd.ExecuteNonQuery()
        principal.WS.Url = endereço.AbsoluteUri
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
