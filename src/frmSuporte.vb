''' <summary>
''' Opens a support request with the user's message and, optionally, compressed copies of the client
''' database and error logs. AbreChamado first asks the web service to register the request. If it
''' answers "OK", the archives are uploaded by FTP to the web service's host; otherwise the message
''' and archives are emailed. While this runs, the wait cursor acts as a busy flag that the closing
''' handler checks.
''' </summary>
Public Class frmSuporte

    Private Sub btnEnviar_Click(sender As System.Object, e As System.EventArgs) Handles btnEnviar.Click
        ' AbreChamado resets the cursor before it returns normally, so this Close is not cancelled
        ' by the closing handler.
        AbreChamado()
        Me.Close()
    End Sub

    Public Sub AbreChamado()

        ' This is set first because FormClosing treats the wait cursor as busy and cancels any
        ' close until it is reset.
        Me.Cursor = Cursors.WaitCursor


        Dim cdb As String = System.IO.Directory.GetCurrentDirectory() & "\DB_Cliente.mdb"
        Dim czcdb As String = System.IO.Directory.GetCurrentDirectory() & "\DB_Cliente.7z"
        Dim clog As String = System.IO.Directory.GetCurrentDirectory() & "\Erros.log"
        Dim clogzip As String = System.IO.Directory.GetCurrentDirectory() & "\erros.7z"
        ' The HTML log is found by today's date in day-month-year form, and its archive is written
        ' to the working directory under the same date name.
        Dim cloghtml As String = System.IO.Directory.GetCurrentDirectory() & "\log\" & Date.Now.ToString("dd-MM-yyyy") & ".html"
        Dim cloghtmlzip As String = System.IO.Directory.GetCurrentDirectory() & "\" & Date.Now.ToString("dd-MM-yyyy") & ".7z"
        Dim Servidorupload_OK As Boolean = False

        Try
            ' Only an exact "OK" reply selects the FTP path. Any other reply, or an exception from
            ' this call, leaves the flag False and leads to the email path.
            If WS.SolicitarSuporte(Licenca, Info.idmaquina, txtMenssagem.Text) = "OK" Then

                Servidorupload_OK = True

                Dim Ftpadress As String
                Dim uriServidor As New Uri(WS.Url)
                ' Uploads go to the web service's own host, on port 7070, in the suporte folder,
                ' with the Licenca value as a prefix: a Licenca of L1 gives L1_db.7z.
                Ftpadress = "ftp://" & uriServidor.Host.ToString & ":7070/suporte/"

                Dim erro As String

                If chkBase.Checked = True And IO.File.Exists(cdb) = True Then
                    ' The connection is closed while the database file is compressed and reopened
                    ' right after.
                    ConexãoBD_Cliente.FechaConexao()
                    Compactar(czcdb, cdb)
                    ConexãoBD_Cliente.Conecta(utlconexaoOle.Banco_Conectar.DB_Cliente)
                    ' Only this upload decides the outcome: a failed database upload clears the
                    ' flag and sends the request down the email path, while the log uploads'
                    ' results are not checked.
                    If EnviaArquivo(czcdb, Ftpadress & Licenca & "_db.7z", erro) = True Then
                    Else
                        Servidorupload_OK = False
                    End If
                End If

                If chkLog.Checked = True And IO.File.Exists(clog) = True Then
                    Compactar(clogzip, clog)
                    EnviaArquivo(clogzip, Ftpadress & Licenca & "_log.7z", erro)

                    Compactar(cloghtmlzip, cloghtml)
                    EnviaArquivo(cloghtmlzip, Ftpadress & Licenca & "_logHtml.7z", erro)
                End If
            End If
        Catch ex As Exception
        End Try

        If Servidorupload_OK Then
            Try : IO.File.Delete(czcdb) : Catch : End Try
            Try : IO.File.Delete(clogzip) : Catch : End Try
            Try : IO.File.Delete(cloghtmlzip) : Catch : End Try
            ' The cursor is reset before Close, otherwise the closing handler would cancel it.
            Me.Cursor = Cursors.Default
            Me.Close()
            MessageBox.Show("Chamado iniciado com sucesso, em breve um analista de suporte entrará em contato com você.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            Dim Anexo, Paraemail, De_email, Responder_email,
                Senha_email, Assunto, Smtp, Mensagem, Bcc As String : Anexo = String.Empty
            Paraemail = "suporte@mail.example"
            De_email = "remetente@mail.example" : Responder_email = De_email
            Senha_email = "<SMTP_PASSWORD>"
            Bcc = "copia@mail.example"
            Assunto = "Suporte | " & Licenca & " | " & Info.idmaquina : Smtp = "smtp.mail.example"

            'Compoe a mensagem

            Mensagem = ""
            ' The body is HTML: the licence details returned by the web service, then the version,
            ' then the user's text.
            Mensagem = WS.PegainfoLicenca(Licenca, Info.idmaquina).ToString
            Mensagem += vbNewLine & "<FONT FACE=""Arial"" COLOR=""#0000AA""><b>Versão:</b></FONT> " & Info.VersãoPE & "<br>"
            Mensagem += vbNewLine & vbNewLine & "<br><br><b>Menssagem do usuario:</b> <br>" & vbNewLine & txtMenssagem.Text

            MessageBox.Show("Este processo pode demorar alguns minutos, por favor aguarde até que a mensagem de termino seja exibida.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)

            If chkBase.Checked = True And IO.File.Exists(cdb) = True Then
                ConexãoBD_Cliente.FechaConexao()
                Compactar(czcdb, cdb)
                ConexãoBD_Cliente.Conecta(utlconexaoOle.Banco_Conectar.DB_Cliente)
                ' Anexo is a semicolon-separated list; with both boxes checked it ends as the
                ' database, error-log and HTML-log archives, in that order.
                If Anexo = String.Empty Then : Anexo = czcdb
                Else : Anexo = Anexo & ";" & czcdb : End If
            End If

            If chkLog.Checked = True And IO.File.Exists(clog) = True Then
                Compactar(clogzip, clog)
                If Not Anexo = String.Empty Then : Anexo = Anexo & ";" & clogzip
                Else : Anexo = clogzip : End If

                Compactar(cloghtmlzip, cloghtml)
                If Not Anexo = String.Empty Then : Anexo = Anexo & ";" & cloghtmlzip
                Else : Anexo = cloghtmlzip : End If
            End If


            ' Archives are deleted only when sending succeeds, so after a failure they stay in the
            ' working directory.
            Try : Enviar_Email(Mensagem, Assunto, Responder_email, Senha_email, Smtp, De_email, Paraemail, Anexo, Bcc, False, 587, System.Net.Mail.MailPriority.Normal)
                MessageBox.Show("Menssagem enviada com sucesso", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Cursor = Cursors.Default

                Try : IO.File.Delete(czcdb) : Catch : End Try
                Try : IO.File.Delete(clogzip) : Catch : End Try
                Try : IO.File.Delete(cloghtmlzip) : Catch : End Try

            Catch ex As Exception
                ' The inner exception's text, when present, is appended after a colon.
                MessageBox.Show(ex.Message & If(ex.InnerException IsNot Nothing, ": " & ex.InnerException.Message, ""), NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnFechar_Click(sender As System.Object, e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub frmSuporte_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A close attempted during a send is refused until AbreChamado restores the default
        ' cursor.
        If Me.Cursor = Cursors.WaitCursor Then
            e.Cancel = True
            MessageBox.Show("Enviando informações para o suporte, por favor aguarde", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub frmSuporte_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F2 and F12 click the send and close buttons, so they run the same handlers.
        If e.KeyCode = Keys.F2 Then
            btnEnviar.PerformClick()
        ElseIf e.KeyCode = Keys.F12 Then
            btnFechar.PerformClick()
        End If
    End Sub

    Private Sub frmSuporte_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim Frm As New frmVoceSabia
        Frm.Carregar(Me.Name)
    End Sub
End Class
