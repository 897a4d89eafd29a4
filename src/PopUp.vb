''' <summary>
''' Shows a pop-up advertisement read from the remote marketing tables. When the form is first
''' shown, it queries active 'PU' campaigns whose date window contains today. It loads the first
''' row's image from the local imagens\pu folder and fills up to three link labels. If no campaign
''' is current, it shows an active 'PU' text message with the form hidden and then closes. A click
''' on the form or the picture closes it, and a clicked link opens only when it is an absolute http
''' or https address.
''' </summary>
Public Class PopUp
    ''' <summary>
    ''' Set only in Shown when the campaign query returns no rows; it selects the text-message path
    ''' instead of the image.
    ''' </summary>
    Dim Sair As Boolean = False
    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub PopUp_Click(sender As Object, e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub

    Private Sub PopUp_Load(sender As Object, e As System.EventArgs) Handles Me.Load


    End Sub

    Private Sub PopUp_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        Dim da As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_licenca", principal.ConexãoBD_Cliente.RetConexão)
        Dim dt As New DataTable
        da.Fill(dt)

        ' Keeps campaigns with status 'A', type 'PU' and a start–end window containing the current
        ' date as the data source evaluates date(); only the first returned row is used below.
        Dim sql As String = "select * from valbera_marketing m,valbera_marketingsppu mpu " & _
                            "where m.cod_marketing = mpu.cod_marketing and m.status = 'A' and m.tipo ='PU' " & _
                            "and date() between m.inicio and m.fim"

        Dim da_marketing As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter(sql, principal.ConexãoBD_Remoto.RetConexão)
        Dim dt_marketing As New DataTable
        Dim X As Double
        Dim Y As Double

        da_marketing.Fill(dt_marketing)
        If dt_marketing.Rows.Count = 0 Then
            Sair = True
        Else
            ' The stored file name passes through funcoes.Criptografa with "D" before being joined
            ' to the folder. If that file is absent, the user is asked to synchronise again and
            ' the handler exits, so the form stays open and is not resized.
            If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\imagens\pu\" & funcoes.Criptografa(dt_marketing.Rows(0)("imagem").ToString, "D")) Then
                MessageBox.Show("Arquivo não localizado. " & My.Computer.FileSystem.CurrentDirectory & "\imagens\pu\" & funcoes.Criptografa(dt_marketing.Rows(0)("imagem").ToString, "D") & ". Faça a sincronização novamente.")
                Exit Sub
            End If
            ' X is half the form width minus half the image width; for example, a 400-wide form
            ' and a 300-wide image give 50.
            X = (Me.Width / 2) - (Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/imagens/pu/" & funcoes.Criptografa(dt_marketing.Rows(0)("imagem").ToString, "D")).Size.Width / 2)
            Y = (Me.Height / 2) + (Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/imagens/pu/" & funcoes.Criptografa(dt_marketing.Rows(0)("imagem").ToString, "D")).Size.Height / 2)


            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\imagens\pu\" & funcoes.Criptografa(dt_marketing.Rows(0)("imagem").ToString, "D")) Then
                PictureBox1.Load(My.Computer.FileSystem.CurrentDirectory & "/imagens/pu/" & funcoes.Criptografa(dt_marketing.Rows(0)("imagem").ToString, "D"))
            Else
                funcoes.Carta_Nautica("AN", "PU", funcoes.Criptografa(dt_marketing.Rows(0)("imagem").ToString, "D"))
            End If
            ' Each link slot is shown only when its text column is non-empty. The whole label text
            ' becomes one link, and its LinkData, taken from the matching http_link column, is
            ' what the click handler reads back as Links(0).
            If dt_marketing.Rows(0)("link1").ToString <> "" Then
                LinkLabel1.Visible = True
                LinkLabel1.Text = funcoes.Criptografa(dt_marketing.Rows(0)("link1").ToString, "D")
                LinkLabel1.Links.Add(0, LinkLabel1.Text.Length)
                Try
                    ' If setting the first target throws, the message is shown and the label stays
                    ' visible with its text.
                    LinkLabel1.Links(0).LinkData = funcoes.Criptografa(dt_marketing.Rows(0)("http_link1").ToString, "D")
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Else
                LinkLabel1.Visible = False
            End If
            If dt_marketing.Rows(0)("link2").ToString <> "" Then
                LinkLabel2.Visible = True
                LinkLabel2.Text = funcoes.Criptografa(dt_marketing.Rows(0)("link2").ToString, "D")
                LinkLabel2.Links.Add(0, LinkLabel2.Text.Length)
                LinkLabel2.Links(0).LinkData = funcoes.Criptografa(dt_marketing.Rows(0)("http_link2").ToString, "D")
            Else
                LinkLabel2.Visible = False
            End If

            If dt_marketing.Rows(0)("link3").ToString <> "" Then
                LinkLabel3.Visible = True
                LinkLabel3.Text = funcoes.Criptografa(dt_marketing.Rows(0)("link3").ToString, "D")
                LinkLabel3.Links.Add(0, LinkLabel3.Text.Length)
                LinkLabel3.Links(0).LinkData = funcoes.Criptografa(dt_marketing.Rows(0)("http_link3").ToString, "D")
            Else
                LinkLabel3.Visible = False
            End If
        End If


        ' This fallback query has no date filter, and only its first message is shown.
        If Sair = True Then

            Dim da_marketinglapu As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select mpu.mensagem from valbera_marketing m,valbera_marketinglapu mpu where m.cod_marketing = mpu.cod_marketing and m.tipo = 'PU' and m.status = 'A'", principal.ConexãoBD_Remoto.RetConexão)
            Dim dt_marketinglapu As New DataTable


            da_marketinglapu.Fill(dt_marketinglapu)

            If dt_marketinglapu.Rows.Count > 0 Then
                Me.Hide()
                MessageBox.Show(dt_marketinglapu.Rows(0)("mensagem").ToString, "Pop Up", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Me.Close()


        End If


        ' The form takes the picture box size plus a margin, so a 300×200 picture gives a 306×250
        ' form; the later centring call decides the final position.
        Me.Width = PictureBox1.Width + 6
        Me.Height = PictureBox1.Height + 50
        Me.CenterToParent()
        Me.CenterToScreen()



    End Sub

    ''' <summary>
    ''' One handler serves all three labels. Because sender is late-bound, Links(0) resolves at run
    ''' time to the clicked label's single link.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked, LinkLabel2.LinkClicked, LinkLabel1.LinkClicked
        funcoes.Carta_Nautica("CL", "PU", sender.Links(0).LinkData)
        Dim alvo As String = Convert.ToString(sender.Links(0).LinkData)
        If EnderecoWeb(alvo) Then
            ' Mono 6.8's Process.Start(url) no longer reaches xdg-open, so the link goes to it directly.
            System.Diagnostics.Process.Start("xdg-open", """" & alvo & """")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only for an absolute URI with the http or https scheme. Relative text, other
    ''' schemes and unparsable strings give False, so nothing is launched.
    ''' </summary>
    Private Shared Function EnderecoWeb(ByVal endereco As String) As Boolean
        Dim destino As Uri = Nothing
        Return Uri.TryCreate(endereco, UriKind.Absolute, destino) AndAlso _
               (destino.Scheme = Uri.UriSchemeHttp OrElse destino.Scheme = Uri.UriSchemeHttps)
    End Function

  
    Private Sub PictureBox1_Click(sender As Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub
End Class
