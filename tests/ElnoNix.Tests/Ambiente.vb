Imports System.Diagnostics
Imports System.Reflection

' What a test needs before it reaches a job: the program's folder with its own data, opened the way
' Sub Main opens it. test.sh starts the stand-in server and FTP and puts 7z.exe on PATH.
Friend Module Ambiente

    ' The seed's previous orders and returns belong to this licence; the server still refuses it.
    Public Const LicencaTeste As String = "LIC-TESTE-01"

    Public ReadOnly Raiz As String = AchaRaiz()

    ''' <summary>
    ''' The data folder of the stand-in server that answers on 8002 and the folder the support FTP
    ''' serves, read from their command lines: they may be another clone's (ambiente.sh then starts none).
    ''' </summary>
    Public ReadOnly DadosServidor As String = Argumento("Servidor.exe", Nothing)
    Public ReadOnly PastaFtp As String = Argumento("pyftpdlib", "-d")

    ''' <summary>Seconds a test may leave a window open before the guard (Vigia) ends it and fails the test.</summary>
    Public Const Limite As Integer = 60
    ''' <summary>The windows the guard ended in this test.</summary>
    Public ReadOnly SemResposta As New List(Of String)

    ''' <summary>The argument after opcao (Nothing: after the program) of the running process of that program.</summary>
    Private Function Argumento(ByVal programa As String, ByVal opcao As String) As String
        For Each processo As String In Directory.GetDirectories("/proc")
            Dim args As String() = {}
            Try
                args = File.ReadAllText(Path.Combine(processo, "cmdline")).Split(ChrW(0))
            Catch ex As Exception
            End Try
            Dim i As Integer = Array.FindIndex(args, Function(a) a.EndsWith(programa))
            If i >= 0 AndAlso opcao IsNot Nothing Then i = Array.IndexOf(args, opcao, i)
            If i >= 0 AndAlso i + 1 < args.Length Then
                ' The server without an argument keeps its data in "dados" beside it.
                Return If(args(i + 1) = "", Path.Combine(Path.GetDirectoryName(args(i)), "dados"), args(i + 1))
            End If
        Next
        Return Nothing
    End Function

    Private Function AchaRaiz() As String
        Dim pasta As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(pasta, "src", "Banco", "DB_Cliente.sql"))
            pasta = Path.GetDirectoryName(pasta.TrimEnd("/"c))
        Loop
        Return pasta
    End Function

    ''' <summary>
    ''' A new current folder holding an empty DB_Cliente.mdb made from its schema, opened as Main
    ''' opens it; with licenca, a licence row for this machine stamped today (what a user who passed
    ''' the licence check holds); with carga, the DB_Remoto.mdb of a carga downloaded by the
    ''' program's own DownloadCarga.
    ''' </summary>
    Public Function NovaPasta(Optional ByVal licenca As Boolean = True, Optional ByVal carga As Boolean = True) As String
        For Each relogio As Windows.Forms.Timer In Relogios
            relogio.Dispose()
        Next
        Relogios.Clear()
        For Each janela As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToList
            janela.Dispose()
        Next
        ' Handles what an earlier test left queued, e.g. the quit of an Application.Exit with no loop
        ' running, which would otherwise close this test's first dialog at once.
        Windows.Forms.Application.DoEvents()
        ' A new start's state: no program settings in Mono's per-user registry (a fresh machine), and
        ' what Main and the jobs set in this process back to its first value.
        Try
            Interaction.DeleteSetting("VALBERA", principal.NomedoPrograma)
        Catch ex As ArgumentException
        End Try
        GetType(principal).GetField("PrimeiraExecução", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, False)
        parametros.selecionado = New inf_dm_pedido
        funcoes.pedidotransmitir = False
        principal.ExistemPedidosParaAnalise = False
        Vigia(Limite)
        principal.ConexãoBD_Cliente.FechaConexao()
        principal.ConexãoBD_Remoto.FechaConexao()
        Dim pasta As String = Path.Combine(Path.GetTempPath(), "elnonix-testes", Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(pasta)
        Executa("sqlite3 """ & Path.Combine(pasta, "DB_Cliente.mdb") & """ < """ & Path.Combine(Raiz, "src", "Banco", "DB_Cliente.sql") & """")
        Directory.SetCurrentDirectory(pasta)
        principal.DefiniIdiomaDoAPP2()
        principal.Licenca = Nothing
        Assert.True(principal.ConexãoBD_Cliente.Conecta(utlconexaoOle.Banco_Conectar.DB_Cliente))
        principal.Info = funcoes.PegaInfoMaquina()
        If licenca Then
            Dim cmd = AtualizacaoWS.Command("insert into valbera_licenca(licenca, idmaquina, situacao, destroyer, tempodamaquina) values (?, ?, 'A', 'N', ?)", principal.ConexãoBD_Cliente.RetConexão)
            cmd.Parameters.AddWithValue("?", LicencaTeste)
            cmd.Parameters.AddWithValue("?", principal.Info.idmaquina)
            cmd.Parameters.AddWithValue("?", Date.Now)
            cmd.ExecuteNonQuery()
            Assert.True(funcoes.LicençaExiste())
            principal.Info.licença = principal.Licenca
        End If
        If carga Then
            Dim Sinc As New Sincronizacao
            Assert.True(Sinc.DownloadCarga(principal.WS.PegaCarga(principal.Licenca, principal.Info.idmaquina)(0)))
            Sinc.SplashSincronizacao.Dispose()
            Assert.True(principal.ConexãoBD_Remoto.Conecta(utlconexaoOle.Banco_Conectar.DB_Remoto))
        End If
        Return pasta
    End Function

    ''' <summary>Tips off (valbera_config.statusvcsabia 'I') and no pop-up campaign in force: the main window opens alone.</summary>
    Public Sub SemDicasNemPopUp()
        AtualizacaoWS.Command("insert into valbera_config(statusvcsabia) values ('I')", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        AtualizacaoWS.Command("update valbera_marketing set status = 'I' where tipo = 'PU'", principal.ConexãoBD_Remoto.RetConexão).ExecuteNonQuery()
    End Sub

    Private ReadOnly Relogios As New List(Of Windows.Forms.Timer)

    ''' <summary>
    ''' Once a visible form of type T is open and pronto holds for it (the modal dialog the program
    ''' waits on), runs acao on it once from a timer of that dialog's message loop, as the user acting
    ''' on it. An exception goes to erros and closes that form: under Mono one thrown in a Tick ends
    ''' the test host. The timers stop at the next NovaPasta.
    ''' </summary>
    Public Sub AoAbrir(Of T As Windows.Forms.Form)(ByVal acao As Action(Of T), Optional ByVal pronto As Func(Of T, Boolean) = Nothing, Optional ByVal erros As List(Of String) = Nothing)
        Dim relogio As New Windows.Forms.Timer With {.Interval = 300}
        AddHandler relogio.Tick, Sub()
                                     For Each f As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToList
                                         If TypeOf f Is T AndAlso f.Visible AndAlso (pronto Is Nothing OrElse pronto(DirectCast(f, T))) Then
                                             relogio.Stop()
                                             Try
                                                 acao(DirectCast(f, T))
                                             Catch ex As Exception
                                                 If erros IsNot Nothing Then erros.Add(ex.ToString)
                                                 f.Close()
                                             End Try
                                             Exit For
                                         End If
                                     Next
                                 End Sub
        Relogios.Add(relogio)
        relogio.Start()
    End Sub

    ''' <summary>Answers the next message box with the button of that text; returns the list its caption goes into.</summary>
    Public Function Responde(ByVal botao As String) As List(Of String)
        Dim vistas As New List(Of String)
        AoAbrir(Of Windows.Forms.Form)(Sub(f)
                                           vistas.Add(f.Text)
                                           f.Controls.OfType(Of Windows.Forms.Button).First(Function(b) b.Text = botao).PerformClick()
                                       End Sub, Function(f) f.GetType.Name = "MessageBoxForm")
        Return vistas
    End Function

    ''' <summary>
    ''' Once the test has run for segundos, disposes every window still open and notes it in SemResposta,
    ''' so an unanswered dialog ends its test (failed by Vigiado) instead of hanging the run. From then
    ''' on a new guard does so every second: this one stays busy while a window it ends opens another.
    ''' </summary>
    Private Sub Vigia(ByVal segundos As Integer)
        Dim fim As Date = Date.Now.AddSeconds(segundos)
        Dim relogio As New Windows.Forms.Timer With {.Interval = 500}
        AddHandler relogio.Tick, Sub()
                                     If Date.Now < fim Then Return
                                     relogio.Stop()
                                     Vigia(1)
                                     For Each f As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).Where(Function(x) x.Visible).ToList
                                         SemResposta.Add(f.GetType.Name & " """ & f.Text & """")
                                         Try
                                             f.Dispose()
                                         Catch ex As Exception
                                             SemResposta.Add(ex.Message)
                                         End Try
                                     Next
                                 End Sub
        Relogios.Add(relogio)
        relogio.Start()
    End Sub

    Public Sub Executa(ByVal comando As String)
        Dim p As Process = Process.Start(New ProcessStartInfo("bash", "-c """ & comando.Replace("""", "\""") & """") With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    ''' <summary>One value read from DB_Cliente.mdb or DB_Remoto.mdb through the program's OleDb path.</summary>
    Public Function Valor(ByVal sql As String, Optional ByVal remoto As Boolean = False) As Object
        Dim conexao As utlconexaoOle = If(remoto, principal.ConexãoBD_Remoto, principal.ConexãoBD_Cliente)
        Return AtualizacaoWS.Command(sql, conexao.RetConexão).ExecuteScalar()
    End Function

End Module

''' <summary>Fails a test whose windows the guard (Ambiente.Vigia) had to end.</summary>
Public Class Vigiado
    Inherits Sdk.BeforeAfterTestAttribute

    Public Overrides Sub After(ByVal metodo As MethodInfo)
        Dim fechadas As String = String.Join(", ", SemResposta)
        SemResposta.Clear()
        Assert.True(fechadas = "", "Sem resposta em " & Limite & " s, fechadas pela guarda: " & fechadas)
    End Sub

End Class
