''' <summary>
''' Shows the tips for one screen. Tips are read from the remote database, the ids of hidden tips
''' are read from the local database, and a 'I' status in valbera_config turns every tip off.
''' </summary>
Public Class frmVoceSabia
    ''' <summary>
    ''' Holds only the tips not marked as hidden, because rows are removed right after each fill.
    ''' </summary>
    Dim dtVcSabia As New DataTable 'pega as dicas
    ''' <summary>
    ''' Position of the shown tip in dtVcSabia, kept between 0 and Rows.Count - 1 by the navigation
    ''' buttons.
    ''' </summary>
    Dim indice As Integer = 0
    ''' <summary>
    ''' Kept so the hide button can reload the list for the same screen.
    ''' </summary>
    Dim nameTela As String = String.Empty 'nome da tela em q esta

    ''' <summary>
    ''' Returns without showing anything when valbera_config has a 'I' row or no tip is left after
    ''' filtering. Otherwise it blocks in ShowDialog until the form closes.
    ''' </summary>
    Public Sub Carregar(ByVal NomeDaTela As String)
        nameTela = NomeDaTela
        Dim dt As New DataTable
        Dim ssql As String = "Select * from valbera_config where statusvcsabia = 'I'"
        Dim adp As New OleDb.OleDbDataAdapter(ssql, principal.ConexãoBD_Cliente.RetConexão)
        adp.Fill(dt)
        If dt.Rows.Count = 0 Then
            ssql = "select * from valbera_vocesabia where tela like ? or tela like '%Todos%'"
            adp = New OleDb.OleDbDataAdapter(ssql, principal.ConexãoBD_Remoto.RetConexão)
            adp.SelectCommand.Parameters.AddWithValue("@tela", "%" & NomeDaTela & "%")
            Try
                adp.Fill(dtVcSabia)
                Try
                    Dim ssql1 As String = String.Empty
                    Dim dt1 As New DataTable

                    Dim i As Integer = 0
                    ' i grows only when a row is kept; after RemoveAt the next row moves into
                    ' position i, so it must be checked without moving on.
                    While dtVcSabia.Rows.Count > i
                        ssql1 = "Select * from valbera_ignorarvcsabia where idvcsabia = " & dtVcSabia.Rows(i).Item("idvcsabia").ToString
                        dt1 = New DataTable
                        AtualizacaoWS.DataAdapter(ssql1, principal.ConexãoBD_Cliente.RetConexão).Fill(dt1)
                        If dt1.Rows.Count = 0 Then
                            i += 1
                            Continue While
                        End If
                        dtVcSabia.Rows.RemoveAt(i)
                    End While
                Catch ex As Exception
                End Try
            Catch ex As Exception
                ' If the remote read fails the list stays empty, and the dialog is not shown.
                dtVcSabia = New DataTable
            End Try
            If dtVcSabia.Rows.Count > 0 Then
                txtDica.Text = dtVcSabia.Rows(indice).Item("dica").ToString
                ' With a single tip, both buttons would only show the same tip again.
                If dtVcSabia.Rows.Count = 1 Then
                    btnProxima.Enabled = False
                    btnAnterior.Enabled = False
                End If
                Me.ShowDialog()
            End If
        End If
    End Sub

    Private Sub btnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        ' Wraps from the first tip to the last, e.g. with 3 tips index 0 becomes 2.
        If indice > 0 Then 'se for maio que zero entao retira 1 do indice
            indice -= 1
            txtDica.Text = dtVcSabia.Rows(indice).Item("dica").ToString
        ElseIf indice = 0 Then
            indice = dtVcSabia.Rows.Count - 1 'indice recebe a q tem mais linhas
            txtDica.Text = dtVcSabia.Rows(indice).Item("dica").ToString
        End If
    End Sub

    Private Sub btnProxima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProxima.Click
        ' Wraps from the last tip back to the first.
        If indice < dtVcSabia.Rows.Count - 1 Then 'se for menor q o numero de linhas -1, pq o indice começa no zero
            indice += 1
            txtDica.Text = dtVcSabia.Rows(indice).Item("dica").ToString
        ElseIf indice = dtVcSabia.Rows.Count - 1 Then
            indice = 0
            txtDica.Text = dtVcSabia.Rows(indice).Item("dica").ToString
        End If
    End Sub

    ''' <summary>
    ''' Despite the name, this handles the button click. It saves the current tip id as hidden, then
    ''' reloads and filters the list exactly as Carregar does so that tip drops out.
    ''' </summary>
    Private Sub chkNãoExibirMais_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNãoExibir.Click
        Try
            'registra no banco local para ele não exibir mais a dica
            Try
                Dim ssql As String = "insert into valbera_ignorarvcsabia values(" & dtVcSabia.Rows(indice).Item("idvcsabia").ToString & ")"
                AtualizacaoWS.Command(ssql, principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
            Catch ex As Exception
            End Try
            Try
                Dim dt2 As New DataTable
                Dim ssql2 As String = "Select * from valbera_config where statusvcsabia = 'I'"
                Dim adp2 As New OleDb.OleDbDataAdapter(ssql2, principal.ConexãoBD_Cliente.RetConexão)
                adp2.Fill(dt2)
                If dt2.Rows.Count = 0 Then
                    Dim ssql As String = "select * from valbera_vocesabia where tela like ? or tela like '%Todos%'"
                    Dim adp As New OleDb.OleDbDataAdapter(ssql, principal.ConexãoBD_Remoto.RetConexão)
                    adp.SelectCommand.Parameters.AddWithValue("@tela", "%" & nameTela & "%")
                    Try
                        ' Clear removes the rows but keeps the columns, so the next Fill reuses
                        ' the same table.
                        dtVcSabia.Clear()
                        adp.Fill(dtVcSabia)
                        Try
                            Dim ssql1 As String = String.Empty
                            Dim dt1 As New DataTable

                            Dim i As Integer = 0
                            While dtVcSabia.Rows.Count > i
                                ssql1 = "Select * from valbera_ignorarvcsabia where idvcsabia = " & dtVcSabia.Rows(i).Item("idvcsabia").ToString
                                dt1 = New DataTable
                                AtualizacaoWS.DataAdapter(ssql1, principal.ConexãoBD_Cliente.RetConexão).Fill(dt1)
                                If dt1.Rows.Count = 0 Then
                                    i += 1
                                    Continue While
                                End If
                                dtVcSabia.Rows.RemoveAt(i)
                            End While
                        Catch ex As Exception
                        End Try
                    Catch ex As Exception
                        dtVcSabia = New DataTable
                    End Try
                    If dtVcSabia.Rows.Count > 0 Then
                        ' Hiding the last tip leaves indice past the end, e.g. 3 tips at index 2
                        ' leave 2 tips, so it goes back to 0. Otherwise the same index now shows
                        ' the tip after the hidden one.
                        If indice > dtVcSabia.Rows.Count - 1 Then
                            indice = 0
                        End If
                        txtDica.Text = dtVcSabia.Rows(indice).Item("dica").ToString
                        If dtVcSabia.Rows.Count = 1 Then
                            btnProxima.Enabled = False
                            btnAnterior.Enabled = False
                        End If
                    Else
                        ' Hiding the only remaining tip closes the dialog.
                        Me.Close() 'se não tem nenhuma dica então fecha
                    End If
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

End Class
