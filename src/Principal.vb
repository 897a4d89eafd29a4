' Starts the desktop application. Main reads the command line, forces a Brazilian Portuguese
' culture and opens the local client database. It then sets the web service address and either
' connects to the remote database (syncing first if needed) or obtains a license from the server
' before opening the main form. Module-level fields hold state shared across the program: the web
' service proxy, three OleDb connection wrappers, the machine user string and the original
' culture. TestedeWebService must run before LicençaExiste because it sets PrimeiraExecução, which
' is passed into the license check.
Imports System.Diagnostics
Imports System.Threading
Imports System.Globalization
Imports System.Reflection
Imports System.Data.OleDb

Module principal
    Public WS As New BrivoMexWebService.BrivoMexServer
    Public ConexãoBD_Cliente As New utlconexaoOle
    Public ConexãoBD_Remoto As New utlconexaoOle
    Public ConexãoBD_Bkp As New utlconexaoOle
    Public Trans As OleDbTransaction
    ''' <summary>
    ''' Built once at module load as MACHINE\USER in upper case, e.g. host pc01 and user ana give
    ''' PC01\ANA.
    ''' </summary>
    Public Usuario As String = Environment.MachineName.ToUpper & "\" & Environment.UserName.ToUpper
    Public ExistemPedidosParaAnalise As Boolean = False
    Public NomedoPrograma As String = My.Application.Info.ProductName
    Public Licenca As String
    Public Info As New inf_DM_Maquina
    Public culturaBrasileira As New CultureInfo("pt-BR")
    ''' <summary>
    ''' Captured when the module initializes, before DefiniIdiomaDoAPP2 replaces the culture, so
    ''' RestauraIdiomadoAPP2 has the original to return to.
    ''' </summary>
    Public culturaAtual As CultureInfo = Application.CurrentCulture
    Public janelagerenciamento As Boolean = False
    Public janelaprincipal As Boolean = False
    ''' <summary>
    ''' Holds the decimal separator of the culture in effect before pt-BR is forced; it is only
    ''' assigned while still empty.
    ''' </summary>
    Public sd As String = String.Empty
    ''' <summary>
    ''' Set by TestedeWebService when the saved version differs from the running one, then handed to
    ''' LicençaExiste.
    ''' </summary>
    Private PrimeiraExecução As Boolean = False
    Public Credenciais As New System.Net.NetworkCredential
    Public conexãoLocal As Boolean = False
    Public SplashPrincipal As frmSplash
    Public Declare Function SetForegroundWindow Lib "user32" (ByVal hwnd As IntPtr) As Integer
    Sub Main()

        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        WS.Timeout = 999999

        ''Verifica se foi passado algum parametro na linha de comando.
        Dim cmd() As String = Environment.GetCommandLineArgs()

        ' The loop also checks element 0, the executable path; only an exact, case-sensitive
        ' /local sets conexãoLocal, which later makes TestedeWebService replace WS.Url with its
        ' fixed local address.
        If cmd.Length > 1 Then

            For Each parametro As String In cmd
                Try
                    If parametro = "/local" Then
                        conexãoLocal = True
                    End If
                Catch exc As Exception

                End Try
            Next

        End If

        SplashPrincipal = New frmSplash()

        ' Culture is forced before any form logic runs so dates use dd/MM/yyyy and numbers use a
        ' comma as decimal separator.
        DefiniIdiomaDoAPP2()

        ' UBound of the process array is its count minus one, so a value above 0 means another
        ' process with this name is already running.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then ActivatePrevInstance(Process.GetCurrentProcess.ProcessName)
        SplashPrincipal.Show()

        Try
            ' If the local client database cannot be opened, the If is skipped and Main returns
            ' without any message.
            If ConexãoBD_Cliente.Conecta(utlconexaoOle.Banco_Conectar.DB_Cliente) = True Then
                ''Verifica se o aplicativo ja foi executado antes.
                ''Verifica se o WS esta disponivel.
                TestedeWebService()
                Info = PegaInfoMaquina()

                If LicençaExiste(PrimeiraExecução) Then

                    ' The first sync runs only when the remote connection fails; its errors are
                    ' logged, and the second Conecta call below decides whether the app opens.
                    If ConexãoBD_Remoto.Conecta(utlconexaoOle.Banco_Conectar.DB_Remoto) = False Then

                        ' The notice appears only when the remote connection failed on a run where
                        ' the saved version differed from the running one.
                        If PrimeiraExecução = True Then
                            MessageBox.Show("Foram importadas algumas informações da versão anterior do BrivoMex, entretanto é necessário uma nova sincronização." + ControlChars.NewLine + "Não se preocupe esta será rápida!", NomedoPrograma, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
                        End If

                        Try
                            Dim Sinc As New Sincronizacao
                            Sinc.PrimeiraSincronizacao = True
                            Sinc.IniciaSincronizacao()
                        Catch ex As Exception
                            LogErro("Erro na primeira sincronização. Erro: " & ex.Message)
                        End Try
                    End If

                    ' Reached either directly or after the sync; failing here ends Main with the
                    ' support message instead of opening the main form.
                    If ConexãoBD_Remoto.Conecta(utlconexaoOle.Banco_Conectar.DB_Remoto) = True Then
                        PegaParametros()
                        ' Shows the Url chosen by TestedeWebService.
                        frmprincipal.lblWS.Text = "Endereço configurado: " & WS.Url.ToString() & " "
                        ''Cria a janela Principal.
                        Application.Run(frmprincipal)
                    Else
                        MessageBox.Show("Ocorreu um erro durante a sincronização. Entre em contato com o suporte.")
                    End If

                Else

                    ' Filled by TestedeConexão with the reason shown when the server cannot be
                    ' reached.
                    Dim mensageminformação As String = String.Empty
                    ''obter licença no servidor e verificar se o servidor esta online
                    If TestedeConexão(mensageminformação) = True Then
                        ' Without a license, one is requested through frmMinhaLicença; this path
                        ' opens the main form without connecting to the remote database or setting
                        ' the Url label.
                        If frmMinhaLicença.GravaLicença() = True Then
                            PegaParametros()
                            Application.Run(frmprincipal)
                        Else
                            Application.Exit()
                        End If
                    Else
                        MessageBox.Show(mensageminformação & ControlChars.NewLine & "O aplicativo será fechado", NomedoPrograma, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
                        Application.Exit()
                    End If
                End If
            End If
        Catch ex As Exception
            SplashPrincipal.Close()
            MessageBox.Show(ex.Message, NomedoPrograma, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
            Application.Exit()
        End Try


    End Sub

    Sub TestedeWebService()
        Try
            ' Reads the config table through ConexãoBD_Cliente, so Main only calls this after that
            ' connection succeeded.
            Dim oleDbDataAdapter1 As OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_config", ConexãoBD_Cliente.RetConexão)
            Dim dataTable1 As DataTable = New DataTable()
            ' Starts as the proxy's built-in Url, so an empty webservice column or an empty table
            ' keeps it.
            Dim endereço As New Uri(WS.Url)

            ' Compares the version saved in the per-user VB settings in the registry with the
            ' running assembly version; a missing setting returns empty and therefore also counts
            ' as a first run.
            If Interaction.GetSetting("VALBERA", NomedoPrograma, "Versão", "") <> My.Application.Info.Version.ToString Then
                'Rotina para executar somente na primeira vez que o aplicativo for executado ou quando houver uma nova atualização
                PrimeiraExecução = True
            End If

            oleDbDataAdapter1.Fill(dataTable1)

            If dataTable1.Rows.Count > 0 Then

                ' Only the first row is read; an invalid address makes the Uri constructor throw,
                ' and the Catch logs it with WS.Url unchanged and the local override not applied.
                If dataTable1.Rows(0).Item("webservice").ToString <> String.Empty Then
                    endereço = New Uri(CType(dataTable1.Rows(0).Item("webservice"), String))
                End If
            End If

            ' On a first run the address from valbera_config is not applied; WS keeps its
            ' built-in Url, and the saved version lets the next run apply the stored one.
            If PrimeiraExecução Then
                Interaction.SaveSetting("VALBERA", NomedoPrograma, "Versão", My.Application.Info.Version.ToString)
            ElseIf PrimeiraExecução = False Then
                ''ao atualizar o servidor no console de administração, deve atualizar o endereço do WS automaticamente
                WS.Url = endereço.AbsoluteUri
            End If

            ' Runs last so /local or an attached debugger overrides both the stored and the
            ' built-in address.
            If conexãoLocal Or System.Diagnostics.Debugger.IsAttached Then
                WS.Url = "http://192.168.1.65:8001/dmv5"
            End If

        Catch ex As Exception
            LogErro("Erro ao configurar endereços de webservices. Erro: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' dtFormat and nFormat end up referring to culturaBrasileira's own format objects, so its
    ''' formats are changed too; they are then assigned to a fresh pt-BR culture, e.g. 1234.5
    ''' displays as 1.234,5.
    ''' </summary>
    Sub DefiniIdiomaDoAPP2()

        Dim culturabr As New CultureInfo("pt-BR")
        Dim dtFormat As New DateTimeFormatInfo
        Dim nFormat As New NumberFormatInfo

        dtFormat = culturaBrasileira.DateTimeFormat
        dtFormat.DateSeparator = "/"
        dtFormat.ShortDatePattern = "dd/MM/yyyy"
        dtFormat.ShortTimePattern = "HH:mm:ss"

        nFormat = culturaBrasileira.NumberFormat
        nFormat.NumberDecimalSeparator = ","
        nFormat.NumberGroupSeparator = "."
        nFormat.CurrencyDecimalSeparator = ","
        nFormat.CurrencyGroupSeparator = "."
        nFormat.PercentDecimalSeparator = ","
        nFormat.PercentGroupSeparator = "."

        culturabr.DateTimeFormat = dtFormat
        culturabr.NumberFormat = nFormat

        ' Must run before the culture switch below, otherwise it would record the forced comma
        ' instead of the machine's original separator.
        If sd = String.Empty Then sd = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator

        'FORCAR LINGUA DO APP PARA PTBR
        Application.CurrentCulture = culturabr
        Thread.CurrentThread.CurrentCulture = culturabr
        Thread.CurrentThread.CurrentUICulture = culturabr

    End Sub

    ''' <summary>
    ''' Reverts the application and the calling thread to the culture captured at module load; other
    ''' threads keep whatever culture they had.
    ''' </summary>
    Sub RestauraIdiomadoAPP2()

        Application.CurrentCulture = culturaAtual
        Thread.CurrentThread.CurrentCulture = culturaAtual
        Thread.CurrentThread.CurrentUICulture = culturaAtual

    End Sub

End Module
