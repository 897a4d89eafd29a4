''' <summary>
''' Finds and shows combined-purchase promotions stored in the valbera_casadinha tables of the
''' remote database. A promotion links buy items (valbera_casadinhapro) to reward items
''' (valbera_casadinhapre). It is limited to certain companies and segments and, unless open to all,
''' to listed customers. ExisteCasadinhas decides whether a product qualifies for a customer and
''' hands back the promotion code through its ByRef argument; CarregaCasadinhas then takes that
''' product and code, reads the promotion's type and item lists, fills the two grids and labels, and
''' opens this form modally. ExisteCasadinhasBKP reaches a similar decision in several separate
''' queries and does not consult the customer block flag.
''' </summary>
Public Class frmCasadinha


    ''' <summary>
    ''' Returns True and sets Cod_bonif when the customer is not blocked and the product is a buy
    ''' item of a promotion valid for the given company and segment. A customer whose
    ''' valbera_cliente row has bloqbonifprod = 'S' gets False, and Cod_bonif is left as passed in.
    ''' </summary>
    Public Function ExisteCasadinhas(ByVal Cod_produto As String, ByVal Cod_empresa As String, ByVal Cod_seguimento As String, ByRef Cod_bonif As String, ByVal Cod_Cliente As String) As Boolean
        Dim ExisteCasadinha As Boolean = False

        ' Stays empty if the block query fails, because the Catch discards the error, so a failed
        ' lookup treats the customer as not blocked.
        Dim dtteste As New DataTable
        Try
            Dim cmdtemp As String = "select c.bloqbonifprod from valbera_cliente c where c.cod_cliente = @cod_cliente and c.bloqbonifprod = 'S'"
            Dim datemp As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter(cmdtemp, principal.ConexãoBD_Remoto.RetConexão)
            datemp.SelectCommand.Parameters.AddWithValue("@cod_cliente", Cod_Cliente)
            datemp.Fill(dtteste)
        Catch ex As Exception

        End Try

        If dtteste.Rows.Count = 0 Then
            Dim dsbonif As New DataSet
            ' A promotion matches only if it also has at least one reward item whose product and
            ' packaging exist in valbera_prodembalagem and valbera_produtos. tp_cliente 'T' opens it to
            ' every customer. Any other value requires a valbera_casadinhacli row for @cod_cliente.
            Dim cmdstr As String = "select pro.*" & vbCrLf & _
                  "  from valbera_casadinha        c," & vbCrLf & _
                  "       valbera_casadinhaempresa e," & vbCrLf & _
                  "       valbera_casadinhapro     pro," & vbCrLf & _
                  "       valbera_casadinhapre     pre," & vbCrLf & _
                  "       valbera_produtos         pr," & vbCrLf & _
                  "       valbera_prodembalagem    pe" & vbCrLf & _
                  " Where c.cod_bonif = pro.cod_bonif" & vbCrLf & _
                  "   and pre.cod_produto = pe.cod_produto" & vbCrLf & _
                  "   And pre.qtd_embvenda = pe.qtd_embvenda" & vbCrLf & _
                  "   And pe.cod_produto = pr.cod_produto" & vbCrLf & _
                  "   and pre.cod_bonif = pro.cod_bonif" & vbCrLf & _
                  "   and e.cod_bonif = pro.cod_bonif" & vbCrLf & _
                  "   And pro.cod_produto = @cod_produto" & vbCrLf & _
                  "   And e.Cod_empresa = @cod_empresa" & vbCrLf & _
                  "   and e.cod_segmento = @cod_segmento" & vbCrLf & _
                  "   and (c.tp_cliente = 'T' or exists (select * from valbera_casadinhacli where cod_bonif = c.cod_bonif and cod_cliente = @cod_cliente ))"
            dsbonif.Tables.Add("CasadinhaProInfo")
            Dim dabonif = AtualizacaoWS.DataAdapter(cmdstr, principal.ConexãoBD_Remoto.RetConexão)
            ' Parameters are added in the order their placeholders appear in the SQL; OleDb
            ' matches them by position, so keep both in step when editing the query.
            dabonif.SelectCommand.Parameters.AddWithValue("@cod_produto", Cod_produto)
            dabonif.SelectCommand.Parameters.AddWithValue("@cod_empresa", Cod_empresa)
            dabonif.SelectCommand.Parameters.AddWithValue("@cod_segmento", Cod_seguimento)
            dabonif.SelectCommand.Parameters.AddWithValue("@cod_cliente", Cod_Cliente)
            dabonif.Fill(dsbonif.Tables("CasadinhaProInfo"))

            If dsbonif.Tables("CasadinhaProInfo").Rows.Count > 0 Then
                ' When several promotions match, only the first returned row is used; the query
                ' has no ORDER BY, so the database decides which one comes first.
                Cod_bonif = dsbonif.Tables("CasadinhaProInfo").Rows(0)("cod_bonif").ToString
                ExisteCasadinha = True
            Else
                ExisteCasadinha = False
            End If
        End If
        Return ExisteCasadinha
    End Function

    ''' <summary>
    ''' Decides the same question in steps: count the matching rows, take the first promotion code,
    ''' read its tp_cliente, and for 'S' require a valbera_casadinhacli row for the customer. It
    ''' neither checks the valbera_cliente block flag nor joins valbera_casadinha in the main query.
    ''' </summary>
    Public Function ExisteCasadinhasBKP(ByVal Cod_produto As String, ByVal Cod_empresa As String, ByVal Cod_seguimento As String, ByRef Cod_bonif As String, ByVal Cod_Cliente As String) As Boolean
        Dim ExisteCasadinha As Boolean = False
        Dim dsbonif As New DataSet
        ' The count and the row query share the same joins and filters, so a count above zero
        ' means CasadinhaProInfo has a Rows(0) to read.
        Dim cmdstr As String = "select count(*) as qtde from valbera_casadinhaempresa e, valbera_casadinhapro pro, valbera_casadinhapre pre, valbera_produtos pr, valbera_prodembalagem pe Where pre.cod_produto = pe.cod_produto And pre.qtd_embvenda = pe.qtd_embvenda And pe.cod_produto = pr.cod_produto and pre.cod_bonif = pro.cod_bonif and e.cod_bonif = pro.cod_bonif And pro.cod_produto = @cod_produto And e.Cod_empresa = @cod_empresa and e.cod_segmento = @cod_segmento"
        Dim cmdstrinfo As String = "select pro.* from valbera_casadinhaempresa e, valbera_casadinhapro pro, valbera_casadinhapre pre, valbera_produtos pr, valbera_prodembalagem pe Where pre.cod_produto = pe.cod_produto And pre.qtd_embvenda = pe.qtd_embvenda And pe.cod_produto = pr.cod_produto and pre.cod_bonif = pro.cod_bonif and e.cod_bonif = pro.cod_bonif And pro.cod_produto = @cod_produto And e.Cod_empresa = @cod_empresa and e.cod_segmento = @cod_segmento"
        dsbonif.Tables.Add("CasadinhaPro")
        dsbonif.Tables.Add("CasadinhaProInfo")

        Dim dabonif = AtualizacaoWS.DataAdapter(cmdstr, principal.ConexãoBD_Remoto.RetConexão)
        dabonif.SelectCommand.Parameters.AddWithValue("@cod_produto", Cod_produto)
        dabonif.SelectCommand.Parameters.AddWithValue("@cod_empresa", Cod_empresa)
        dabonif.SelectCommand.Parameters.AddWithValue("@cod_segmento", Cod_seguimento)
        dabonif.Fill(dsbonif.Tables("CasadinhaPro"))
        Dim dabonifinfo = AtualizacaoWS.DataAdapter(cmdstrinfo, principal.ConexãoBD_Remoto.RetConexão)
        dabonifinfo.SelectCommand.Parameters.AddWithValue("@cod_produto", Cod_produto)
        dabonifinfo.SelectCommand.Parameters.AddWithValue("@cod_empresa", Cod_empresa)
        dabonifinfo.SelectCommand.Parameters.AddWithValue("@cod_segmento", Cod_seguimento)
        dabonifinfo.Fill(dsbonif.Tables("CasadinhaProInfo"))
        ' count(*) always yields exactly one row, so this Rows(0) exists even when nothing
        ' matches.
        If CType(dsbonif.Tables("CasadinhaPro").Rows(0)("qtde").ToString, Double) > 0 Then
            Cod_bonif = dsbonif.Tables("CasadinhaProInfo").Rows(0)("cod_bonif").ToString
            Dim cmdTipoSql = AtualizacaoWS.Command("select tp_cliente from valbera_casadinha where cod_bonif = @cod_bonif", principal.ConexãoBD_Remoto.RetConexão)
            cmdTipoSql.Parameters.AddWithValue("@cod_bonif", Cod_bonif)
            Dim cmdTipo As String = cmdTipoSql.ExecuteScalar
            ' Any tp_cliente other than 'T' or 'S' leaves the result False while Cod_bonif keeps
            ' the code read above; only the 'S' branch clears it when the customer is not listed.
            If cmdTipo = "T" Then
                ExisteCasadinha = True
            ElseIf cmdTipo = "S" Then
                Dim cmdCli = AtualizacaoWS.Command("select count(*) as qtd from valbera_casadinhacli where cod_bonif = @cod_bonif and cod_cliente = @cod_cliente", principal.ConexãoBD_Remoto.RetConexão)
                cmdCli.Parameters.AddWithValue("@cod_bonif", Cod_bonif)
                cmdCli.Parameters.AddWithValue("@cod_cliente", Cod_Cliente)
                Dim qtd_cli As String = cmdCli.ExecuteScalar
                ' Example: a customer listed once for this promotion gives qtd_cli "1", which
                ' converts to 1 and returns True.
                If CType(qtd_cli, Double) > 0 Then
                    ExisteCasadinha = True
                Else
                    ExisteCasadinha = False
                    Cod_bonif = ""
                End If
            End If
        Else
            ExisteCasadinha = False
        End If
        Return ExisteCasadinha
    End Function

    ''' <summary>
    ''' Fills the form for promotion cod_bonif as seen from product Cod_produto and shows it
    ''' modally. The form opens only when the promotion has at least one buy item and one reward
    ''' item whose product and packaging both resolve.
    ''' </summary>
    Public Sub CarregaCasadinhas(ByVal Cod_produto As String, ByVal cod_bonif As String)
        Dim dsbonif As New DataSet
        dsbonif.Tables.Add("Casadinha")
        dsbonif.Tables.Add("CasadinhaPro")
        dsbonif.Tables.Add("CasadinhaProInfo")
        dsbonif.Tables.Add("CasadinhaPre")

        Dim cmdstpro As String = "select * from valbera_casadinha where cod_bonif = @cod_bonif"
        Dim cmdstrinfo As String = "select pro.*, pr.descricao from valbera_casadinhapro pro, valbera_produtos pr, valbera_prodembalagem pe Where pro.cod_produto = pe.cod_produto And pro.qtd_embvenda = pe.qtd_embvenda And pe.cod_produto = pr.cod_produto And pro.cod_produto = @cod_produto And pro.cod_bonif = @cod_bonif"

        Dim dabonifpro = AtualizacaoWS.DataAdapter(cmdstpro, principal.ConexãoBD_Remoto.RetConexão)
        dabonifpro.SelectCommand.Parameters.AddWithValue("@cod_bonif", cod_bonif)
        dabonifpro.Fill(dsbonif.Tables("Casadinha"))
        Dim dabonifinfo = AtualizacaoWS.DataAdapter(cmdstrinfo, principal.ConexãoBD_Remoto.RetConexão)
        dabonifinfo.SelectCommand.Parameters.AddWithValue("@cod_produto", Cod_produto)
        dabonifinfo.SelectCommand.Parameters.AddWithValue("@cod_bonif", cod_bonif)
        dabonifinfo.Fill(dsbonif.Tables("CasadinhaProInfo"))
        ' Both Rows(0) reads throw when cod_bonif has no valbera_casadinha row, or when Cod_produto
        ' has no buy row with a matching packaging in that promotion. Call this only after
        ' ExisteCasadinhas has returned True for the same product.
        Dim tipo As String = dsbonif.Tables("Casadinha").Rows(0)("tipo").ToString
        ' valor comes from the buy row of Cod_produto and appears only in the texts for the
        ' amount-based types U, V, X and Z, formatted as currency with two decimals.
        Dim valor As String = dsbonif.Tables("CasadinhaProInfo").Rows(0)("valor").ToString
        Dim quantidade As Integer = CType(dsbonif.Tables("CasadinhaProInfo").Rows(0)("quantidade").ToString, Integer)
        Dim multiplo As Boolean
        ' Only the exact text "V" sets multiplo; any other value gives False.
        If dsbonif.Tables("CasadinhaProInfo").Rows(0)("multiplo").ToString = "V" Then
            multiplo = True
        Else
            multiplo = False
        End If

        ' Unlike the earlier query, this lists every buy item of the promotion, not just
        ' Cod_produto, with its description and packaging for the grid.
        Dim cmdstrpro As String = "select pro.cod_produto, pr.descricao, pe.qtd_embvenda, pro.quantidade from valbera_casadinhapro pro, valbera_produtos pr, valbera_prodembalagem pe Where pro.cod_produto = pe.cod_produto And pro.qtd_embvenda = pe.qtd_embvenda And pe.cod_produto = pr.cod_produto And pro.cod_bonif = @cod_bonif"
        Dim dabonifpro2 = AtualizacaoWS.DataAdapter(cmdstrpro, principal.ConexãoBD_Remoto.RetConexão)
        dabonifpro2.SelectCommand.Parameters.AddWithValue("@cod_bonif", cod_bonif)
        dabonifpro2.Fill(dsbonif.Tables("CasadinhaPro"))
        ' With no buy items the form is closed without having been shown; with buy items but no
        ' reward items the method returns and the form is never shown.
        If dsbonif.Tables("CasadinhaPro").Rows.Count > 0 Then
            Dim cmdstrpre As String = "select pre.cod_produto, pr.descricao, pe.qtd_embvenda, pre.quantidade from valbera_casadinhapre pre, valbera_produtos pr, valbera_prodembalagem pe Where pre.cod_produto = pe.cod_produto And pre.qtd_embvenda = pe.qtd_embvenda And pe.cod_produto = pr.cod_produto And pre.cod_bonif = @cod_bonif"
            Dim dabonifpre = AtualizacaoWS.DataAdapter(cmdstrpre, principal.ConexãoBD_Remoto.RetConexão)
            dabonifpre.SelectCommand.Parameters.AddWithValue("@cod_bonif", cod_bonif)
            dabonifpre.Fill(dsbonif.Tables("CasadinhaPre"))
            If dsbonif.Tables("CasadinhaPre").Rows.Count > 0 Then

                dtgvCasadinhaPro.DataSource = dsbonif.Tables("CasadinhaPro")
                dtgvCasadinhaPre.DataSource = dsbonif.Tables("CasadinhaPre")
                ' tipo picks the sentence above the buy grid. Q and R grant the reward each time
                ' any or all of the items are bought, S and T grant it once, U and V grant it per
                ' amount spent, and X and Z grant it once on reaching an amount. In each pair the
                ' first letter means any item and the second all items. Every branch shows the
                ' quantity column.
                If tipo = "Q" Then
                    lblInformativoPro.Text = "A cada vez que você comprar qualquer um dos itens abaixo nas quantidades especificadas."
                    dtgvCasadinhaPro.Columns(quantidadepro.Name).Visible = True

                ElseIf tipo = "R" Then
                    lblInformativoPro.Text = "A cada vez que você comprar todos os itens abaixo nas quantidades especificadas."
                    dtgvCasadinhaPro.Columns(quantidadepro.Name).Visible = True

                ElseIf tipo = "S" Then
                    lblInformativoPro.Text = "Na compra de qualquer um dos itens abaixo na quantidade especificada."
                    dtgvCasadinhaPro.Columns(quantidadepro.Name).Visible = True

                ElseIf tipo = "T" Then
                    lblInformativoPro.Text = "Na compra de todos os itens abaixo nas quantidades especificadas."
                    dtgvCasadinhaPro.Columns(quantidadepro.Name).Visible = True

                ElseIf tipo = "U" Then
                    lblInformativoPro.Text = "A cada " & FormatCurrency(valor, 2) & " que você comprar de qualquer um dos itens abaixo"
                    dtgvCasadinhaPro.Columns(quantidadepro.Name).Visible = True

                ElseIf tipo = "V" Then
                    lblInformativoPro.Text = "A cada " & FormatCurrency(valor, 2) & " que você comprar de todos os itens abaixo"
                    dtgvCasadinhaPro.Columns(quantidadepro.Name).Visible = True

                ElseIf tipo = "X" Then
                    lblInformativoPro.Text = "Ao comprar " & FormatCurrency(valor, 2) & " de qualquer um dos itens abaixo"
                    dtgvCasadinhaPro.Columns(quantidadepro.Name).Visible = True

                ElseIf tipo = "Z" Then
                    lblInformativoPro.Text = "Ao comprar " & FormatCurrency(valor, 2) & " de todos os itens abaixo"
                    dtgvCasadinhaPro.Columns(quantidadepro.Name).Visible = True

                Else
                    ' An unknown or empty tipo falls back to the same text as T.
                    lblInformativoPro.Text = "Na compra de todos os itens abaixo nas quantidades especificadas."
                    dtgvCasadinhaPro.Columns(quantidadepro.Name).Visible = True

                End If

                ' Exactly one reward row gets the singular wording; two or more get the plural.
                If dsbonif.Tables("CasadinhaPre").Rows.Count = 1 Then
                    lblInformativoPre.Text = "Você ganha este item:"
                Else
                    lblInformativoPre.Text = "Você ganha estes itens:"
                End If
                ' ShowDialog blocks until the form closes, so the caller resumes only after the
                ' user dismisses it.
                Me.ShowDialog()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub frmCasadinha_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Closing on Escape ends the modal ShowDialog call made in CarregaCasadinhas.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmCasadinha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each load creates a fresh frmVoceSabia and calls Carregar with this form's Name; no
        ' reference to it is kept here.
        Dim frmtemp As New frmVoceSabia
        frmtemp.Carregar(Me.Name)
    End Sub
End Class
