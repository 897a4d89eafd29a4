' Manages the orders stored in the client database. It loads them into a grid through the
' bsPedidos BindingSource, filters them by client, date range and state, and acts on the selected
' order. Lookup tables for representatives, payment terms, payment methods and the two status sets
' come from the remote connection and feed the grid's combo columns and the client filter. The
' orders themselves come from the client connection. Every order reload ends in Filtrar, so the
' current checkbox and combo choices are reapplied after each refresh. Edit, delete and the
' keyboard shortcuts depend on the selected row's codes and on button visibility that the
' selection handler sets.
Imports System.Data.OleDb

Public Class frmPedidosGerenciar
   ''' <summary>
   ''' Lookups are bound before CarregaPedidos so the combo columns can turn the codes in each order
   ''' row into display text. BtnVerItens is enabled here only when the grid has rows; whether it is
   ''' visible is decided later, per selection, in dtgvPedidos_SelectionChanged.
   ''' </summary>
   Private Sub frmPedidosGerenciar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      CarregaComboboxes()
      CarregaPedidos()

      If Me.dtgvPedidos.Rows.Count > 0 Then
         Me.BtnVerItens.Enabled = True
      Else
         Me.BtnVerItens.Enabled = False
      End If

      Me.Cursor = Cursors.Default

      Dim fr As New frmVoceSabia
      fr.Carregar(Me.Name)

   End Sub

   ''' <summary>
   ''' Fills six new DataTables from the remote connection and binds them. Each
   ''' code-plus-description query puts the code in front of the text, so code 12 with name ABC
   ''' displays as '12 - ABC'. ValueMember keeps the bare code, which is what the order rows hold.
   ''' New tables are created on every call, so calling this again after an edit rebinds fresh data.
   ''' </summary>
   Private Sub CarregaComboboxes()
      Dim dt_represent As New DataTable
      Dim dt_condpgto As New DataTable
      Dim dt_formapgto As New DataTable
      Dim dt_statuspe As New DataTable
      Dim dt_statuspedido As New DataTable
      Dim dt_clientes As New DataTable

      '=== Alimenta tabela temporária do aplicativo com os dados de Representante, condição de pagamento, forma de pagamento e status 
      AtualizacaoWS.DataAdapter("select cod_repres, cod_repres & ' - ' & nome as nome from valbera_representantes", ConexãoBD_Remoto.RetConexão).Fill(dt_represent)
      AtualizacaoWS.DataAdapter("select cod_prazo, cod_prazo & ' - ' & descricao as descricao from valbera_condicaopgto", ConexãoBD_Remoto.RetConexão).Fill(dt_condpgto)
      AtualizacaoWS.DataAdapter("select cod_formapgto, cod_formapgto & ' - ' & descricao as descricao from valbera_formapgto", ConexãoBD_Remoto.RetConexão).Fill(dt_formapgto)
      AtualizacaoWS.DataAdapter("select status, descricao from valbera_statuspe", ConexãoBD_Remoto.RetConexão).Fill(dt_statuspe)
      AtualizacaoWS.DataAdapter("select status, descricao from valbera_statuspedido", ConexãoBD_Remoto.RetConexão).Fill(dt_statuspedido)
      ' The client text joins code, company name and trade name, so code 5 shows as '5 \ <razao>
      ' (<fantasia>)'. cboClientes stores cod_cliente as its value for the filter clause.
      AtualizacaoWS.DataAdapter("select c.cod_cliente, c.cod_cliente & ' \ ' & c.razao & ' (' & c.fantasia & ')' as razao from valbera_cliente as c", ConexãoBD_Remoto.RetConexão).Fill(dt_clientes)

      '=== Filtro de Clientes
      cboClientes.DataSource = dt_clientes
      cboClientes.ValueMember = "cod_cliente"
      cboClientes.DisplayMember = "razao"
      ' Index -1 leaves no client chosen. cboClientes_SelectedIndexChanged ignores -1, so binding
      ' the combo does not trigger a client filter.
      cboClientes.SelectedIndex = -1

      '=== Carrega grid com Representantes, condição de pagamento, forma de pagamento e status
      cod_representante.DataSource = dt_represent
      cod_representante.ValueMember = "cod_repres"
      cod_representante.DisplayMember = "nome"

      cod_prazo.DataSource = dt_condpgto
      cod_prazo.ValueMember = "cod_prazo"
      cod_prazo.DisplayMember = "descricao"

      cod_formapgto.DataSource = dt_formapgto
      cod_formapgto.ValueMember = "cod_formapgto"
      cod_formapgto.DisplayMember = "descricao"

      Me.situacaope.DataSource = dt_statuspe
      Me.situacaope.DisplayMember = "descricao"
      Me.situacaope.ValueMember = "status"

      ' Appends one in-memory row with status X and description PEDIDO SALVO after the query, so
      ' orders whose situacao_pedido is X still get display text. The row lives only in this
      ' DataTable, and because the table is rebuilt on each call, repeated loads do not stack
      ' duplicates.
      dt_statuspedido.Rows.Add()
      dt_statuspedido.Rows(dt_statuspedido.Rows.Count - 1)(0) = "X"
      dt_statuspedido.Rows(dt_statuspedido.Rows.Count - 1)(1) = "PEDIDO SALVO"
      Me.situacao_pedido.DataSource = dt_statuspedido
      Me.situacao_pedido.DisplayMember = "descricao"
      Me.situacao_pedido.ValueMember = "status"

   End Sub

   ''' <summary>
   ''' Wraps views.dpcv_pedidos as a derived table so a text copy of data_abertura, named dtabertura
   ''' and formatted DD/MM/YYYY, can be added for the date filter. Rows come back newest first.
   ''' </summary>
   Private Sub CarregaPedidos()
      Dim _comando As String = "select *, format(data_abertura, 'DD/MM/YYYY') as dtabertura from (" & views.dpcv_pedidos & ") dpcv_pedidos order by data_abertura desc"
      Dim _da As New OleDbDataAdapter(_comando, ConexãoBD_Cliente.RetConexão)
      Dim _dt As New DataTable

      _da.Fill(_dt)
      ' Mono's DataGridView binds its designer columns only when its own DataSource is set, not when
      ' the BindingSource's list changes, so the grid is let go while the list changes and bound again.
      Me.dtgvPedidos.DataSource = Nothing
      Me.bsPedidos.DataSource = _dt
      Me.dtgvPedidos.DataSource = Me.bsPedidos

      ' Rebuilds the filter from the controls' current state, so the freshly loaded list shows the
      ' same subset as before the reload.
      Filtrar()
   End Sub

   ''' <summary>
   ''' Builds a DataView filter expression from whichever options are active and ANDs the clauses
   ''' together. Each fragment starts with ' and ', and Substring(5) drops exactly those five
   ''' characters when a clause comes first. For example, client 15 plus chkEmAberto gives
   ''' 'cod_cliente = 15 and data_fechamento is null'. With no option active the string stays empty
   ''' and every order is shown.
   ''' </summary>
   Private Sub Filtrar()
      Dim _filtro As String = String.Empty
      Dim _fil_razaosocial As String = " and cod_cliente = "
      ' Both date bounds are inserted as ToShortDateString text. dtabertura, which CarregaPedidos
      ' builds as 'DD/MM/YYYY' text, is converted to a date, so the bounds compare as dates.
      Dim _fil_dt As String = " and Convert(dtabertura, 'System.DateTime') >= '_inicial' and Convert(dtabertura, 'System.DateTime') <= '_final'"
      Dim _fil_abertos As String = " and data_fechamento is null"
      Dim _fil_fechados As String = " and data_fechamento is not null"
      ' The column name comes from the data_transmissão grid column's DataPropertyName, so this
      ' clause follows whatever field that column is bound to.
      Dim _fil_enviados As String = " and " & Me.data_transmissão.DataPropertyName & " is not null"

      '=== Filtro por razão social
      If Me.chkRazaoSocial.CheckState = CheckState.Checked Then
         ' A checked box with no client chosen adds nothing. SelectedValue is appended without
         ' quotes, so code 15 becomes 'cod_cliente = 15'.
         If Me.cboClientes.SelectedIndex >= 0 Then
            If _filtro = String.Empty Then
               _filtro = "cod_cliente = " & Me.cboClientes.SelectedValue
            Else
               _filtro += _fil_razaosocial & Me.cboClientes.SelectedValue
            End If
         End If
      End If

      '=== Filtro por datas
      If Me.chkDT.Checked Then
         If _filtro = String.Empty Then
            ' Both pickers go through ToShortDateString, which drops the time of day. dtabertura
            ' carries no time either, so an order opened on the final date still passes the <=
            ' test and the range is inclusive on whole days.
            _filtro = _fil_dt.Substring(5).Replace("_inicial", Me.dtInicial.Value.ToShortDateString).Replace("_final", Me.dtFinal.Value.ToShortDateString)
         Else
            _filtro += _fil_dt.Replace("_inicial", Me.dtInicial.Value.ToShortDateString).Replace("_final", Me.dtFinal.Value.ToShortDateString)
         End If
      End If

      '=== Filtro por aberto
      If Me.chkEmAberto.Checked Then
         If _filtro = String.Empty Then
            _filtro = _fil_abertos.Substring(5)
         Else
            _filtro += _fil_abertos
         End If
      End If

      '=== Filtro por fechados
      If Me.chkFechados.Checked Then
         If _filtro = String.Empty Then
            _filtro = _fil_fechados.Substring(5)
         Else
            _filtro += _fil_fechados
         End If
      End If

      ' Sent orders are those with a non-null value in the transmission field. This combines with
      ' the open or closed clauses by AND like the others.
      If Me.chkEnviados.Checked Then
         If _filtro = String.Empty Then
            _filtro = _fil_enviados.Substring(5)
         Else
            _filtro += _fil_enviados
         End If
      End If

      ' Assigning the string replaces any earlier filter on bsPedidos, and an empty string removes
      ' filtering.
      Me.bsPedidos.Filter = _filtro

   End Sub

   ''' <summary>
   ''' Handles chkDT. The pickers are usable only while the date filter is on, and the list is
   ''' filtered again in both directions, so unticking removes the date clause.
   ''' </summary>
   Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDT.CheckedChanged
      Me.dtInicial.Enabled = Me.chkDT.Checked
      Me.dtFinal.Enabled = Me.chkDT.Checked
      Filtrar()

   End Sub    

   ''' <summary>
   ''' Runs the synchronisation in a fixed order: obtain a connection code if none is stored, send
   ''' pending orders, reload, fetch returns for orders already sent, then reload again. The second
   ''' reload is what shows statuses brought in by PegaRetornoPedidos. The wait cursor set first is
   ''' reset only at the end.
   ''' </summary>
   Private Sub btnTransmitir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransmitir.Click
      Dim _exitcode As String = String.Empty, _dt As DataTable

      '=== Inicia cursor de espera
      Me.Cursor = Cursors.WaitCursor

      '=== Registra ou valida Código de identificação 
      If Info.cod_conexao = String.Empty Then
         ' Licenca_Grava returns either a numeric code, which is kept in Info.cod_conexao so later
         ' clicks skip this call, or a text that is shown as a message. In the text case the
         ' handler still continues to the transmission step.
         _exitcode = WS.Licenca_Grava(Licenca _
   , Date.Now.ToString("yyyy-MM-dd HH:mm:ss") _
   , Criptografa(Info.idmaquina, "C") _
   , Usuario _
   , Info.cpu _
   , Info.disk _
   , Info.diskspace _
   , Info.OS _
   , Info.Memory _
   , Info.VersãoPE)

         If IsNumeric(_exitcode) Then
            Info.cod_conexao = _exitcode
         Else
            MessageBox.Show(_exitcode)
         End If

      End If

      '=== Inicia transmissão de itens
      _dt = New DataTable
      ' Orders whose situacaope is '0', '3' or 'F' count as pending. This query only decides
      ' whether TransmitePedido is called; its rows are not passed on.
      AtualizacaoWS.DataAdapter("select * from (" & views.dpcv_pedidos & ") dpcv_pedidos where situacaope = '0' or situacaope = '3' or situacaope = 'F'", ConexãoBD_Cliente.RetConexão).Fill(_dt)

      If _dt.Rows.Count > 0 Then
         AtualizacaoWS.TransmitePedido()
      Else
         MessageBox.Show("Nenhum pedido para transmissão," & vbCrLf & "Atualizando status de pedidos já transmitidos.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)

      End If

      ' Reloads after sending so the grid reflects what TransmitePedido changed before the return
      ' step runs.
      CarregaPedidos()

      '=== Inicia recepção de pedidos já processados 
      AtualizacaoWS.PegaRetornoPedidos()

      CarregaPedidos()

      MessageBox.Show("Caso queira atualizar o status de seus pedidos ja tranmitidos, clique novamente em sincronizar pedidos.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
      '=== Finaliza cursor de espera
      Me.Cursor = Cursors.Default

   End Sub

   ''' <summary>
   ''' Allows editing only when the local license data carries today's date. Otherwise it offers a
   ''' sync through Sincronizacao, reads the date again, and repeats the same edit path. In both
   ''' paths the selected row must have situacaope 'E' or 'F'. This form and frmPrincipal are then
   ''' hidden and janelagerenciamento is set, and after EditarPedido is called the lookups and
   ''' orders are reloaded.
   ''' </summary>
   Private Sub BtnAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAlterar.Click
      Dim finalizado As Boolean
      Dim _dt_validadedados As New DataTable

      AtualizacaoWS.DataAdapter("select tempodamaquina from valbera_licenca", ConexãoBD_Cliente.RetConexão).Fill(_dt_validadedados)
      ' Editing is allowed only when tempodamaquina falls on today's date. Rows(0) requires
      ' valbera_licenca to have at least one row.
      finalizado = (CDate(_dt_validadedados.Rows(0)(0).ToString).ToShortDateString = Date.Now.ToShortDateString)

      If finalizado Then

         If Me.dtgvPedidos.SelectedRows.Count > 0 Then
            ' The row is blocked unless situacaope is 'E' or 'F'. Any other code, for example '0',
            ' gets the already-processed message.
            If Me.dtgvPedidos.SelectedRows(0).Cells(situacaope.Name).Value <> "E" And Me.dtgvPedidos.SelectedRows(0).Cells(situacaope.Name).Value <> "F" Then
               MessageBox.Show("Você não pode alterar este item, pois ele já foi processado", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Question)
            Else
               Dim _fr As New frmPedido_Digitar

               If Me.dtgvPedidos.SelectedRows(0).Index >= 0 Then
                  Me.Hide()
                  frmPrincipal.Hide()
                  ' janelagerenciamento is not declared in this class. It is set to True before
                  ' EditarPedido runs.
                  janelagerenciamento = True
                  _fr.EditarPedido(Me.dtgvPedidos.SelectedRows(0).Cells(cod_pedidope.Name).Value)

                  Me.Cursor = Cursors.WaitCursor
                  ' Both lookups and orders are rebuilt, so the combo columns and the rows reflect
                  ' any data changed during the edit.
                  CarregaComboboxes()
                  CarregaPedidos()
                  Me.Cursor = Cursors.Default
               End If
            End If
         Else
            MessageBox.Show("Nenhum pedido para alterar.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
         End If
      Else
         If MessageBox.Show("Suas informações estão desatualizadas." & vbCrLf & "Deseja Atualizar agora?", NomedoPrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then

            ' After IniciaSincronizacao, the license date is read into a new table. The edit
            ' proceeds only if tempodamaquina now falls on today; otherwise the import-error
            ' message is shown.
            Dim _sincr As New Sincronizacao
            _sincr.IniciaSincronizacao()

            Marketing_Lateral_Fundo(False)

            _dt_validadedados = New DataTable
            AtualizacaoWS.DataAdapter("select tempodamaquina from valbera_licenca", ConexãoBD_Cliente.RetConexão).Fill(_dt_validadedados)

            If CDate(_dt_validadedados.Rows(0)(0).ToString).ToShortDateString = Date.Now.ToShortDateString Then
               If Me.dtgvPedidos.SelectedRows.Count > 0 Then
                  If Me.dtgvPedidos.SelectedRows(0).Cells(situacaope.Name).Value <> "E" And Me.dtgvPedidos.SelectedRows(0).Cells(situacaope.Name).Value <> "F" Then
                     MessageBox.Show("Você não pode alterar este item, pois ele já foi processado", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Question)
                  Else
                     Dim _fr As New frmPedido_Digitar

                     If Me.dtgvPedidos.SelectedRows(0).Index >= 0 Then
                        Me.Hide()
                        frmPrincipal.Hide()
                        janelagerenciamento = True
                        _fr.EditarPedido(Me.dtgvPedidos.SelectedRows(0).Cells(cod_pedidope.Name).Value)

                        Me.Cursor = Cursors.WaitCursor
                        CarregaComboboxes()
                        CarregaPedidos()
                        Me.Cursor = Cursors.Default
                     End If
                  End If
               Else
                  MessageBox.Show("Nenhum pedido para alterar.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
               End If
            Else
               MessageBox.Show("Ocoreu um erro na importação dos dados." & vbCrLf & "Tente novamente mais tarde.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
         Else
            MessageBox.Show("Você somente pode alterar um pedido após a atualização.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
         End If
      End If
   End Sub

   ''' <summary>
   ''' Skips index -1, which is what chkRazaoSocial_CheckedChanged and CarregaComboboxes set when
   ''' clearing. The checkbox handler calls Filtrar itself after clearing.
   ''' </summary>
   Private Sub cboClientes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClientes.SelectedIndexChanged
      If Me.cboClientes.SelectedIndex >= 0 Then
         Filtrar()
      End If
   End Sub

   ''' <summary>
   ''' Handles ValueChanged for both pickers, so moving either bound filters again at once. The
   ''' Enabled lines keep both pickers in step with chkDT.
   ''' </summary>
   Private Sub dtFinal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtFinal.ValueChanged, dtInicial.ValueChanged
      Me.dtInicial.Enabled = Me.chkDT.Checked
      Me.dtFinal.Enabled = Me.chkDT.Checked
      Filtrar()

   End Sub

   Private Sub chkEmAberto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEmAberto.CheckedChanged
      Filtrar()

   End Sub

   Private Sub chkFechados_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFechados.CheckedChanged
      Filtrar()

   End Sub

   Private Sub chkEnviados_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnviados.CheckedChanged
      Filtrar()

   End Sub

   Private Sub btnExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcluir.Click

      If Me.dtgvPedidos.SelectedRows.Count > 0 Then
         If Me.dtgvPedidos.SelectedRows(0).Index >= 0 Then
            If Me.dtgvPedidos.SelectedRows(0).Cells(situacaope.Name).Value <> "E" And Me.dtgvPedidos.SelectedRows(0).Cells(situacaope.Name).Value <> "F" Then
               MessageBox.Show("Você não pode excluir este item, pois ele já foi processado", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Question)
            Else
               If MessageBox.Show("Deseja realmente excluir este pedido?" & vbCrLf & "Após a exclusão não será possivel recupera-lo.", NomedoPrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                  Me.Cursor = Cursors.WaitCursor
                  Dim cmdpeditem As OleDbCommand = AtualizacaoWS.Command("delete from valbera_peditem where cod_pedidope = ?", ConexãoBD_Cliente.RetConexão)
                  cmdpeditem.Parameters.AddWithValue("@cod_pedidope", Me.dtgvPedidos.SelectedRows(0).Cells(cod_pedidope.Name).Value)
                  Dim cmdpedcab As OleDbCommand = AtualizacaoWS.Command("delete from valbera_pedcab where cod_pedidope = ?", ConexãoBD_Cliente.RetConexão)
                  cmdpedcab.Parameters.AddWithValue("@cod_pedidope", Me.dtgvPedidos.SelectedRows(0).Cells(cod_pedidope.Name).Value)

                  ' Item rows are deleted before the header row they belong to. Both deletes use
                  ' the same cod_pedidope read from the selected row.
                  cmdpeditem.ExecuteNonQuery()
                  cmdpedcab.ExecuteNonQuery()
                  Me.Cursor = Cursors.Default
               End If
            End If
         Else
            MessageBox.Show("Nenhum pedido para exclusão.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
         End If
      Else
         MessageBox.Show("Nenhum pedido para exclusão.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If

      CarregaPedidos()

   End Sub

   ''' <summary>
   ''' Refreshes the detail labels and decides which action buttons are visible, based on the first
   ''' selected row. The F-key handler relies on these Visible flags for F3, F4 and F5.
   ''' </summary>
   Private Sub dtgvPedidos_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgvPedidos.SelectionChanged
      If Me.dtgvPedidos.SelectedRows.Count > 0 Then
         Me.dttransmissão.Visible = True
         Me.dtretorno.Visible = True
         Me.nomerepresentante.Visible = True
         Dim situacao As String = Me.dtgvPedidos.SelectedRows(0).Cells("situacao_pedido").Value.ToString

         Me.txtMotivo.Text = Me.dtgvPedidos.SelectedRows(0).Cells("observacoes").Value.ToString

         ' Panel2 of scInfoPedidos is expanded only for situacao_pedido 'C' or 'A'. txtMotivo is
         ' filled for every selected row regardless.
         If situacao = "C" Or situacao = "A" Then
            Me.scInfoPedidos.Panel2Collapsed = False
         Else
            Me.scInfoPedidos.Panel2Collapsed = True
         End If

         If IsDBNull(Me.dtgvPedidos.SelectedRows(0).Cells(data_transmissão.Name).Value) Then
            lbldtTransmissão.Text = "Não transmitido"
         Else
            lbldtTransmissão.Text = Me.dtgvPedidos.SelectedRows(0).Cells(data_transmissão.Name).Value
         End If

         ' A return date switches the row from deletable to viewable. With no return, Excluir
         ' shows and Ver Itens hides; with a return, the reverse.
         If IsDBNull(Me.dtgvPedidos.SelectedRows(0).Cells(data_retorno.Name).Value) Then
            lbldtRetorno.Text = "Sem retorno"
            Me.BtnVerItens.Visible = False
            Me.btnExcluir.Visible = True
         Else
            lbldtRetorno.Text = Me.dtgvPedidos.SelectedRows(0).Cells(data_retorno.Name).Value
            Me.BtnVerItens.Visible = True
            Me.btnExcluir.Visible = False
         End If

         ' PDF generation is offered only for situacaope 'F', and Alterar only for 'E' or 'F'.
         ' These are the same codes that BtnAlterar_Click checks before editing.
         If Me.dtgvPedidos.SelectedRows(0).Cells(situacaope.Name).Value = "F" Then
            Me.btnGerarPDF.Visible = True
         Else
            Me.btnGerarPDF.Visible = False
         End If

         If Me.dtgvPedidos.SelectedRows(0).Cells(situacaope.Name).Value <> "E" And Me.dtgvPedidos.SelectedRows(0).Cells(situacaope.Name).Value <> "F" Then
            Me.BtnAlterar.Visible = False
         Else
            Me.BtnAlterar.Visible = True
         End If

         ' FormattedValue is the representative's display text from the lookup bound in
         ' CarregaComboboxes, not the raw code. An empty result is reported as no representative.
         If Me.dtgvPedidos.SelectedRows(0).Cells(cod_representante.Name).FormattedValue = String.Empty Then
            lblRepresentante.Text = "Sem representante cadastrado"
         Else
            lblRepresentante.Text = Me.dtgvPedidos.SelectedRows(0).Cells(cod_representante.Name).FormattedValue
         End If

         ' Orders flagged 'S' get a count of divergence rows keyed by cod_pedido rather than
         ' cod_pedidope. The button shows only when the count is above zero, and any database or
         ' conversion error hides it instead of raising.
         If Me.dtgvPedidos.SelectedRows(0).Cells(col_preçoCorrigido.Name).Value = "S" Then
            Try
               Dim sql As String = "select count(*) From valbera_divergencia where cod_pedido = ?"
               Dim cmd As OleDbCommand = AtualizacaoWS.Command(sql, ConexãoBD_Cliente.RetConexão)
               cmd.Parameters.AddWithValue("@cod_pedido", Me.dtgvPedidos.SelectedRows(0).Cells(cod_pedido.Name).Value)
               Dim res As String = cmd.ExecuteScalar

               If CDbl(res) > 0 Then
                  Me.btnDivergencias.Visible = True
               Else
                  Me.btnDivergencias.Visible = False
               End If

            Catch ex As Exception
               Me.btnDivergencias.Visible = False

            End Try
         Else
            Me.btnDivergencias.Visible = False

         End If

      Else
         ' With no selection, the date and representative captions are hidden and their labels
         ' cleared. The action buttons keep whatever visibility the last selection gave them.
         Me.dttransmissão.Visible = False
         Me.dtretorno.Visible = False
         Me.nomerepresentante.Visible = False
         Me.lbldtRetorno.Text = ""
         Me.lbldtTransmissão.Text = ""
         Me.lblRepresentante.Text = ""
      End If

   End Sub

   ''' <summary>
   ''' Runs on every close path, including btnFechar and the F12 shortcut, since both go through
   ''' Close.
   ''' </summary>
   Private Sub frmPedidosGerenciar_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

      Fundo(False)

   End Sub

   Private Sub chkRazaoSocial_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRazaoSocial.CheckedChanged
      Me.cboClientes.Enabled = Me.chkRazaoSocial.Checked
      ' Clearing the client means a re-ticked box starts with no client, so Filtrar adds no client
      ' clause until one is picked.
      Me.cboClientes.SelectedIndex = -1

      Filtrar()

   End Sub

   ''' <summary>
   ''' Opens the items only for rows with a return date, the same rule that makes Ver Itens visible.
   ''' The order id comes from the row index in the event arguments, and errors from PegaItens are
   ''' shown as a message.
   ''' </summary>
   Private Sub dtgvPedidos_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
      If Not IsDBNull(Me.dtgvPedidos.SelectedRows(0).Cells(data_retorno.Name).Value) Then

         Dim _fr As New frmPedidosDivergencias
         Try
            _fr.PegaItens(Me.dtgvPedidos.Rows(e.RowIndex).Cells(cod_pedidope.Name).Value)

         Catch ex As Exception
            MessageBox.Show(ex.Message)

         End Try

      End If

   End Sub

   Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click

      Me.Close()

   End Sub

   Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerItens.Click
      Dim _fr As New frmPedidosDivergencias
      Try
         ' Finds the row through the first selected cell, then passes its cod_pedidope to
         ' PegaItens. Any exception, including the one raised when no cell is selected, ends in
         ' the message box.
         _fr.PegaItens(Me.dtgvPedidos.Rows(Me.dtgvPedidos.SelectedCells(0).RowIndex).Cells(cod_pedidope.Name).Value)

      Catch ex As Exception
         MessageBox.Show(ex.Message)

      End Try

   End Sub

   ''' <summary>
   ''' F2 always clicks Alterar, F12 always clicks Fechar, and Delete always clicks Excluir. F3, F4
   ''' and F5 act only while their button is visible, which the selection handler decides per row.
   ''' </summary>
   Private Sub frmPedidosGerenciar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
      If e.KeyCode = Keys.F2 Then
         Me.BtnAlterar.PerformClick()

      ElseIf e.KeyCode = Keys.F3 And Me.BtnVerItens.Visible Then
         Me.BtnVerItens.PerformClick()

      ElseIf e.KeyCode = Keys.F4 And Me.btnGerarPDF.Visible Then
         Me.btnGerarPDF.PerformClick()

      ElseIf e.KeyCode = Keys.F5 And Me.btnDivergencias.Visible Then
         Me.btnDivergencias.PerformClick()

      ElseIf e.KeyCode = Keys.F12 Then
         Me.btnFechar.PerformClick()

      ElseIf e.KeyCode = Keys.Delete Then
         Me.btnExcluir.PerformClick()

      End If

   End Sub

   Private Sub btnGerarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGerarPDF.Click
      Dim gpdf As New GeraDocumentos

      Try
         ' cod_pedidope is converted with CInt before GeraPDFPedido. A non-numeric id or an empty
         ' selection ends in the message box.
         gpdf.GeraPDFPedido(CInt(Me.dtgvPedidos.Rows(Me.dtgvPedidos.SelectedCells(0).RowIndex).Cells(cod_pedidope.Name).Value))

      Catch ex As Exception
         MessageBox.Show(ex.Message)

      End Try

   End Sub

   ''' <summary>
   ''' Handling DataError with an empty body stops the grid's default error dialog, so cell value
   ''' errors such as a code with no match in a combo column's lookup pass without a prompt.
   ''' </summary>
   Private Sub dtgvPedidos_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dtgvPedidos.DataError
   End Sub

   ''' <summary>
   ''' Loads the divergence header and items for the selected order into a DataSet with tables
   ''' 'Cabeçalho' and 'Itens', both filtered by cod_pedido and licenca, and hands it to
   ''' frmPedidoDivOnline. Any exception in the sequence ends the handler without a message.
   ''' </summary>
   Private Sub btnDivergencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivergencias.Click
      Try

         Dim dset As New DataSet
         dset.Tables.Add("Cabeçalho")
         dset.Tables.Add("Itens")

         Dim licenca As String = Me.dtgvPedidos.SelectedRows(0).Cells(Me.licencapg.Name).Value
         Dim ped As String = Me.dtgvPedidos.SelectedRows(0).Cells(Me.cod_pedido.Name).Value

         ' RestauraIdiomadoAPP2 and DefiniIdiomaDoAPP2 bracket the two queries, so whatever they
         ' change applies only while the adapters fill.
         RestauraIdiomadoAPP2()

         Dim daCab As OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_divergencia where cod_pedido = ? and licenca = ?", ConexãoBD_Cliente.RetConexão)
         ' Parameters are bound by position, so cod_pedido must be added before licenca to match
         ' the order of the '?' marks. The same order is repeated for the items query.
         daCab.SelectCommand.Parameters.AddWithValue("@cod_pedido", ped)
         daCab.SelectCommand.Parameters.AddWithValue("@licenca", licenca)
         daCab.Fill(dset.Tables("Cabeçalho"))
         Dim daItens As OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_divergenciaitem where cod_pedido = ? and licenca = ?", ConexãoBD_Cliente.RetConexão)
         daItens.SelectCommand.Parameters.AddWithValue("@cod_pedido", ped)
         daItens.SelectCommand.Parameters.AddWithValue("@licenca", licenca)
         daItens.Fill(dset.Tables("Itens"))

         DefiniIdiomaDoAPP2()

         Dim fr As New frmPedidoDivOnline
         fr.TopMost = True

         log.Escrever("Abrindo tela de Divergências.", log.TP_LOG.INFORMACAO)


         ' Divergencias receives the filled DataSet and False. Its returned text is kept in ret
         ' and not used further in this handler.
         Dim ret As String = fr.Divergencias(dset, False)
      Catch ex As Exception

      End Try

   End Sub
End Class
