''' <summary>
''' Reads quantity-tier discounts for one product and company from the valbera_descontoprogressivo
''' table, either to describe them or to compute one. Each public member runs its own parameterized
''' OleDb query over the remote connection from principal, passing the unit price so the database
''' also returns each tier's discount amount as descontor. CarregaDescontos turns the tiers, in
''' ascending quantity, into text lines and shows the form modally. PegaDescontoProgress returns the
''' discount amount for the tier a quantity reaches. ExistemDescontosProgressivos answers "S" or "N"
''' for whether any tier exists, and Escape closes the form.
''' </summary>
Public Class frmDescProgress

    Public Sub CarregaDescontos(ByVal cod_produto As String, ByVal cod_empresa As String, ByVal valor As String)
        Dim v_sql As String
        Dim v_Dsd As DataSet = New DataSet

        ' OleDb parameters are positional, so the AddWithValue calls below must stay in the same
        ' order as the question marks. The first one multiplies the price by the percentage, so
        ' descontor is the money discount per item.
        v_sql = "select cod_produto,  qtd_embvenda,  cod_empresa,  quantidade,  desconto, (? * desconto / 100) as descontor,  status  from valbera_descontoprogressivo where cod_produto = ? and cod_empresa = ? order by quantidade asc"
        Dim v_Dsa As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(v_sql, principal.ConexãoBD_Remoto.RetConexão())
        ' A comma decimal is turned into a dot before Val, so "12,50" becomes 12.5 rather than 12.
        v_Dsa.SelectCommand.Parameters.AddWithValue("@valor", Val(valor.Replace(",", ".")))
        v_Dsa.SelectCommand.Parameters.AddWithValue("@cod_produto", Val(cod_produto))
        v_Dsa.SelectCommand.Parameters.AddWithValue("@cod_empresa", Val(cod_empresa))
        Try
            v_Dsa.Fill(v_Dsd)
        Catch ex As Exception
            ' If the query fails, the form is never shown and the caller gets no signal.
            Exit Sub
        End Try

        If v_Dsd.Tables(0).Rows.Count > 0 Then

            Dim Stxt As String = String.Empty
            Dim SrowAnt, SrowAtu As DataRow

            ' Each step compares a tier with the one before it, so a single row is described
            ' after the loop.
            For i As Integer = 1 To v_Dsd.Tables(0).Rows.Count - 1

                SrowAnt = v_Dsd.Tables(0).Rows(i - 1)
                SrowAtu = v_Dsd.Tables(0).Rows(i)


                ' Pairs whose previous tier is 0 and that are not the last pair add no text. For
                ' tiers 5, 10 and 20, i=1 gives "5 to 9" at tier 5's rate, and i=2 gives "10 to
                ' 19" and then "above 20".
                If SrowAnt("quantidade").ToString = 0 And SrowAtu("quantidade").ToString > 0 And i = v_Dsd.Tables(0).Rows.Count - 1 Then

                    If Stxt <> String.Empty Then
                        Stxt = Stxt & ControlChars.CrLf
                    End If

                    ' The zero-quantity tier itself gets no line. Only the tier above it is
                    ' described, and this happens only when it is the last tier.
                    Stxt += "Comprando acima de " & SrowAtu("quantidade").ToString & " itens vc terá " & SrowAtu("desconto") & "% (R$ " & FormatNumber(SrowAtu("descontor"), 2).ToString & ") de desconto por item."
                ElseIf SrowAnt("quantidade").ToString > 0 And SrowAtu("quantidade").ToString > 0 And i < v_Dsd.Tables(0).Rows.Count - 1 Then

                    If Stxt <> String.Empty Then
                        Stxt = Stxt & ControlChars.CrLf
                    End If

                    ' Each range runs from the earlier tier's quantity up to one less than the
                    ' next tier's quantity, at the earlier tier's rate.
                    Stxt += "Comprando de " & SrowAnt("quantidade").ToString & " até " & SrowAtu("quantidade") - 1 & " itens vc terá " & SrowAnt("desconto") & "% (R$ " & FormatNumber(SrowAnt("descontor"), 2).ToString & ") de desconto por item."
                ElseIf SrowAnt("quantidade").ToString > 0 And SrowAtu("quantidade").ToString > 0 And i = v_Dsd.Tables(0).Rows.Count - 1 Then

                    If Stxt <> String.Empty Then
                        Stxt = Stxt & ControlChars.CrLf
                    End If

                    Stxt += "Comprando de " & SrowAnt("quantidade").ToString & " até " & SrowAtu("quantidade") - 1 & " itens vc terá " & SrowAnt("desconto") & "% (R$ " & FormatNumber(SrowAnt("descontor"), 2).ToString & ") de desconto por item."

                    If Stxt <> String.Empty Then
                        Stxt = Stxt & ControlChars.CrLf
                    End If

                    ' The final tier has no upper bound, so it is described as "above" its
                    ' quantity.
                    Stxt += "Comprando acima de " & SrowAtu("quantidade").ToString & " itens vc terá " & SrowAtu("desconto") & "% (R$ " & FormatNumber(SrowAtu("descontor"), 2).ToString & ") de desconto por item."

                End If

            Next

            ' The loop never runs for a single row, so this builds the text directly instead.
            If v_Dsd.Tables(0).Rows.Count = 1 Then
                SrowAtu = v_Dsd.Tables(0).Rows(0)
                Stxt = "Comprando acima de " & SrowAtu("quantidade").ToString & " itens vc terá " & SrowAtu("desconto") & "% (R$ " & FormatNumber(SrowAtu("descontor"), 2).ToString & ") de desconto por item."
            End If

            txtDescrição.Text = Stxt

            ' The dialog opens only when at least one tier exists.
            Me.ShowDialog()
        End If
    End Sub

    Public Function PegaDescontoProgress(ByVal cod_produto As String, ByVal cod_empresa As String, ByVal valor As String, ByVal qtd As String)
        principal.RestauraIdiomadoAPP2()
        Dim desc As Double = 0
        Dim v_sql As String
        Dim v_Dsd As DataSet = New DataSet

        'quando o desconto progressivo é igual a 0 ele continua ok 
        v_sql = "select cod_produto,  qtd_embvenda,  cod_empresa,  quantidade,  desconto, (? * desconto / 100) as descontor,  status  from valbera_descontoprogressivo where cod_produto = ? and cod_empresa = ? and  quantidade <= ? order by quantidade desc"
        Dim v_Dsa As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(v_sql, principal.ConexãoBD_Remoto.RetConexão())
        v_Dsa.SelectCommand.Parameters.AddWithValue("@valor", Val(valor.Replace(",", ".")))
        v_Dsa.SelectCommand.Parameters.AddWithValue("@cod_produto", Val(cod_produto))
        v_Dsa.SelectCommand.Parameters.AddWithValue("@cod_empresa", Val(cod_empresa))
        v_Dsa.SelectCommand.Parameters.AddWithValue("@qtd", Val(qtd))
        Try
            v_Dsa.Fill(v_Dsd)
        Catch ex As Exception
            ' A failed query counts as no discount.
            Return desc
        End Try

        If v_Dsd.Tables(0).Rows.Count > 0 Then

            Dim vv As String = v_Dsd.Tables(0).Rows(0).Item("desconto").ToString

            ' A zero percentage leaves desc at 0, the same as when no tier matches.
            If vv = 0 Then

            Else
                ' The amount is worked out here from valor and the percentage, not taken from the
                ' query's descontor column. For example, a price of 20 with 10% gives 2.
                desc = CDbl(valor) * CDbl(vv) / 100
            End If
        End If

        Return desc
    End Function

    Public Function ExistemDescontosProgressivos(ByVal cod_produto As String, ByVal cod_empresa As String, ByVal valor As String)
        Dim v_sql As String
        Dim v_Dsd As DataSet = New DataSet

        v_sql = "select cod_produto,  qtd_embvenda,  cod_empresa,  quantidade,  desconto, (? * desconto / 100) as descontor,  status  from valbera_descontoprogressivo where cod_produto = ? and cod_empresa = ? order by quantidade asc"
        Dim v_Dsa As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(v_sql, principal.ConexãoBD_Remoto.RetConexão())
        v_Dsa.SelectCommand.Parameters.AddWithValue("@valor", Val(valor.Replace(",", ".")))
        v_Dsa.SelectCommand.Parameters.AddWithValue("@cod_produto", Val(cod_produto))
        v_Dsa.SelectCommand.Parameters.AddWithValue("@cod_empresa", Val(cod_empresa))
        Try
            v_Dsa.Fill(v_Dsd)
        Catch ex As Exception
            ' A query failure is reported the same way as having no tiers.
            Return "N"
        End Try

        If v_Dsd.Tables(0).Rows.Count > 0 Then
            Return "S"
        Else
            Return "N"
        End If
    End Function

    Private Sub frmDescProgress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


End Class
