' Shows a modal dialog for entering a license key and records the outcome. GravaLicença fills in
' the machine id, then opens the dialog. OK checks the key with the web service. An accepted key
' is fetched, stored in the local valbera_licenca table and kept in principal.Info, and then a
' synchronization runs. The dialog's result is whether that synchronization loaded data.
Imports System.Security.Cryptography


Public Class frmMinhaLicença
 
    ''' <summary>
    ''' Value returned by GravaLicença; it becomes True only after a saved license and a
    ''' synchronization that reports PegouCarga.
    ''' </summary>
    Private Retorno As Object = False

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Retorno = False
        Me.Close()
    End Sub
 
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Cursor = Cursors.WaitCursor
        ' Only the exact reply "OK" is accepted; the reply "Equipamento não autorizado." picks the
        ' unauthorized-computer message, and any other reply counts as an invalid key.
        Dim novalicença As String = principal.WS.LicencaOK(txtLicença.Text.Trim, txtidMaquina.Text)
        Me.TopMost = False
        If novalicença = "OK" Then
            Dim DtLicença As New DataSet
            DtLicença = principal.WS.Licenca(txtLicença.Text.Trim, principal.Info.idmaquina)
            Dim comm As OleDb.OleDbCommand = AtualizacaoWS.Command("insert into valbera_licenca(licenca, idmaquina, situacao, destroyer, tempodamaquina) values (?, ?, ?, 'N', ?)", principal.ConexãoBD_Cliente.RetConexão)
            ' Reads the first row of the returned table, so an empty result fails here.
            comm.Parameters.AddWithValue("@licenca", DtLicença.Tables(0).Rows(0)("licenca").ToString)
            comm.Parameters.AddWithValue("@idmaquina", txtidMaquina.Text)
            comm.Parameters.AddWithValue("@situacao", DtLicença.Tables(0).Rows(0)("situacao").ToString)
            comm.Parameters.AddWithValue("@tempodamaquina", Date.Now.ToString("yyyy-MM-dd HH:mm:ss"))
            comm.ExecuteNonQuery()
            principal.Info.licença = txtLicença.Text.Trim
            ' Closing afterwards ends the ShowDialog call in GravaLicença.
            Me.Hide()
            Dim FSincronizacao As New Sincronizacao
            FSincronizacao.IniciaSincronizacao()
            If FSincronizacao.PegouCarga Then
                Retorno = True
            Else
                Retorno = False
            End If
            Me.Close()
        Else
            If novalicença = "Equipamento não autorizado." Then
                Retorno = False
                MessageBox.Show("O seu computador não está autorizado," & vbCrLf & _
                                "entre em contato com a Orvalho Sistemas e informe o id de seu computador.", principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Retorno = False
                MessageBox.Show("A Licenca informada é invalida", principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtLicença.Focus()
            End If
            ' After a rejected key the dialog stays open for another try.
            Me.Cursor = Cursors.Default
            Me.TopMost = True
        End If
    End Sub
 
    Public Function GravaLicença() As Object
        ' Set before ShowDialog because the OK handler sends this field to the service.
        txtidMaquina.Text = principal.Info.idmaquina
        Me.ShowDialog()
        Return Retorno
    End Function

    Private Sub txtLicença_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtLicença.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnOk.PerformClick()
        End If
    End Sub
 
End Class
