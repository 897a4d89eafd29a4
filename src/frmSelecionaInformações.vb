''' <summary>
''' A modal dialog for choosing a client, price table, segment, payment form and payment condition,
''' which writes the choice into the shared selecionado object. PegaParametros opens it for a fresh
''' choice and returns whether it was confirmed. AlterarDados reopens it preloaded with the saved
''' values and returns whether any of them differed. Picking a client sets off a cascade of
''' SelectedIndexChanged handlers: the client fills tables and segments, the table fills payment
''' forms, and the form fills conditions, each list queried over the remote OleDb connection. The
''' AlterandoDados flag makes each step reselect the saved value, and a list with exactly one row is
''' selected and locked.
''' </summary>
Public Class frmSelecionaInformações
    ''' <summary>
    ''' Return value of PegaParametros. It is set True only after a complete confirm and False when
    ''' confirm finds missing items, and it starts False, so closing by any other path returns
    ''' False.
    ''' </summary>
    Dim Ret As Boolean = False
    ''' <summary>
    ''' Restore mode. While True, each cascade handler reselects the value saved in selecionado.
    ''' Only AlterarDados turns it on, and it turns off once a client, table or form differing from
    ''' the saved one is picked.
    ''' </summary>
    Dim AlterandoDados As Boolean = False
    ''' <summary>
    ''' Return value of AlterarDados, set by the confirm click when any of the five combo values
    ''' differs from selecionado. It is never reset back to False.
    ''' </summary>
    Dim AlgoAlterado As Boolean = False

    ''' <summary>
    ''' Shows the dialog for a fresh selection and blocks until it closes, returning Ret.
    ''' </summary>
    Public Function PegaParametros() As Boolean
        cboCliente.DataSource = Clientes()
        cboCliente.DisplayMember = "razao"
        cboCliente.ValueMember = "cod_cliente"
        ' When the user asked not to be prompted again this session, the saved client is
        ' reselected and the checkbox stays checked.
        If selecionado.NãoPerguntarNestaSessão = True Then
            cboCliente.SelectedValue = selecionado.CLienteSelecionado
            chkPadrão.Checked = selecionado.NãoPerguntarNestaSessão
        Else
            ' Clientes() is queried again here just to count rows. Moving to -1 and then to 0
            ' forces SelectedIndexChanged to fire even if binding had already left index 0
            ' selected, so a single client still starts the cascade.
            If Clientes.Rows.Count = 1 Then
                cboCliente.SelectedIndex = -1
                cboCliente.SelectedIndex = 0
            Else
                cboCliente.SelectedIndex = -1
                cboCliente.Enabled = True
            End If
        End If

        ' Modal: the handlers below set Ret and close the form before execution resumes here.
        Me.ShowDialog()

        Return Ret
    End Function

    ''' <summary>
    ''' Reopens the dialog with the saved selection so the user can edit it, and returns whether
    ''' anything was changed on confirm.
    ''' </summary>
    Public Function AlterarDados() As Boolean
        AlterandoDados = True
        cboCliente.DataSource = Clientes()
        cboCliente.DisplayMember = "razao"
        cboCliente.ValueMember = "cod_cliente"
        ' Clearing first means a saved code that is missing from the list leaves no client
        ' selected. Assigning SelectedValue then fires the client handler, which runs the cascade
        ' with AlterandoDados already True.
        cboCliente.SelectedIndex = -1
        ' The saved codes are text and the combos hold numbers: under Mono SelectedValue finds a
        ' number only when given the same type, so each saved code is passed as CLng.
        cboCliente.SelectedValue = CLng(selecionado.CLienteSelecionado)

        Me.ShowDialog()

        Return AlgoAlterado

    End Function
    ''' <summary>
    ''' Validates the five combos, copies them into selecionado, derives company, representative and
    ''' price adjustment, and persists them.
    ''' </summary>
    Private Sub btnConfirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconfirmar.Click
        Dim sql As String = String.Empty
        ' One command on the remote connection is reused for every scalar lookup by swapping
        ' CommandText.
        Dim Cmd As New OleDb.OleDbCommand(sql, principal.ConexãoBD_Remoto.RetConexão)

        ' AlgoAlterado is set before validation, so it can become True even when validation then
        ' fails and nothing is saved.
        If cboCliente.SelectedValue <> selecionado.CLienteSelecionado Or _
            cboTabela.SelectedValue <> selecionado.TabelaSelecionada Or _
            cboCondiçãodePagamento.SelectedValue <> selecionado.CondiçãoSelecionada Or _
            cboFormadePagamento.SelectedValue <> selecionado.FormaSelecionada Or _
            cboSegmentos.SelectedValue <> selecionado.SegmentoSelecionado Then
            AlgoAlterado = True
        End If


        ' The segment is required here although the confirm button's enable test leaves it out, so
        ' a click with no segment lands in the prompt branch.
        If cboCliente.SelectedIndex <> -1 And cboTabela.SelectedIndex <> -1 And cboCondiçãodePagamento.SelectedIndex <> -1 And cboFormadePagamento.SelectedIndex <> -1 And cboSegmentos.SelectedIndex <> -1 Then

            selecionado.CLienteSelecionado = cboCliente.SelectedValue
            selecionado.SegmentoSelecionado = cboSegmentos.SelectedValue
            selecionado.TabelaSelecionada = cboTabela.SelectedValue
            selecionado.CondiçãoSelecionada = cboCondiçãodePagamento.SelectedValue
            selecionado.FormaSelecionada = cboFormadePagamento.SelectedValue

            ' The company is fetched first because the adjustment query below filters on
            ' EmpresaSelecionada.
            Cmd.CommandText = "select cod_empresa from valbera_tabelapreco where cod_tabela = " & selecionado.TabelaSelecionada
            selecionado.EmpresaSelecionada = Cmd.ExecuteScalar

            ' The representative code and name both come from the client/segment row in
            ' dpcv_clierepseg.
            Cmd.CommandText = "select cod_repres from dpcv_clierepseg where cod_cliente = " & cboCliente.SelectedValue & " and cod_segmento = " & cboSegmentos.SelectedValue
            selecionado.RepresentanteSelecionado = Cmd.ExecuteScalar

            Cmd.CommandText = "select representante from dpcv_clierepseg where cod_cliente = " & cboCliente.SelectedValue & " and cod_segmento = " & cboSegmentos.SelectedValue
            selecionado.nomeRepresentanteSelecionado = Cmd.ExecuteScalar

            ' CheckState converts as Unchecked to False and Checked or Indeterminate to True.
            selecionado.NãoPerguntarNestaSessão = CBool(chkPadrão.CheckState)

            Cmd.CommandText = "select cpc.percentualajuste from valbera_condicaopgtotabelapreco cpc where cpc.cod_empresa = " & selecionado.EmpresaSelecionada & " and cpc.cod_prazo = " & selecionado.CondiçãoSelecionada & " and cpc.cod_tabela = " & selecionado.TabelaSelecionada
            ' The stored percentage becomes a multiplier, so 5 gives (100+5)/100 = 1.05 and -10
            ' gives 0.9.
            selecionado.PercentualdeAjuste = (100 + Cmd.ExecuteScalar) / 100

            Ret = True
            ' Called only after every selecionado field above has been set.
            GravaParamentros()
            Me.Close()
        Else
            ' selecionado is left untouched, so closing from here keeps the previous values.
            Ret = False
            If MessageBox.Show("Você não selecionou todos os itens solicitados, os valores anteriores serão mantidos." & vbNewLine & _
                               "Deseja mesmo assim sair desta tela?", _
                               NomedoPrograma, _
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else
                MessageBox.Show("Como você escolheu não sair da tela, " & _
                                                                "selecione todos os itens antes de clicar em ""OK""", _
                                                                NomedoPrograma, _
                                                                MessageBoxButtons.OK, _
                                                                MessageBoxIcon.Information)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Start of the cascade: loads the client's address, its price tables and its segments, then
    ''' updates the confirm button.
    ''' </summary>
    Private Sub cboCliente_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCliente.SelectedIndexChanged

        Dim sqlTabela As String = String.Empty
        Dim sqlSegmentos As String = String.Empty
        Dim dtTabela As New DataTable
        Dim dtSegmento As New DataTable
        Dim daTabela As New OleDb.OleDbDataAdapter
        Dim daSegmento As New OleDb.OleDbDataAdapter

        ' While the DataSource is being bound or nothing is selected, SelectedValue is not a
        ' number, so those events only clear the address.
        If IsNumeric(cboCliente.SelectedValue) Then

            ' Picking a client other than the saved one leaves restore mode for the rest of the
            ' cascade.
            If cboCliente.SelectedValue <> selecionado.CLienteSelecionado Then AlterandoDados = False

            lblEndereço.Text = Command("select endereco & ' (' &  bairro & ') - ' & cidade & ' / ' & uf from valbera_cliente where cod_cliente = " & cboCliente.SelectedValue, principal.ConexãoBD_Remoto.RetConexão).ExecuteScalar
            lblEndereço.Refresh()

            ' Only price tables linked to this client through valbera_tabprecocliente are listed.
            sqlTabela = "select tp.* from  valbera_tabelapreco tp, valbera_tabprecocliente  tc " &
                        "where  tp.cod_tabela = tc.cod_tabela  and tc.cod_cliente = " & cboCliente.SelectedValue &
                        " order by descricao asc"

            sqlSegmentos = "select distinct cod_segmento, segmento from dpcv_clierepseg where cod_cliente = " & cboCliente.SelectedValue

            daTabela = New OleDb.OleDbDataAdapter(sqlTabela, principal.ConexãoBD_Remoto.RetConexão)
            daTabela.Fill(dtTabela)
            ' Binding the new table list fires cboTabela_SelectedIndexChanged, which reloads the
            ' payment forms.
            cboTabela.DataSource = dtTabela
            cboTabela.DisplayMember = "descricao"
            cboTabela.ValueMember = "cod_tabela"

            ' Clearing first means the restore assignment below, or the multi-row branch, starts
            ' from no selection.
            cboTabela.SelectedIndex = -1

            ' In restore mode the saved table is selected when it is present, and the list stays
            ' editable when it has several rows.
            If AlterandoDados Then
                cboTabela.SelectedValue = CLng(selecionado.TabelaSelecionada)
                ' In restore mode a single row is selected and locked, even when it differs from
                ' the saved value.
                If dtTabela.Rows.Count = 1 Then
                    cboTabela.SelectedIndex = 0
                    cboTabela.Enabled = False
                Else
                    cboTabela.Enabled = True
                End If
            Else
                ' One table is chosen automatically and locked. With several, the user must pick
                ' one.
                If dtTabela.Rows.Count = 1 Then
                    cboTabela.SelectedIndex = 0
                    cboTabela.Enabled = False
                Else
                    cboTabela.SelectedIndex = -1
                    cboTabela.Enabled = True
                End If
            End If

            daSegmento = New OleDb.OleDbDataAdapter(sqlSegmentos, principal.ConexãoBD_Remoto.RetConexão)
            daSegmento.Fill(dtSegmento)
            ' Segments have no dependent list; their changes only reach the button/description
            ' handler.
            cboSegmentos.DataSource = dtSegmento
            cboSegmentos.ValueMember = "cod_segmento"
            cboSegmentos.DisplayMember = "segmento"
            cboSegmentos.SelectedIndex = -1

            If AlterandoDados Then
                cboSegmentos.SelectedValue = CLng(selecionado.SegmentoSelecionado)
                If dtSegmento.Rows.Count = 1 Then
                    cboSegmentos.SelectedIndex = 0
                    cboSegmentos.Enabled = False
                Else
                    cboSegmentos.Enabled = True
                End If
            Else
                If dtSegmento.Rows.Count = 1 Then
                    cboSegmentos.SelectedIndex = 0
                    cboSegmentos.Enabled = False
                Else
                    cboSegmentos.SelectedIndex = -1
                    cboSegmentos.Enabled = True
                End If
            End If
        Else
            lblEndereço.Text = ""
        End If


        ' Enables confirm once client, table, condition and form are chosen. The same test is
        ' repeated in every handler.
        If cboCliente.SelectedIndex <> -1 And cboTabela.SelectedIndex <> -1 And cboCondiçãodePagamento.SelectedIndex <> -1 And cboFormadePagamento.SelectedIndex <> -1 Then
            btnconfirmar.Enabled = True
        Else
            btnconfirmar.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Second step: lists the payment forms allowed for the company that owns the chosen price
    ''' table.
    ''' </summary>
    Private Sub cboTabela_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTabela.SelectedIndexChanged
        Dim sql As String = String.Empty
        Dim dt As New DataTable
        Dim da As New OleDb.OleDbDataAdapter

        If IsNumeric(cboTabela.SelectedValue) Then

            ' A table differing from the saved one ends restore mode.
            If cboTabela.SelectedValue <> selecionado.TabelaSelecionada Then AlterandoDados = False
            sql = "select fp.* from valbera_formapgto fp, valbera_formapgtoempresas fe, valbera_tabelapreco tp where fp.cod_formapgto = fe.cod_formapgto and fe.cod_empresa = tp.cod_empresa and tp.cod_tabela = " & cboTabela.SelectedValue & " order by fp.descricao"

            da = New OleDb.OleDbDataAdapter(sql, principal.ConexãoBD_Remoto.RetConexão)
            da.Fill(dt)

            ' Rebinding fires cboFormadePagamento_SelectedIndexChanged, which reloads the
            ' conditions.
            cboFormadePagamento.DataSource = dt
            cboFormadePagamento.DisplayMember = "descricao"
            cboFormadePagamento.ValueMember = "cod_formapgto"

            cboFormadePagamento.SelectedIndex = -1

            If AlterandoDados Then
                cboFormadePagamento.SelectedValue = CLng(selecionado.FormaSelecionada)

                If dt.Rows.Count = 1 Then
                    cboFormadePagamento.SelectedIndex = 0
                    cboFormadePagamento.Enabled = False
                Else
                    cboFormadePagamento.Enabled = True
                End If
            Else
                If dt.Rows.Count = 1 Then
                    cboFormadePagamento.SelectedIndex = 0
                    cboFormadePagamento.Enabled = False
                Else
                    cboFormadePagamento.SelectedIndex = -1
                    cboFormadePagamento.Enabled = True
                    ' With several forms and none chosen, the condition list is cleared and
                    ' disabled until a form is picked.
                    cboCondiçãodePagamento.SelectedIndex = -1
                    cboCondiçãodePagamento.Enabled = False
                End If
            End If
        End If

        If cboCliente.SelectedIndex <> -1 And cboTabela.SelectedIndex <> -1 And cboCondiçãodePagamento.SelectedIndex <> -1 And cboFormadePagamento.SelectedIndex <> -1 Then
            btnconfirmar.Enabled = True
        Else
            btnconfirmar.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Third step: lists the payment conditions valid for the chosen client, table and form,
    ''' filtered by the client's state and activity.
    ''' </summary>
    Private Sub cboFormadePagamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFormadePagamento.SelectedIndexChanged
        Dim sql As String = String.Empty
        Dim dt As New DataTable
        Dim da As New OleDb.OleDbDataAdapter

        ' All three codes must be real values, because each one is concatenated into the query.
        If IsNumeric(cboCliente.SelectedValue) And _
            IsNumeric(cboTabela.SelectedValue) And _
            IsNumeric(cboFormadePagamento.SelectedValue) Then


            Dim uf As String
            Dim at As String

            Dim consultarUF As String = "SELECT uf, atividade FROM valbera_cliente WHERE (cod_cliente = " & cboCliente.SelectedValue & ")"
            Dim dados As System.Data.DataTable = New System.Data.DataTable
            da = New OleDb.OleDbDataAdapter(consultarUF, principal.ConexãoBD_Remoto.RetConexão)
            da.Fill(dados)

            ' A client with no row falls back to "0" for state and activity, so only rules with
            ' '0' in those columns match through them.
            If dados.Rows.Count > 0 Then

                uf = dados.Rows(0).Item("uf").ToString
                at = dados.Rows(0).Item("atividade").ToString

            Else

                uf = "0"
                at = "0"

            End If

            ' A form differing from the saved one ends restore mode.
            If cboFormadePagamento.SelectedValue <> selecionado.FormaSelecionada Then AlterandoDados = False

            ' First branch: conditions with no entry in valbera_condicaopgto_espec. Second branch:
            ' conditions that do have one and whose rule matches the client code (type 'CLIE'),
            ' state or activity, with '0' matching any. The in / not in tests keep the branches
            ' disjoint, so union all adds no duplicates.
            sql = "select * from " & vbNewLine & _
                "(select distinct cp.*" & vbNewLine & _
                "  from valbera_condicaopgto            cp," & vbNewLine & _
                "       valbera_condicaopgtotabelapreco ct," & vbNewLine & _
                "       valbera_condicaopgtocliente     cc," & vbNewLine & _
                "       valbera_formapgtoprazo          fp" & vbNewLine & _
                " Where cp.cod_prazo = ct.cod_prazo" & vbNewLine & _
                "   and cp.cod_prazo = cc.cod_prazo" & vbNewLine & _
                "   and cp.cod_prazo = fp.cod_prazo" & vbNewLine & _
                "   and ct.cod_tabela = " & cboTabela.SelectedValue & vbNewLine & _
                "   and cc.cod_cliente = " & cboCliente.SelectedValue & vbNewLine & _
                "   and fp.cod_formapgto = " & cboFormadePagamento.SelectedValue & vbNewLine & _
                "   and cc.status = 'A'" & vbNewLine & _
                "   and cp.cod_prazo not in" & vbNewLine & _
                "       (SELECT DISTINCT valbera_condicaopgto_espec.cod_condicao" & vbNewLine & _
                "        FROM valbera_condicaopgto_espec)" & vbNewLine & _
                " union all " & vbNewLine & _
                "select distinct cp.*" & vbNewLine & _
                "  from valbera_condicaopgto            cp," & vbNewLine & _
                "       valbera_condicaopgtotabelapreco ct," & vbNewLine & _
                "       valbera_condicaopgtocliente     cc," & vbNewLine & _
                "       valbera_formapgtoprazo          fp" & vbNewLine & _
                " Where cp.cod_prazo = ct.cod_prazo" & vbNewLine & _
                "   and cp.cod_prazo = cc.cod_prazo" & vbNewLine & _
                "   and cp.cod_prazo = fp.cod_prazo" & vbNewLine & _
                "   and ct.cod_tabela = " & cboTabela.SelectedValue & vbNewLine & _
                "   and cc.cod_cliente = " & cboCliente.SelectedValue & vbNewLine & _
                "   and fp.cod_formapgto = " & cboFormadePagamento.SelectedValue & vbNewLine & _
                "   and cc.status = 'A'" & vbNewLine & _
                "   and cp.cod_prazo in" & vbNewLine & _
                "       (SELECT DISTINCT valbera_condicaopgto_espec.cod_condicao" & vbNewLine & _
                "          FROM valbera_condicaopgto_espec" & vbNewLine & _
                "         WHERE ((valbera_condicaopgto_espec.codigocl = '0' Or valbera_condicaopgto_espec.codigocl = ?) And valbera_condicaopgto_espec.codigocltipo = 'CLIE')" & vbNewLine & _
                "            OR (valbera_condicaopgto_espec.uf = '0' Or valbera_condicaopgto_espec.uf = ?)" & vbNewLine & _
                "            OR (valbera_condicaopgto_espec.atividade = '0' Or valbera_condicaopgto_espec.atividade = ?))) tab" & vbNewLine & _
                " order by tab.descricao"

            ' OleDb binds ? placeholders by position and ignores the names, so these three must be
            ' added in the query's order: client code, state, activity.
            da = New OleDb.OleDbDataAdapter(sql, principal.ConexãoBD_Remoto.RetConexão)
            ' The client code is passed as text to match the text comparison on codigocl.
            da.SelectCommand.Parameters.AddWithValue("?", CStr(cboCliente.SelectedValue))
            da.SelectCommand.Parameters.AddWithValue("?", uf)
            da.SelectCommand.Parameters.AddWithValue("?", at)
            da.Fill(dt)

            cboCondiçãodePagamento.DataSource = dt
            cboCondiçãodePagamento.DisplayMember = "descricao"
            cboCondiçãodePagamento.ValueMember = "cod_prazo"

            cboCondiçãodePagamento.SelectedIndex = -1

            ' In restore mode the saved condition is reselected, and a single row is still
            ' auto-selected and locked.
            If AlterandoDados Then
                cboCondiçãodePagamento.SelectedValue = CLng(selecionado.CondiçãoSelecionada)

                If dt.Rows.Count = 1 Then
                    cboCondiçãodePagamento.SelectedIndex = 0
                    cboCondiçãodePagamento.Enabled = False
                Else
                    cboCondiçãodePagamento.Enabled = True
                End If
            Else
                If dt.Rows.Count = 1 Then
                    cboCondiçãodePagamento.SelectedIndex = 0
                    cboCondiçãodePagamento.Enabled = False
                Else
                    cboCondiçãodePagamento.SelectedIndex = -1
                    cboCondiçãodePagamento.Enabled = True
                End If
            End If

        End If

        ' Same enable rule as the other handlers, rechecked after the condition list is rebuilt.
        If cboCliente.SelectedIndex <> -1 And cboTabela.SelectedIndex <> -1 And cboCondiçãodePagamento.SelectedIndex <> -1 And cboFormadePagamento.SelectedIndex <> -1 Then
            btnconfirmar.Enabled = True
        Else
            btnconfirmar.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Shared by the condition and segment combos: re-evaluates the confirm button and refreshes
    ''' the condition's description.
    ''' </summary>
    Private Sub cbocondiçãodepagamento_selectedindexChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cboCondiçãodePagamento.SelectedIndexChanged, cboSegmentos.SelectedIndexChanged

        If cboCliente.SelectedIndex <> -1 And cboTabela.SelectedIndex <> -1 And cboCondiçãodePagamento.SelectedIndex <> -1 And cboFormadePagamento.SelectedIndex <> -1 Then
            btnconfirmar.Enabled = True
        Else
            btnconfirmar.Enabled = False
        End If
        CarregarDescritivoCondiçãoPGTO()
    End Sub

    ''' <summary>
    ''' Shows the chosen condition's description text, growing or shrinking the form by the text box
    ''' height as the box is shown or hidden.
    ''' </summary>
    Private Sub CarregarDescritivoCondiçãoPGTO()
        Try
            ' With no condition selected nothing changes, so the box keeps the previous text and
            ' visibility.
            If cboCondiçãodePagamento.SelectedIndex > -1 Then
                Dim SqlDescritivo As String = "select descritivo from valbera_condicaopgto where cod_prazo = " & cboCondiçãodePagamento.SelectedValue
                Dim dtDescritivo As New DataTable
                DataAdapter(SqlDescritivo, principal.ConexãoBD_Remoto.RetConexão).Fill(dtDescritivo)
                If dtDescritivo.Rows.Count > 0 Then
                    txtDescricaoCondicao.Text = dtDescritivo.Rows(0).Item("descritivo").ToString.Trim
                    ' The Visible checks keep the form from growing or shrinking twice for the
                    ' same state.
                    If Not txtDescricaoCondicao.Visible AndAlso txtDescricaoCondicao.TextLength > 0 Then
                        Me.Height += txtDescricaoCondicao.Height
                        txtDescricaoCondicao.Visible = True
                    ElseIf txtDescricaoCondicao.Visible AndAlso txtDescricaoCondicao.TextLength = 0 Then
                        Me.Height -= txtDescricaoCondicao.Height
                        txtDescricaoCondicao.Visible = False
                    End If
                Else
                    ' With no matching row the text is cleared and the box hidden if it was
                    ' showing.
                    txtDescricaoCondicao.Text = ""
                    If txtDescricaoCondicao.Visible AndAlso txtDescricaoCondicao.TextLength = 0 Then
                        Me.Height -= txtDescricaoCondicao.Height
                        txtDescricaoCondicao.Visible = False
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors are logged and swallowed, so a failed lookup leaves the dialog usable.
            LogErro("Erro ao carregar descritivo da condição de pagamento. Erro: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without touching selecionado, so PegaParametros returns Ret as it stands.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Passes this form's Name to frmVoceSabia.Carregar, then puts focus on the client combo.
    ''' </summary>
    Private Sub frmSelecionaInformações_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim f As New frmVoceSabia
        f.Carregar(Me.Name)

        cboCliente.Focus()
    End Sub

End Class
