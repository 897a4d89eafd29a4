Imports System.Drawing
Imports System.Windows.Forms

' Jobs of the main window behind the licence: 16 marketing, 17 "Você sabia", 13 support, 15 release
' notes, 19 logs, 18 carta náutica; then the rules they rest on.
<Collection("Programa"), Vigiado>
Public Class PrincipalTests
    ''' <summary>
    ''' The folder under PastaFtp where the support upload must land. Each file is named after the
    ''' licence.
    ''' </summary>
    Private ReadOnly Suporte As String = Path.Combine(PastaFtp, "suporte")

    ''' <summary>The main window as the program reaches it: its default instance.</summary>
    Private Shared ReadOnly Property Janela As frmprincipal
        Get
            ' The default instance is the same window that funcoes and the menus work on, so what
            ' they set can be read back here.
            Return Global.ElnoNix.My.MyProject.Forms.frmprincipal
        End Get
    End Property

    ''' <summary>An image file the sync would have downloaded (imagens\pu, imagens\fu).</summary>
    Private Shared Sub Imagem(ByVal arquivo As String, ByVal largura As Integer, ByVal altura As Integer)
        ' A new folder has no imagens\fu or imagens\pu yet, so the parent folders are created
        ' first.
        Directory.CreateDirectory(Path.GetDirectoryName(arquivo))
        Using bmp As New Bitmap(largura, altura)
            ' The format follows the extension: ".jpg" gets JPEG and anything else PNG. The blank
            ' bitmap only carries a size that the tests can check.
            bmp.Save(arquivo, If(arquivo.EndsWith(".jpg"), Imaging.ImageFormat.Jpeg, Imaging.ImageFormat.Png))
        End Using
    End Sub

    Private Shared Sub Remoto(ByVal sql As String)
        ' Changes campaign data on the remote database before Marketing_Lateral_Fundo reads it.
        AtualizacaoWS.Command(sql, principal.ConexãoBD_Remoto.RetConexão).ExecuteNonQuery()
    End Sub

    ''' <summary>What sqlite3 prints for sql on the given database file.</summary>
    Private Shared Function Sqlite(ByVal banco As String, ByVal sql As String) As String
        ' Both the path and the SQL are quoted so each reaches sqlite3 as one argument. There is
        ' no shell, and the output is redirected.
        Dim p As Process = Process.Start(New ProcessStartInfo("sqlite3", """" & banco & """ """ & sql & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The whole output is read before WaitForExit, so a full pipe buffer cannot stall the
        ' child while the test waits for it.
        Dim saida As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        ' Trim drops sqlite3's trailing newline. Columns of a row come joined by "|", sqlite3's
        ' default separator, which is what the asserts compare against.
        Return saida.Trim()
    End Function

    <Fact>
    Public Sub Marketing_mostra_os_textos_LA_o_fundo_FU_e_o_PopUp_PU_com_imagem_e_links()
        Dim pasta As String = NovaPasta()
        Imagem(Path.Combine(pasta, "imagens", "fu", "fundo_campanha.jpg"), 80, 60)
        Imagem(Path.Combine(pasta, "imagens", "pu", "lancamento_cafe.png"), 48, 32)
        ' Cleared so the asserts prove this call loaded the background.
        Janela.wbfuncojpg.Image = Nothing
        Dim links As New List(Of String)
        Dim largura As Integer = 0
        ' The filter waits until LinkLabel1 has left its designer text, i.e. the pop-up was
        ' filled, before the handler reads the image width and the links.
        AoAbrir(Of PopUp)(Sub(f)
                              If f.PictureBox1.Image IsNot Nothing Then largura = f.PictureBox1.Image.Width
                              For Each l As LinkLabel In {f.LinkLabel1, f.LinkLabel2, f.LinkLabel3}
                                  ' Only visible labels are recorded, each with the data of its
                                  ' first link.
                                  If l.Visible Then links.Add(l.Text & " -> " & Convert.ToString(l.Links(0).LinkData))
                              Next
                              f.Close()
                          End Sub, Function(f) f.LinkLabel1.Text <> "LinkLabel1")

        funcoes.Marketing_Lateral_Fundo(True)

        Assert.Contains("Meta de junho", Janela.txtposttit1.Text)
        Assert.Contains("Refrigerantes com 5%", Janela.txtposttit2.Text)
        Assert.NotNull(Janela.wbfuncojpg.Image)
        Assert.Equal(80, Janela.wbfuncojpg.Image.Width)
        Assert.Equal(Path.Combine(pasta, "imagens", "fu", "fundo_campanha.jpg"), Janela.wbfuncojpg.ImageLocation)
        Assert.Equal(48, largura)
        ' Two links are expected; the third label stays hidden for this campaign.
        Assert.Equal({"Ver produto -> http://127.0.0.1:8002/arquivos/imagens/pu/lancamento_cafe.png",
                      "Tabela de preços -> http://127.0.0.1:8002/arquivos/imagens/pu/higiene.png"}, links)
        ' With every image present, nothing is noted as missing.
        Assert.Equal(0L, Valor("select count(*) from valbera_cartanautica"))
    End Sub

    <Fact>
    Public Sub Voce_sabia_mostra_as_dicas_da_tela_e_a_dica_não_exibida_não_volta()
        Dim pasta As String = NovaPasta()
        Dim dicas As New List(Of String)
        ' Each click on "não exibir" ignores the tip shown and moves to the next one. Two tips are
        ' captured, then the second click leaves none.
        AoAbrir(Of frmVoceSabia)(Sub(f)
                                     dicas.Add(f.txtDica.Text)
                                     f.btnNãoExibir.PerformClick()
                                     dicas.Add(f.txtDica.Text)
                                     f.btnNãoExibir.PerformClick()
                                 End Sub)

        Dim VsS As New frmVoceSabia
        VsS.Carregar("frmprincipal")

        Assert.Equal({"Tecle F2 para digitar um novo pedido e F3 para gerenciar os pedidos já digitados.",
                      "A sincronização (F4) traz preços, estoques e o retorno dos pedidos enviados."}, dicas)
        ' Read straight from the file. Ids 1 and 2 must both be in the ignore table after the two
        ' clicks.
        Assert.Equal("1,2", Sqlite(Path.Combine(pasta, "DB_Cliente.mdb"), "select group_concat(idvcsabia) from valbera_ignorarvcsabia"))
        Dim voltou As Boolean = False
        ' A second load must not open the window at all, since every tip for frmprincipal is now
        ' ignored.
        AoAbrir(Of frmVoceSabia)(Sub(f)
                                     voltou = True
                                     f.Close()
                                 End Sub)
        Call New frmVoceSabia().Carregar("frmprincipal")
        Assert.False(voltou)
    End Sub

    <Fact>
    Public Sub Suporte_envia_o_banco_e_os_logs_compactados_por_FTP()
        Dim pasta As String = NovaPasta()
        ' Earlier uploads for this licence are removed so the existence check inside the message
        ' handler sees only this run's file.
        For Each arquivo As String In Directory.GetFiles(Suporte, LicencaTeste & "_*")
            File.Delete(arquivo)
        Next
        AtualizacaoWS.Busca_HTTP_FTP()
        ' One entry goes to Erros.log and one to the day's html log, so the unpacked archives can
        ' be checked for them.
        funcoes.LogErro("erro do teste de suporte")
        log.Escrever("registro do teste de suporte")
        AoAbrir(Of frmSuporte)(Sub(f)
                                   f.txtMenssagem.Text = "Não consigo transmitir"
                                   f.btnEnviar.PerformClick()
                               End Sub)
        ' The e-mail branch (SMTP to a host fixed in the code) must never run here: its first notice
        ' comes before any mail, so that notice without the upload ends the test host at once.
        Dim vistas As New List(Of String)
        ' Handles only the message box titled with the program name, which comes after the upload.
        AoAbrir(Of Form)(Sub(f)
                             If Not File.Exists(Path.Combine(Suporte, LicencaTeste & "_db.7z")) Then Environment.Exit(1)
                             vistas.Add(f.Text)
                             f.Close()
                         End Sub, Function(f) f.Text = principal.NomedoPrograma)

        Janela.btnSuporte.PerformButtonClick()

        Assert.Equal({principal.NomedoPrograma}, vistas)
        ' The compressed files are built in the program folder but none may remain there after
        ' sending.
        Assert.Empty(Directory.GetFiles(pasta, "*.7z"))
        Dim destino As String = Path.Combine(pasta, "recebidos")
        For Each nome As String In {"_db.7z", "_log.7z", "_logHtml.7z"}
            ' Each archive is unpacked into recebidos and then deleted from the FTP folder, so the
            ' next run starts empty.
            Executa("7z x -y -o'" & destino & "' '" & Path.Combine(Suporte, LicencaTeste & nome) & "' >/dev/null")
            File.Delete(Path.Combine(Suporte, LicencaTeste & nome))
        Next
        ' The uploaded database is a copy of this folder's DB_Cliente, holding this licence.
        Assert.Equal(LicencaTeste, Sqlite(Path.Combine(destino, "DB_Cliente.mdb"), "select licenca from valbera_licenca"))
        Assert.Contains("erro do teste de suporte", File.ReadAllText(Path.Combine(destino, "Erros.log")))
        ' The html log file is named after the day as dd-MM-yyyy.
        Assert.Contains("registro do teste de suporte", File.ReadAllText(Path.Combine(destino, Date.Now.ToString("dd-MM-yyyy") & ".html")))
    End Sub

    <Fact>
    Public Sub F11_sem_as_notas_de_versão_mostra_a_mensagem_do_programa()
        ' The folder holds no release notes, so F11 can only show the program's message.
        NovaPasta(licenca:=True, carga:=False)
        Dim vistas As List(Of String) = Responde("OK")
        Janela.NotasDeVersãoToolStripMenuItem.PerformClick()
        Assert.Equal({principal.NomedoPrograma}, vistas)
    End Sub

    <Fact>
    Public Sub Logs_Escrever_monta_o_html_do_dia_e_LogErro_acrescenta_a_Erros_log()
        Dim pasta As String = NovaPasta(licenca:=False, carga:=False)
        log.Escrever("Pedido criado.")
        log.Escrever("Falha na transmissão.", log.TP_LOG.ERRO)
        funcoes.LogErro("primeira")
        funcoes.LogErro("segunda")

        Dim html As String = File.ReadAllText(Path.Combine(pasta, "log", Date.Now.ToString("dd-MM-yyyy") & ".html"))
        Assert.StartsWith("<!DOCTYPE html>", html)
        ' The style resource is inlined between style tags, each tag on its own line.
        Assert.Contains("<style>" & vbNewLine & Global.ElnoNix.My.Resources.Resources.style & vbNewLine & "</style>", html)
        Dim info As Integer = html.IndexOf(" - <span class=""informacao"">Pedido criado.</span><br />")
        Dim erro As Integer = html.IndexOf(" - <span class=""erro"">Falha na transmissão.</span><br />")
        ' Entries appear in the order they were written, and both appear before the log marker.
        Assert.True(0 <= info AndAlso info < erro AndAlso erro < html.IndexOf("<!--#log-->"))
        Dim linhas As String() = File.ReadAllLines(Path.Combine(pasta, "Erros.log"))
        Assert.Equal(2, linhas.Length)
        ' Each LogErro call appends one line, timestamp then " - " then the text.
        Assert.Matches("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d - primeira$", linhas(0))
        Assert.EndsWith(" - segunda", linhas(1))
    End Sub

    <Fact>
    Public Sub Carta_Nautica_grava_o_evento_e_AtualizaCartaNautica_envia_e_apaga()
        Dim pasta As String = NovaPasta(licenca:=True, carga:=False)
        ' A unique qual lets the server row be found without matching rows from earlier runs.
        Dim qual As String = "teste-" & Guid.NewGuid.ToString("N")
        funcoes.Carta_Nautica("CL", "PU", qual)
        ' quando holds only the date, and quem holds the licence.
        Assert.Equal("CL|PU|" & qual & "|" & Date.Today.ToString("yyyy-MM-dd") & "|" & LicencaTeste,
                     Sqlite(Path.Combine(pasta, "DB_Cliente.mdb"), "select evento, onde, qual, quando, quem from valbera_cartanautica"))

        AtualizacaoWS.AtualizaCartaNautica()

        ' After sending, the local table must be empty.
        Assert.Equal(0L, Valor("select count(*) from valbera_cartanautica"))
        ' On the server the row is prefixed with the licence, and quando gains a 00:00:00 time.
        Assert.Equal(LicencaTeste & "|CL|PU|" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00|" & LicencaTeste,
                     Sqlite(Path.Combine(DadosServidor, "servidor.db"),
                            "select licenca, evento, onde, quando, quem from srv_eventos where qual = '" & qual & "'"))
    End Sub

    ' Marketing rules: the background without its image, the pop-up's date window, the PU text, a
    ' link click (its target is no web address, so nothing goes to the desktop); then the tips
    ' switched off.

    <Fact>
    Public Sub Sem_a_imagem_do_FU_o_fundo_é_Fundo_Padrão_e_a_falta_vai_para_a_carta_náutica()
        Dim pasta As String = NovaPasta()
        ' Only the default background is present; the campaign's fundo_campanha.jpg is not.
        File.Copy(Path.Combine(Raiz, "src", "Fundo_Padrão.jpg"), Path.Combine(pasta, "Fundo_Padrão.jpg"))
        Janela.wbfuncojpg.Image = Nothing
        funcoes.Marketing_Lateral_Fundo(False)
        Assert.NotNull(Janela.wbfuncojpg.Image)
        ' 64 by 64 is the size of Fundo_Padrão.jpg, which tells it apart from any campaign image.
        Assert.Equal(New Size(64, 64), Janela.wbfuncojpg.Image.Size)
        Assert.Equal(Path.Combine(pasta, "Fundo_Padrão.jpg"), Janela.wbfuncojpg.ImageLocation)
        ' The missing file is noted with event AN, where FU, and the file name.
        Assert.Equal("AN|FU|fundo_campanha.jpg", Sqlite(Path.Combine(pasta, "DB_Cliente.mdb"), "select evento, onde, qual from valbera_cartanautica"))
    End Sub

    <Fact>
    Public Sub PopUp_mostra_só_a_campanha_PU_com_hoje_entre_início_e_fim()
        Dim pasta As String = NovaPasta()
        Imagem(Path.Combine(pasta, "imagens", "pu", "higiene.png"), 40, 20)
        ' Campaign 3 now ends in the past, so only the other PU campaign falls inside its date
        ' window.
        Remoto("update valbera_marketing set fim = '2020-12-31' where cod_marketing = 3")
        Dim links As New List(Of String)
        AoAbrir(Of PopUp)(Sub(f)
                              links.Add(f.LinkLabel1.Text)
                              If f.LinkLabel2.Visible Then links.Add(f.LinkLabel2.Text)
                              f.Close()
                          End Sub, Function(f) f.LinkLabel1.Text <> "LinkLabel1")
        funcoes.Marketing_Lateral_Fundo(True)
        Assert.Equal({"Ver campanha"}, links)
    End Sub

    <Fact>
    Public Sub Sem_campanha_PU_em_vigor_o_PopUp_mostra_o_texto_PU()
        NovaPasta()
        ' Every PU campaign now starts in the future, so the program falls back to the PU text in
        ' a message box.
        Remoto("update valbera_marketing set inicio = '2099-01-01' where tipo = 'PU'")
        Dim vistas As List(Of String) = Responde("OK")
        funcoes.Marketing_Lateral_Fundo(True)
        Assert.Equal({"Pop Up"}, vistas)
    End Sub

    <Fact>
    Public Sub Clique_num_link_do_PopUp_grava_CL_na_carta_náutica()
        Dim pasta As String = NovaPasta()
        Imagem(Path.Combine(pasta, "imagens", "pu", "lancamento_cafe.png"), 48, 32)
        ' A target that is no web address, so the click opens nothing on the desktop but is still
        ' noted.
        Remoto("update valbera_marketingsppu set http_link1 = 'tabela_precos.pdf' where cod_marketing = 3")
        AoAbrir(Of PopUp)(Sub(f)
                              ' The click as the label raises it for its link.
                              GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.LinkLabel1, {New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0))})
                              f.Close()
                          End Sub, Function(f) f.LinkLabel1.Text <> "LinkLabel1")
        funcoes.Marketing_Lateral_Fundo(True)
        ' The click is noted as CL from PU, with the link's target as qual.
        Assert.Equal("CL|PU|tabela_precos.pdf", Sqlite(Path.Combine(pasta, "DB_Cliente.mdb"), "select evento, onde, qual from valbera_cartanautica where onde = 'PU'"))
    End Sub

    <Fact>
    Public Sub Voce_sabia_com_statusvcsabia_I_não_mostra_dicas()
        NovaPasta()
        ' A config row with statusvcsabia 'I' turns the tips off.
        AtualizacaoWS.Command("insert into valbera_config(statusvcsabia) values ('I')", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        Dim mostrou As Boolean = False
        AoAbrir(Of frmVoceSabia)(Sub(f)
                                     mostrou = True
                                     f.Close()
                                 End Sub)
        ' Carregar must return without showing the tips window.
        Call New frmVoceSabia().Carregar("frmprincipal")
        Assert.False(mostrou)
    End Sub

End Class
