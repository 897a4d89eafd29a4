' Main menu form that sends the user to configuration, sync, open titles, support, release notes,
' order entry and order management. Order entry and order management are gated by a date check.
' Each one reads tempodamaquina from valbera_licenca and requires it to fall on today's calendar
' day, offering a sync and then rechecking. After a sync, the tmRetorno timer runs only when
' pedidotransmitir is true, and each tick polls order returns while a connection test passes.
' Function keys F1, F4, F5, F6 and F12 fire the matching toolbar buttons.
Imports System.Data.SqlServerCe

Public Class frmprincipal
    ''' <summary>
    ''' Flipped on every call of wbfundo_DocumentCompleted, so successive calls alternate between
    ''' setting it True and setting it False.
    ''' </summary>
    Dim Processar As Boolean = False
    ''' <summary>
    ''' Closes the main form; F12 reaches this handler through PerformClick in the KeyDown handler.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub
    Private Sub btnConfigurações_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfigurações.Click
        Dim frmconfiguração As New configuracao
        frmconfiguração.ShowDialog()
    End Sub

    ''' <summary>
    ''' The form is hidden and a wait cursor is shown while the sync runs. The form is restored
    ''' afterwards, and the version check runs last, after the form is visible again.
    ''' </summary>
    Private Sub btnSincronizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSincronizar.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Me.Visible = False

        Dim frmsinc As New Sincronizacao
        frmsinc.IniciaSincronizacao()
        ' The return-polling timer is switched on or off to match pedidotransmitir as it stands
        ' after the sync.
        tmRetorno.Enabled = pedidotransmitir
        funcoes.Marketing_Lateral_Fundo(True)
        Me.Visible = True
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        Dim frmver As New Versao
        frmver.AtualizaVersão()
    End Sub

    ''' <summary>
    ''' Closes the splash first, then fills the status labels, runs the version check, loads the
    ''' side and background marketing, and finally loads the frmVoceSabia content for this form's
    ''' name.
    ''' </summary>
    Private Sub frmprincipal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        SplashPrincipal.Fechar()

        'Exibição das configurações atuais desta maquina.
        lblVersão.Text = "Versão: " & My.Application.Info.Version.ToString
        lblIDmaquina.Text = "Id da Maquina: " & Info.idmaquina
        LblLicença.Text = " Licença Ativa: " & Licenca


        'Verifica se esta nescessário atualizar a Interface (Logomarca e Local de acesso Web)
        Dim frmver As New Versao
        frmver.AtualizaVersão()

        'Verifica a marketing na parte lateral e Fundo

        funcoes.Marketing_Lateral_Fundo(True)

        Dim VsS As New frmVoceSabia
        VsS.Carregar(Me.Name)

    End Sub

    ''' <summary>
    ''' Any of the four radio buttons is unchecked as soon as it changes, so none stays selected;
    ''' sender is used late-bound.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged
        sender.checked = False
    End Sub

    Private Sub wbfundo_DocumentCompleted(sender As Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        If Processar Then
            Processar = False
            Exit Sub
        Else
            Processar = True
        End If

    End Sub

    ''' <summary>
    ''' Gate: the first row of valbera_licenca must hold today's date. If it does not, the user may
    ''' sync; declining, or a sync that still leaves an old date, aborts before any order form
    ''' opens.
    ''' </summary>
    Private Sub DigitarPedidosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitarPedidosToolStripMenuItem.Click

        'Antes de qualquer outra coisa, verifica se a base de dados possui informações validas dos dados.

        Dim vdtaux As New DataTable


        ' Assumes the table returns at least one row. Only the short-date text is compared, so the
        ' time of day is ignored; a value from yesterday at any hour triggers the prompt.
        Call AtualizacaoWS.DataAdapter("select tempodamaquina from valbera_licenca", ConexãoBD_Cliente.RetConexão).Fill(vdtaux)


        If Not CDate(vdtaux.Rows(0).Item(0).tostring).ToShortDateString = DateTime.Now.ToShortDateString Then



            If Windows.Forms.MessageBox.Show("Suas informações estão desatualizadas." & vbNewLine & _
                "Deseja Atualizar agora?", NomedoPrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

                Dim frmsinc As New Sincronizacao
                frmsinc.IniciaSincronizacao()

                ' Unlike the sync button and Load, this path refreshes the marketing with False.
                funcoes.Marketing_Lateral_Fundo(False)

                ' A fresh table is used so the recheck reads only the post-sync row.
                vdtaux = New DataTable


                Call AtualizacaoWS.DataAdapter("select tempodamaquina from valbera_licenca", ConexãoBD_Cliente.RetConexão).Fill(vdtaux)

                If Not CDate(vdtaux.Rows(0).Item(0).tostring).ToShortDateString = DateTime.Now.ToShortDateString Then

                    Windows.Forms.MessageBox.Show("Ocoreu algum um erro na importação dos dados." & vbNewLine & _
                   "Tente novamente mais tarde.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                Windows.Forms.MessageBox.Show("Você somente pode digitar os pedidos após a sincronização.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

        End If

        Dim frmDigitarPedidos As New frmPedido_Digitar
        Dim frmSelecionaCliente As New frmSelecionaInformações

        ' If the session flag says not to ask again, client selection is skipped; otherwise a
        ' False from PegaParametros cancels order entry.
        If Not selecionado.NãoPerguntarNestaSessão Then
            If Not frmSelecionaCliente.PegaParametros Then
                Exit Sub
            End If
        End If

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' The menu is hidden before DigitarPedido runs; the selection form is disposed only after
        ' that call returns.
        Me.Hide()
        frmDigitarPedidos.DigitarPedido()

        frmSelecionaCliente.Dispose()
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    ''' <summary>
    ''' Same date gate as order entry. The wait cursor is set first, so every early exit restores
    ''' the default cursor before leaving.
    ''' </summary>
    Private Sub GerenciarPedidosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GerenciarPedidosToolStripMenuItem.Click

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        'Antes de qualquer outra coisa, verifica se a base de dados possui informações validas dos dados.

        Dim vdtaux As New DataTable

        Call AtualizacaoWS.DataAdapter("select tempodamaquina from valbera_licenca", ConexãoBD_Cliente.RetConexão).Fill(vdtaux)


        If Not CDate(vdtaux.Rows(0).Item(0).tostring).ToShortDateString = DateTime.Now.ToShortDateString Then


            If Windows.Forms.MessageBox.Show("Suas informações estão desatualizadas." & vbNewLine & _
                "Deseja Atualizar agora?", NomedoPrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

                Dim frmsinc As New Sincronizacao
                frmsinc.IniciaSincronizacao()

                funcoes.Marketing_Lateral_Fundo(False)

                vdtaux = New DataTable


                Call AtualizacaoWS.DataAdapter("select tempodamaquina from valbera_licenca", ConexãoBD_Cliente.RetConexão).Fill(vdtaux)

                If Not CDate(vdtaux.Rows(0).Item(0).tostring).ToShortDateString = DateTime.Now.ToShortDateString Then

                    Windows.Forms.MessageBox.Show("Ocoreu algum um erro na importação dos dados." & vbNewLine & _
                   "Tente novamente mais tarde.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Exit Sub
                End If
            Else
                Windows.Forms.MessageBox.Show("Informações disponiveis apenas após a sincronização.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If

        End If

        ' Opened modally through the form's default instance; the cursor is reset only after the
        ' dialog closes.
        frmPedidosGerenciar.ShowDialog()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTitulosemAberto.Click
        Dim frmTitulosemaberto As New frmTitulos
        frmTitulosemaberto.CarregaTitulos()
    End Sub

    ''' <summary>
    ''' Click handler for wbfuncojpg with an empty body.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wbfuncojpg.Click

    End Sub

    ''' <summary>
    ''' Polls order returns only when TestedeConexão returns True; otherwise the tick does nothing
    ''' and the next interval tries again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmRetorno.Tick
        Dim lckoutput As String = ""
        If funcoes.TestedeConexão(lckoutput) = True Then
            AtualizacaoWS.PegaRetornoPedidos()
        End If
    End Sub

    ''' <summary>
    ''' Handles ButtonClick of the split button, which F1 raises with PerformButtonClick. The
    ''' support dialog is modal and is disposed once it closes.
    ''' </summary>
    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuporte.ButtonClick

        Dim frmsup As New frmSuporte
        frmsup.ShowDialog()
        frmsup.Dispose()

    End Sub

    ''' <summary>
    ''' Each handled key triggers its button's click handler and exits; any other key falls through
    ''' with no effect.
    ''' </summary>
    Private Sub frmprincipal_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Windows.Forms.Keys.F1 Then
            btnSuporte.PerformButtonClick()
            Exit Sub
        ElseIf e.KeyCode = Windows.Forms.Keys.F4 Then
            btnSincronizar.PerformClick()
            Exit Sub
        ElseIf e.KeyCode = Windows.Forms.Keys.F5 Then
            btnTitulosemAberto.PerformClick()
            Exit Sub
        ElseIf e.KeyCode = Windows.Forms.Keys.F6 Then
            btnConfigurações.PerformClick()
            Exit Sub
        ElseIf e.KeyCode = Windows.Forms.Keys.F12 Then
            btnSair.PerformClick()
            Exit Sub
        End If

    End Sub

    Private Sub NotasDeVersãoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotasDeVersãoToolStripMenuItem.Click
        Try
            Dim vnomedoaqui As String = "v" & My.Application.Info.Version.ToString & ".pdf"
            ' Mono 6.8's Process.Start(file) no longer reaches xdg-open, which is called directly; it
            ' does not fail on a missing file as Process.Start(file) does, hence the check.
            If Not IO.File.Exists(vnomedoaqui) Then Throw New IO.FileNotFoundException(vnomedoaqui)
            ' The full path is wrapped in quotes so a path with spaces reaches xdg-open as one
            ' argument.
            System.Diagnostics.Process.Start("xdg-open", """" & IO.Path.GetFullPath(vnomedoaqui) & """")

        Catch ex As Exception

            ' Any exception, including the explicit FileNotFoundException, ends in this same
            ' message.
            Windows.Forms.MessageBox.Show("Impossivel encotrar as notas de versão, provavelmente este arquivo tenha sido apagado de forma manual", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' AbrirPopup is cleared once the form first becomes visible.
    ''' </summary>
    Private Sub frmprincipal_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        AbrirPopup = False
    End Sub
End Class
