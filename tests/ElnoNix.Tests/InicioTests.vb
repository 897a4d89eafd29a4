Imports System.Globalization
Imports System.Reflection
Imports System.Threading

' Job 1 (start) and the rules it rests on.
<Collection("Programa"), Vigiado>
Public Class InicioTests

    <Fact>
    Public Sub DefiniIdiomaDoAPP2_usa_formatos_pt_BR_e_RestauraIdiomadoAPP2_volta_ao_original()
        ' The thread culture is saved so the Finally can put it back even when an assert fails,
        ' and no pt-BR formats are left on the thread for later tests in the same collection.
        Dim original As CultureInfo = Thread.CurrentThread.CurrentCulture
        Try
            principal.DefiniIdiomaDoAPP2()
            ' In pt-BR "." groups thousands and "," marks decimals, so CDbl reads "1.234,5" as
            ' 1234.5. That only works if DefiniIdiomaDoAPP2 switched the thread culture.
            Assert.Equal(1234.5, CDbl("1.234,5"))
            ' The pt-BR short date pattern puts the day first and the month second, with a
            ' four-digit year.
            Assert.Equal("31/12/2026", New Date(2026, 12, 31).ToShortDateString)
            principal.RestauraIdiomadoAPP2()
            ' The restore is checked by culture name against principal.culturaAtual, not against
            ' the culture saved above.
            Assert.Equal(principal.culturaAtual.Name, Thread.CurrentThread.CurrentCulture.Name)
        Finally
            Thread.CurrentThread.CurrentCulture = original
        End Try
    End Sub

    <Fact>
    Public Sub Sem_licença_Main_mostra_a_recusa_e_termina_sem_gravar_licença()
        ' With no licence row and no carga in the folder, Main has to go through the licence
        ' window.
        NovaPasta(licenca:=False, carga:=False)
        ' The client connection is closed so Main opens its own. The test reconnects afterwards to
        ' read the licence table.
        principal.ConexãoBD_Cliente.FechaConexao()
        ' An empty key is refused; then "Cancelar".
        Dim recusa As List(Of String) = Responde("OK")
        AoAbrir(Of frmMinhaLicença)(Sub(f)
                                       f.btnOk.PerformClick()
                                       f.btnCancel.PerformClick()
                                   End Sub)
        ' Main returns only once the licence window is cancelled and no form is left.
        principal.Main()
        Assert.Equal({principal.NomedoPrograma}, recusa)
        Assert.True(principal.ConexãoBD_Cliente.Conecta(utlconexaoOle.Banco_Conectar.DB_Cliente))
        ' sqlite count(*) comes back as Long, hence 0L. Cancelling must store no licence.
        Assert.Equal(0L, Valor("select count(*) from valbera_licenca"))
        Assert.Equal(0, Windows.Forms.Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub Com_licença_e_carga_Main_abre_a_janela_principal_e_F12_encerra()
        NovaPasta()
        ' Tips and the pop-up campaign are switched off so that no extra window stands between
        ' Main and the F12 handler.
        SemDicasNemPopUp()
        principal.ConexãoBD_Cliente.FechaConexao()
        principal.ConexãoBD_Remoto.FechaConexao()
        Dim rodape As String = Nothing
        AoAbrir(Of frmprincipal)(Sub(janela)
                                     ' The footer is read inside the handler, before F12 closes
                                     ' the window.
                                     rodape = janela.lblIDmaquina.Text & "|" & janela.LblLicença.Text & "|" & janela.lblVersão.Text
                                     ' F12 as the window gets it (KeyPreview): its KeyDown.
                                     GetType(Windows.Forms.Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(janela, {New Windows.Forms.KeyEventArgs(Windows.Forms.Keys.F12)})
                                 End Sub)
        principal.Main()
        Assert.Equal("Id da Maquina: " & principal.Info.idmaquina & "| Licença Ativa: " & LicencaTeste & "|Versão: " & GetType(principal).Assembly.GetName().Version.ToString, rodape)
        Assert.Equal(0, Windows.Forms.Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub LicençaExiste_acha_a_licença_desta_maquina()
        NovaPasta(licenca:=True, carga:=False)
        ' Licenca is cleared so the next assert proves LicençaExiste loaded it.
        principal.Licenca = Nothing
        Assert.True(funcoes.LicençaExiste())
        Assert.Equal(LicencaTeste, principal.Licenca)
    End Sub

    <Fact>
    Public Sub Sem_licença_nem_brivomex_mdb_LicençaExiste_falha_e_apaga_DB_Remoto()
        Dim pasta As String = NovaPasta(licenca:=False, carga:=False)
        ' An empty DB_Remoto.mdb, which LicençaExiste must delete when it finds no licence.
        File.WriteAllText(Path.Combine(pasta, "DB_Remoto.mdb"), "")
        Dim primeira As Boolean = False
        Assert.False(funcoes.LicençaExiste(primeira))
        Assert.False(primeira)
        Assert.False(File.Exists(Path.Combine(pasta, "DB_Remoto.mdb")))
    End Sub

    <Fact>
    Public Sub Licença_de_uma_versão_anterior_em_brivomex_mdb_é_trazida_para_DB_Cliente()
        Dim pasta As String = NovaPasta(licenca:=False, carga:=False)
        Dim bkp As String = Path.Combine(pasta, "brivomex.mdb")
        ' Builds brivomex.mdb with the DB_Cliente schema through the sqlite3 command line.
        Executa("sqlite3 """ & bkp & """ < """ & Path.Combine(Raiz, "src", "Banco", "DB_Cliente.sql") & """")
        Executa("sqlite3 """ & bkp & """ ""insert into valbera_licenca values('LIC-ANTIGA', '" & principal.Info.idmaquina & "', 'A', 'N', null, null)""")
        Dim primeira As Boolean = False
        ' The byref flag comes back True only when the licence was carried over from brivomex.mdb.
        Assert.True(funcoes.LicençaExiste(primeira))
        Assert.True(primeira)
        Assert.Equal("LIC-ANTIGA", principal.Licenca)
        Assert.Equal("LIC-ANTIGA", Valor("select licenca from valbera_licenca where idmaquina = '" & principal.Info.idmaquina & "'"))
    End Sub

End Class
