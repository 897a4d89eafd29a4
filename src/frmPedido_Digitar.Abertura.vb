' Handles the order-entry form's startup and its two entry paths. On load, the form restores the
' saved search mode and builds a strip of promotional images; the strip pages through the campaign
' rows using the Quantos, QuantosCabem and MaisUm fields, which carry state from one call to the
' next. DigitarPedido runs the loaders in a chain that stops at the first failure and then starts
' the background product load. EditarPedido reads an existing order, copies its header into
' parametros.selecionado, runs the same loaders and shows the form modally. carrega_st_cliente
' fills the Sclitb and Stb tables, keyed by cod_produto, for later lookups.
Partial Public Class frmPedido_Digitar
    Inherits System.Windows.Forms.Form

#Region "     CARREGAMENTO     "

    Private Sub Pedido_Digitar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboFiltros.SelectedIndex = 0

        Dim adaptador As Data.OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_licenca", principal.ConexãoBD_Cliente.RetConexão)
        Dim dtLicenca As New DataTable
        adaptador.Fill(dtLicenca)

        Imagens()

        ' The stored setting defaults to "0", so any value other than "Começando", including a
        ' missing key, selects the "contains" search mode.
        If GetSetting("VALBERA", principal.NomedoPrograma, "Forma de Pesquisa", CStr(0)).ToString = "Começando" Then
            btnPesquisarComeçando.Checked = True
            btnPesquisarContendo.Checked = False
        Else
            btnPesquisarComeçando.Checked = False
            btnPesquisarContendo.Checked = True
        End If

        ' The main search button's tooltip copies the tooltip of whichever mode button ended up
        ' checked.
        If btnPesquisarComeçando.Checked = True Then
            btnPesquisar.ToolTipText = btnPesquisarComeçando.ToolTipText
        ElseIf btnPesquisarContendo.Checked = True Then
            btnPesquisar.ToolTipText = btnPesquisarContendo.ToolTipText
        End If
    End Sub

    ''' <summary>
    ''' The tips open once the form is on screen: a dialog opened from Load, before the form's first
    ''' layout, leaves the form unpainted under Mono.
    ''' </summary>
    Private Sub Pedido_Digitar_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim frm As New frmVoceSabia
        frm.Carregar(Me.Name)
    End Sub

    Private Sub Imagens()
        Dim SQL = "select * from valbera_marketing m,valbera_marketingsppu s where m.cod_marketing = s.cod_marketing and m.tipo = 'SP' and status = 'A'  and date() between m.inicio and m.fim"
        Dim adpt As Data.OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter(SQL, principal.ConexãoBD_Remoto.RetConexão)
        Dim Marketemp As New DataTable
        Dim NovoTam As Double = 87
        adpt.Fill(Marketemp)

        ' Counts the rows not yet shown. Example: with 10 rows and Quantos already at 10, this
        ' gives 0, so the strip starts again from the first row.
        Dim QtdeAindaPodeSerMostrada As Long = (Marketemp.Rows.Count - Quantos)
        If QtdeAindaPodeSerMostrada <= 0 Then
            QtdeAindaPodeSerMostrada = Marketemp.Rows.Count
            Quantos = 0
        End If
        Dim QtdasCabemParaVoltar As Long = Quantos
        Dim tamanhoTotCabe = Quantos

        ' When fewer rows remain than a screen holds, the start index is moved back so the screen
        ' still fills. Example: 10 rows, Quantos 8, QuantosCabem 6: 2 remain, so the start becomes
        ' 8 - (6 - 2) = 4 and rows 4 to 9 are shown.
        If QtdeAindaPodeSerMostrada < QuantosCabem Then
            QtdasCabemParaVoltar = QtdasCabemParaVoltar - (QuantosCabem - QtdeAindaPodeSerMostrada)
        End If

        ' Disposing a control removes it from the collection, so the loop runs from the end to
        ' keep the remaining indexes valid.
        For i = Panel1.Controls.Count - 1 To 0 Step -1
            Panel1.Controls.Item(i).Dispose()
        Next

        MaisUm = 0

        If Marketemp.Rows.Count > 0 Then
            ' The row is 93 high, which fits the 87-pixel square images with a small margin; with
            ' no rows the row collapses to 0.
            TableLayoutPanel1.RowStyles.Item(1).Height = 93

            MaisUm = 0
            For i = 0 + QtdasCabemParaVoltar To Marketemp.Rows.Count - 1
                Dim Símbolo = New PictureBox
                Símbolo.Parent = Panel1
                Símbolo.Width = NovoTam
                Símbolo.Height = NovoTam
                Símbolo.Visible = True
                Símbolo.SizeMode = PictureBoxSizeMode.StretchImage
                ' Any error while checking or loading a picture is swallowed, and the box stays
                ' empty.
                Try
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\imagens\sp\" & Marketemp.Rows(i)("imagem").ToString) Then
                        Símbolo.Load(My.Computer.FileSystem.CurrentDirectory & "\imagens\sp\" & Marketemp.Rows(i)("imagem").ToString)
                    Else
                        ' When the image file is not in the local imagens\sp folder, it is passed
                        ' to funcoes.Carta_Nautica instead of being loaded.
                        funcoes.Carta_Nautica("AN", "SP", Marketemp.Rows(i)("imagem").ToString)
                    End If
                Catch ex As Exception
                End Try

                ' tamanhoTotCabe holds Quantos as it was at the start, so the first box sits at
                ' Left 0 and each later box sits 87 pixels further right.
                Símbolo.Left = NovoTam * (Quantos - tamanhoTotCabe)

                ' Stops at the first box that would extend past the primary screen's width.
                ' Example: at width 1024 the 12th box has Left 957, and 957 + 87 = 1044 > 1024, so
                ' it stops there. MaisUm marks that more rows exist. QuantosCabem is set once, the
                ' first time this happens, and later calls use it as the screen capacity.
                If (Símbolo.Left + NovoTam) > Screen.PrimaryScreen.Bounds.Size.Width Then
                    MaisUm = MaisUm + 1
                    If QuantosCabem = 0 Then QuantosCabem = Quantos
                    Exit For
                End If

                Dim tool As ToolTip = New ToolTip
                tool.SetToolTip(Símbolo, Marketemp.Rows(i)("link1").ToString)
                Símbolo.Tag = Marketemp.Rows(i)("http_link1").ToString
                Símbolo.Tag = Marketemp.Rows(i)("imagem").ToString

                AddHandler Símbolo.Click, AddressOf ChamarHTTP
                AddHandler Símbolo.MouseEnter, AddressOf EnterMouse
                AddHandler Símbolo.MouseLeave, AddressOf LeaveMouse

                Símbolo.Name = "SU" & i
                ' Quantos keeps advancing across calls, so the next call to Imagens continues
                ' where this one stopped.
                Quantos = Quantos + 1
            Next
        Else
            TableLayoutPanel1.RowStyles.Item(1).Height = 0
        End If

        Me.Cursor = Cursors.Default
    End Sub

#Region "CONTROLE DAS ABAS"

    Public Sub DigitarPedido()
        SplashTelaPedido.Show("Aguarde, carregando tela para criação de seu novo pedido.")
        principal.DefiniIdiomaDoAPP2()

        Dim Continuar As Boolean = True

        ' Each loader runs only if the one before it returned True, and the application language
        ' is applied again before each step.
        Continuar = CarregaCondições()
        If Continuar Then principal.DefiniIdiomaDoAPP2() : Continuar = carrega_st_cliente()
        If Continuar Then principal.DefiniIdiomaDoAPP2() : Continuar = CarregaCategorias()
        If Continuar Then principal.DefiniIdiomaDoAPP2() : Continuar = CriarCabeçalho()
        ' Products load on the background worker only after the header has been created.
        If Continuar Then principal.DefiniIdiomaDoAPP2() : bgwCarregarProdutos.RunWorkerAsync()
        ' On any failure, the worker is cancelled and the previous screen is restored instead of
        ' showing this form.
        If Not Continuar Then bgwCarregarProdutos.CancelAsync() : RetornaTelaAnterior()
    End Sub

    Public Sub EditarPedido(ByVal cod_pedido As String)
        SplashTelaPedido.Show("Aguarde, carregando tela para edição de seu pedido.")
        principal.DefiniIdiomaDoAPP2()

        ' The views are wrapped as subqueries and filtered with a positional ? parameter, which
        ' gets its value from AddWithValue on the next lines.
        Dim SqlCab As String = "select * from (" & views.dpcv_pedidos & ") " & "dpcv_pedidos where cod_pedidope = ?"
        Dim SqlItens As String = "select * from (" & views.dpcv_peditens & ") " & "dpcv_peditens where cod_pedidope = ?"

        Dim TabCab As New DataTable
        Dim TabItens As New DataTable

        Dim adpCab As Data.OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter(SqlCab, principal.ConexãoBD_Cliente.RetConexão)
        adpCab.SelectCommand.Parameters.AddWithValue("?", cod_pedido)
        adpCab.Fill(TabCab)
        Dim adpItens As Data.OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter(SqlItens, principal.ConexãoBD_Cliente.RetConexão)
        adpItens.SelectCommand.Parameters.AddWithValue("?", cod_pedido)
        adpItens.Fill(TabItens)

        ' If no header matches the code, the method ends without showing the form.
        If TabCab.Rows.Count > 0 Then
            parametros.selecionado.RepresentanteSelecionado = TabCab.Rows(0)("cod_representante")
            Dim cmdNome = AtualizacaoWS.Command("select nome from valbera_representantes where cod_repres = ?", principal.ConexãoBD_Remoto.RetConexão)
            cmdNome.Parameters.AddWithValue("?", parametros.selecionado.RepresentanteSelecionado)
            parametros.selecionado.nomeRepresentanteSelecionado = cmdNome.ExecuteScalar

            parametros.selecionado.SegmentoSelecionado = TabCab.Rows(0)("cod_segmento")
            parametros.selecionado.TabelaSelecionada = TabCab.Rows(0)("cod_tabela")
            parametros.selecionado.FormaSelecionada = TabCab.Rows(0)("cod_formapgto")
            parametros.selecionado.EmpresaSelecionada = TabCab.Rows(0)("cod_empresa")
            parametros.selecionado.CondiçãoSelecionada = TabCab.Rows(0)("cod_prazo")
            parametros.selecionado.CLienteSelecionado = TabCab.Rows(0)("cod_cliente")
            Dim cmdAjuste = AtualizacaoWS.Command("select percentualajuste from valbera_condicaopgtotabelapreco where cod_empresa = ? and cod_tabela = ? and cod_prazo = ?", principal.ConexãoBD_Remoto.RetConexão)
            ' OleDb binds ? parameters by position, so these three must be added in the order
            ' empresa, tabela, prazo.
            cmdAjuste.Parameters.AddWithValue("?", parametros.selecionado.EmpresaSelecionada)
            cmdAjuste.Parameters.AddWithValue("?", parametros.selecionado.TabelaSelecionada)
            cmdAjuste.Parameters.AddWithValue("?", parametros.selecionado.CondiçãoSelecionada)
            ' Turns the stored percentage into a multiplier. Example: 5 gives 1.05 and -10 gives
            ' 0.9.
            parametros.selecionado.PercentualdeAjuste = (100 + cmdAjuste.ExecuteScalar) / 100

            ' The Boolean results are not checked here, unlike in DigitarPedido.
            CarregaCondições()
            carrega_st_cliente()
            CarregaCategorias()
            CarregaProdutos(cod_pedido)

            txtPedido.Text = funcoes.CompletaZeros(cod_pedido, 9)
            Totalizador()

            SplashTelaPedido.Fechar()
            ' The form is shown modally and disposed once the user closes it.
            ShowDialog()
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The return type is not declared, so the True or False result comes back as Object.
    ''' DigitarPedido relies on that result to decide whether to continue.
    ''' </summary>
    Private Function carrega_st_cliente()
        Dim sql_sclitb As String = "select * from valbera_stcliente where cod_cliente=? and cod_tabela=?"
        Dim sql_st As String = "select * from valbera_st where cod_tabela=?"
        Dim col As New DataColumn
        Dim cols(1) As DataColumn

        Try
            'CARREGA STCLIENTE
            Dim adp_sclitb As New OleDb.OleDbDataAdapter(sql_sclitb, principal.ConexãoBD_Remoto.RetConexão)
            adp_sclitb.SelectCommand.Parameters.AddWithValue("?", parametros.selecionado.CLienteSelecionado)
            adp_sclitb.SelectCommand.Parameters.AddWithValue("?", parametros.selecionado.TabelaSelecionada)
            Sclitb = New DataTable
            adp_sclitb.Fill(Sclitb)

            'DEFINE A CHAVE PRIMÁRIA DA TABELA
            col = Sclitb.Columns("cod_produto")
            cols(0) = col
            ' Keying the table on cod_produto allows lookups by product. Duplicate product codes
            ' in the result would make this assignment throw, which leads to the outer Catch and a
            ' False result.
            Sclitb.PrimaryKey = cols

            ' The inner Try lets each error message and log entry name the query that actually
            ' failed.
            Try
                'CARREGA ST
                Dim adp_st As New OleDb.OleDbDataAdapter(sql_st, principal.ConexãoBD_Remoto.RetConexão)
                adp_st.SelectCommand.Parameters.AddWithValue("?", parametros.selecionado.TabelaSelecionada)
                Stb = New DataTable
                adp_st.Fill(Stb)

                'DEFINE A CHAVE PRIMÁRIA DA TABELA
                col = Stb.Columns("cod_produto")
                cols(0) = col
                Stb.PrimaryKey = cols

                Return True
            Catch ex As Exception
                MessageBox.Show(ex.Message, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                funcoes.LogErro("Erro ao executar consulta:'" & sql_st & "'")
                Return False
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            funcoes.LogErro("Erro ao executar consulta:'" & sql_sclitb & "'")
            Return False
        End Try
    End Function

#End Region

#End Region

End Class
