' Keeps the local databases in step with the web service WS: licence state, the service URL and
' FTP settings, three kinds of marketing campaign, and queued events that are sent upward.
' Busca_HTTP_FTP fills the module-level Server DataSet and Credenciais, and the FU and SP
' marketing methods read server1, usuario1 and senha1 from Server, so it has to run before them.
' The marketing methods first mark every campaign of their tipo as 'I', then upsert each campaign
' returned by the service as 'A', and then upsert a detail table keyed by cod_marketing. Local
' database work is bracketed by RestauraIdiomadoAPP2 before it and DefiniIdiomaDoAPP2 after it.
' CaminhoNaPasta confines every download target to its image folder.
Imports System.Data.OleDb
Imports System.IO

Partial Module AtualizacaoWS

    ''' <summary>
    ''' InicioFim "F" also stamps ultimaconexao and tempodamaquina, and any other value writes only
    ''' situacao. The result is "SIM" when DB_Remoto.mdb is absent from the current directory and
    ''' situacao is "A"; otherwise it is the service's atualiza text. If WS.Licenca throws,
    ''' dsLicenca stays an empty DataSet, so the update block's Tables(0) read is caught, but the
    ''' reads at the end of the function raise to the caller.
    ''' </summary>
    Public Function AtualizaLicenca(ByVal InicioFim As String) As String
        Dim dsLicenca As New DataSet
        Dim Retorno As String
        Try
            ' Failure here is only shown to the user; execution continues with whatever dsLicenca
            ' holds.
            dsLicenca = WS.Licenca(Licenca, Info.idmaquina)
        Catch ex As Exception
            MessageBox.Show("Erro ao tentar acessar o WebService WS.Licenca." & ex.Message)
        End Try

        'SE HOUVE ATUALIZAÇÃO DA LICENÇA PELO METODO WS.Licença
        Try
            ' Only the first row's atualiza value decides whether the local licence table is
            ' touched at all.
            If dsLicenca.Tables(0).Rows(0).Item("atualiza").ToString = "SIM" Then
                ' Opens the RestauraIdiomadoAPP2 / DefiniIdiomaDoAPP2 pair that surrounds the
                ' local writes below; the pair closes only on the success path of this block.
                RestauraIdiomadoAPP2()
                Dim Sql2 As String
                For li As Integer = 0 To dsLicenca.Tables(0).Rows.Count - 1
                    If InicioFim = "F" Then
                        ' The server's datahora is parsed by CDate under the current culture and
                        ' re-emitted in the fixed yyyy-MM-dd HH:mm:ss layout, so the literal
                        ' stored does not depend on how the server formatted it; tempodamaquina
                        ' takes the local clock in the same layout.
                        Sql2 = "update valbera_licenca set situacao=?,ultimaconexao='" & Format(CDate(dsLicenca.Tables(0).Rows(0).Item("datahora").ToString), "yyyy-MM-dd HH:mm:ss") & "',tempodamaquina='" & Format(Date.Now, "yyyy-MM-dd HH:mm:ss") & "'"
                    Else
                        Sql2 = "update valbera_licenca set situacao=?"
                    End If

                    ' There is no WHERE clause, so every row of valbera_licenca receives the same
                    ' values.
                    Dim cmd2 As OleDbCommand = Command(Sql2, ConexãoBD_Cliente.RetConexão)
                    ' OleDb binds "?" placeholders by position, not by name, so this single
                    ' parameter fills situacao in either statement variant.
                    cmd2.Parameters.AddWithValue("?", dsLicenca.Tables(0).Rows(0).Item("situacao").ToString)
                    cmd2.ExecuteNonQuery()
                Next
                DefiniIdiomaDoAPP2()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


        'PREPARA A LICENÇA PARA ATUALIZAR A SITUAÇAO DA LICENÇA NO BANCO DE DADOS REMOTO
        Retorno = String.Empty
        Try
            ' Reports this machine to the service with the current timestamp, the machine id
            ' passed through Criptografa in mode "C", the user and the hardware and OS details
            ' from Info; the service's reply decides the branch below.
            Retorno = WS.Licenca_Grava(Licenca, Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), Criptografa(Info.idmaquina, "C"), Usuario, Info.cpu, Info.disk, Info.diskspace, Info.OS, Info.Memory, Info.VersãoPE)
        Catch ex As Exception
            Retorno = "Erro no WebService.: " & ex.Message
        End Try
        ' A numeric reply is kept as the connection code. Any other reply, including the "Erro no
        ' WebService.: " text built by the catch above, is shown in a message box and cod_conexao
        ' keeps its previous value.
        If IsNumeric(Retorno) Then
            Info.cod_conexao = Retorno
        Else
            MessageBox.Show(Retorno)
        End If

        'SE ARQUIVO DB_Remoto NÃO EXISTE E SITUAÇÃO É ATIVO, É O PRIMEIRO LOGIN, FORÇA ATUALIZAÇÃO
        If File.Exists(My.Computer.FileSystem.CurrentDirectory & "\" & "DB_Remoto.mdb") = False And dsLicenca.Tables(0).Rows(0).Item("situacao").ToString = "A" Then
            ' The file check uses the process's current directory, not the application folder, so
            ' a changed working directory also triggers this forced "SIM".
            Return "SIM"
        End If
        ' The service's atualiza value is returned as-is, so callers compare against the exact
        ' text the service sends.
        Return dsLicenca.Tables(0).Rows(0).Item("atualiza").ToString

    End Function

    ''' <summary>
    ''' Chooses the service URL and FTP credentials, and stores the URL with PED_TEMPDISP in
    ''' valbera_config. webservice2 is tried only when webservice1 is set but fails TestedeConexão. An
    ''' empty webservice1 leaves WS.Url as it was.
    ''' </summary>
    Public Sub Busca_HTTP_FTP()
        ' Server is module-level state that AtualizaMarketingFU and AtualizaMarketingSP read
        ' later, so replacing or clearing it here changes what those methods download.
        Server = WS.Busca_HTTP_FTP(Info.VersãoPE)
        If Server.Tables.Count > 0 Then
            If Server.Tables(0).Rows.Count > 0 Then
                If Server.Tables(0).Rows(0).Item("webservice1") <> String.Empty Then
                    WS.Url = Server.Tables(0).Rows(0).Item("webservice1")
                    Dim msgerro As String = ""
                    ' TestedeConexão runs against the webservice1 URL just assigned; if it fails
                    ' and webservice2 is empty, WS.Url keeps the failing webservice1 value.
                    If TestedeConexão(msgerro) = False Then
                        If Server.Tables(0).Rows(0).Item("webservice2") <> String.Empty Then
                            WS.Url = Server.Tables(0).Rows(0).Item("webservice2")
                        End If
                    End If
                End If
                Try
                    ' Any failure in building the credentials, such as SERVER1 not parsing as a
                    ' URI or a missing column, is only logged, and the config save below still
                    ' runs.
                    Dim url As Uri = New Uri(Server.Tables(0).Rows(0).Item("SERVER1"))

                    ' Only the host part of SERVER1 is kept, with port 7070 appended; a SERVER1
                    ' whose host is h gives Domain "h:7070".
                    Credenciais.Domain = url.Host & ":7070"
                    Credenciais.UserName = Server.Tables(0).Rows(0).Item("USUARIO2")
                    Credenciais.Password = Server.Tables(0).Rows(0).Item("SENHA2")
                Catch ex As Exception
                    LogErro("Erro ao preencher credenciais para login no FTP")
                End Try

                ' The config row is written only when PED_TEMPDISP is non-empty, so an empty value
                ' leaves the stored webservice URL unchanged as well.
                If Server.Tables(0).Rows(0).Item("PED_TEMPDISP").ToString <> String.Empty Then
                    Dim ds As New DataSet
                    Dim sql As String = String.Empty
                    Dim sqlConfig As String = "select * from valbera_config"
                    ' The read exists only to choose between insert and update below.
                    Dim Da As OleDbDataAdapter = DataAdapter(sqlConfig, ConexãoBD_Cliente.RetConexão)
                    Da.Fill(ds)
                    RestauraIdiomadoAPP2()
                    ' valbera_config is kept as a single row. It is inserted when empty; otherwise an
                    ' update without WHERE rewrites every row.
                    If ds.Tables(0).Rows.Count = 0 Then
                        sql = "insert into valbera_config(webservice, ped_tempdisp) values(?, ?)"
                    Else
                        sql = "update valbera_config set webservice=?, ped_tempdisp = ?"
                    End If
                    Dim Cmd As OleDbCommand = Command(sql, ConexãoBD_Cliente.RetConexão)
                    ' Saves whichever URL was finally chosen, so after a fallback valbera_config
                    ' holds webservice2.
                    Cmd.Parameters.AddWithValue("?", WS.Url)
                    Cmd.Parameters.AddWithValue("?", Server.Tables(0).Rows(0).Item("PED_TEMPDISP"))
                    Cmd.ExecuteNonQuery()
                    DefiniIdiomaDoAPP2()


                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Syncs campaigns of tipo LA for this licence. The status reset before the loop means that a
    ''' campaign missing from the reply stays 'I'. The reply can also be empty, which leaves every
    ''' LA campaign 'I'. Because an exception ends the loop, rows processed before it are 'A' again
    ''' while the rest stay 'I'.
    ''' </summary>
    Public Sub AtualizaMarketingLA()
        Try
            Dim dsMarketing As New DataSet
            Dim dsMarketingIMG As New DataSet
            ' Unlike the FU and SP calls, this request is scoped to the licence.
            dsMarketing = WS.MarketingLA(Licenca)
            Dim Sql As String
            Dim Sql2 As String
            Dim Parametros As Object()
            ' Runs before any upsert, so every LA row is inactive until the loop reactivates the
            ' ones the service still returns.
            Dim Cmd As OleDbCommand = Command("update valbera_marketing set status = 'I' where tipo ='LA'", ConexãoBD_Remoto.RetConexão)
            Cmd.ExecuteNonQuery()
            For x As Integer = 0 To dsMarketing.Tables(0).Rows.Count - 1
                ' The lookup matches both tipo 'LA' and cod_marketing, but the update below
                ' filters only on cod_marketing.
                Dim DA As OleDbDataAdapter = DataAdapter("select * from valbera_marketing where tipo='LA' and cod_marketing=?", ConexãoBD_Remoto.RetConexão)
                DA.SelectCommand.Parameters.AddWithValue("?", CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")))
                Dim dt As New DataTable
                DA.Fill(dt)
                RestauraIdiomadoAPP2()
                If dt.Rows.Count = 0 Then
                    ' Dates are embedded as text literals rather than parameters, and the insert
                    ' uses MM/dd/yyyy; for example day 5 of month 3 becomes '03/05/yyyy'.
                    ' Convert.ToDateTime parses the service value under the current culture.
                    Sql = "insert into valbera_marketing(cod_marketing,descricao,inicio,fim,tipo,status) " & _
                    " values(?" & _
                    ",?" & _
                    ",'" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("inicio").ToString), "MM/dd/yyyy") & _
                    "','" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("fim").ToString), "MM/dd/yyyy") & _
                    "',?" & _
                    ",'A')"
                    ' Parameter order must follow the placeholders: cod_marketing, descricao, then
                    ' tipo; status is fixed at 'A' in the SQL text.
                    Parametros = New Object() {CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")), _
                    dsMarketing.Tables(0).Rows(x).Item("descricao").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString}
                Else
                    ' The update writes its dates as yyyy/MM/dd and reactivates the row by setting
                    ' status='A'.
                    Sql = "update valbera_marketing set descricao=?" & _
                    ",inicio='" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("inicio").ToString), "yyyy/MM/dd") & _
                    "',fim='" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("fim").ToString), "yyyy/MM/dd") & _
                    "',tipo=?" & _
                    ",status='A' where cod_marketing=?"
                    ' Here cod_marketing moves to the end because it fills the WHERE placeholder.
                    Parametros = New Object() {dsMarketing.Tables(0).Rows(x).Item("descricao").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString, _
                    CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing"))}
                End If
                Dim cmd2 As OleDbCommand = Command(Sql, ConexãoBD_Remoto.RetConexão)
                For Each Parametro As Object In Parametros
                    cmd2.Parameters.AddWithValue("?", Parametro)
                Next
                cmd2.ExecuteNonQuery()
                DefiniIdiomaDoAPP2()

                ' The detail table holds the message text for the campaign and is upserted the
                ' same way, by looking up cod_marketing with tipo 'LA'.
                Dim Da2 As OleDbDataAdapter = DataAdapter("select * from valbera_marketinglapu where tipo='LA' and cod_marketing=?", ConexãoBD_Remoto.RetConexão)
                Da2.SelectCommand.Parameters.AddWithValue("?", CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")))
                Dim dt2 As New DataTable
                Da2.Fill(dt2)
                RestauraIdiomadoAPP2()
                If dt2.Rows.Count = 0 Then
                    Sql2 = "insert into valbera_marketinglapu(cod_marketing,mensagem,tipo) " & _
                    " values(?,?,?)"
                    Parametros = New Object() {CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")), _
                    dsMarketing.Tables(0).Rows(x).Item("mensagem").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString}
                Else
                    ' The update matches on cod_marketing only.
                    Sql2 = "update valbera_marketinglapu set mensagem=?" & _
                    ",tipo=?" & _
                    " where cod_marketing=?"
                    Parametros = New Object() {dsMarketing.Tables(0).Rows(x).Item("mensagem").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString, _
                    CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing"))}
                End If
                Dim cmd3 As OleDbCommand = Command(Sql2, ConexãoBD_Remoto.RetConexão)
                For Each Parametro As Object In Parametros
                    cmd3.Parameters.AddWithValue("?", Parametro)
                Next
                cmd3.ExecuteNonQuery()
                DefiniIdiomaDoAPP2()
            Next


        Catch ex As Exception
            ' Restores the closing half of the pair when an exception skips it inside the loop;
            ' the error, with its stack trace, goes to the log rather than to the user.
            DefiniIdiomaDoAPP2()
            LogErro("Falha ao executar: Atualização.AtualizaMarketingLA - " & ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as AtualizaMarketingLA for FU campaigns, with valbera_marketingfu holding the file
    ''' name, plus a best-effort fetch of a matching jpg or png image. It reads server1, usuario1
    ''' and senha1 from Server, so Busca_HTTP_FTP must have run first.
    ''' </summary>
    Public Sub AtualizaMarketingFU()
        Try
            Dim dsMarketing As New DataSet
            RestauraIdiomadoAPP2()
            ' This call passes no licence, so the FU campaigns are the same for every
            ' installation.
            dsMarketing = WS.MarketingFU()
            ' Marks every FU campaign inactive before the loop, with the same effect on missing or
            ' unprocessed rows as in AtualizaMarketingLA.
            Dim Cmd As OleDbCommand = Command("update valbera_marketing set status = 'I' where tipo ='FU'", ConexãoBD_Remoto.RetConexão)
            Cmd.ExecuteNonQuery()
            DefiniIdiomaDoAPP2()
            Dim Sql As String
            Dim Sql2 As String
            Dim Parametros As Object()
            For x As Integer = 0 To dsMarketing.Tables(0).Rows.Count - 1
                ' The lookup matches cod_marketing regardless of tipo, so an existing row of
                ' another tipo with the same code is updated and given the FU values.
                Dim DA As OleDbDataAdapter = DataAdapter("select * from valbera_marketing where cod_marketing=?", ConexãoBD_Remoto.RetConexão)
                DA.SelectCommand.Parameters.AddWithValue("?", CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")))
                Dim dt As New DataTable
                DA.Fill(dt)
                RestauraIdiomadoAPP2()
                If dt.Rows.Count = 0 Then
                    ' Unlike the LA and SP inserts, this insert writes its dates as yyyy/MM/dd.
                    Sql = "insert into valbera_marketing(cod_marketing,descricao,inicio,fim,tipo,status) " & _
                    " values(?" & _
                    ",?" & _
                    ",'" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("inicio").ToString), "yyyy/MM/dd") & _
                    "','" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("fim").ToString), "yyyy/MM/dd") & _
                    "',?" & _
                    ",'A')"
                    Parametros = New Object() {CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")), _
                    dsMarketing.Tables(0).Rows(x).Item("descricao").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString}
                Else
                    Sql = "update valbera_marketing set descricao=?" & _
                    ",inicio='" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("inicio").ToString), "yyyy/MM/dd") & _
                    "',fim='" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("fim").ToString), "yyyy/MM/dd") & _
                    "',tipo=?" & _
                    ",status='A' where cod_marketing=?"
                    Parametros = New Object() {dsMarketing.Tables(0).Rows(x).Item("descricao").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString, _
                    CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing"))}
                End If
                Dim cmd2 As OleDbCommand = Command(Sql, ConexãoBD_Remoto.RetConexão)
                For Each Parametro As Object In Parametros
                    cmd2.Parameters.AddWithValue("?", Parametro)
                Next
                cmd2.ExecuteNonQuery()
                DefiniIdiomaDoAPP2()

                Dim Da2 As OleDbDataAdapter = DataAdapter("select * from valbera_marketingfu where cod_marketing=?", ConexãoBD_Remoto.RetConexão)
                Da2.SelectCommand.Parameters.AddWithValue("?", CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")))
                Dim dt2 As New DataTable
                Da2.Fill(dt2)
                RestauraIdiomadoAPP2()
                If dt2.Rows.Count = 0 Then
                    ' valbera_marketingfu stores the arquivo value exactly as received; it is
                    ' decrypted only to derive image names.
                    Sql2 = "insert into valbera_marketingfu(cod_marketing,arquivo) " & _
                    " values(?,?)"
                    Parametros = New Object() {CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")), _
                    dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString}
                Else
                    Sql2 = "update valbera_marketingfu set arquivo=?" & _
                    " where cod_marketing=?"
                    Parametros = New Object() {dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, _
                    CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing"))}
                End If
                Dim cmd3 As OleDbCommand = Command(Sql2, ConexãoBD_Remoto.RetConexão)
                For Each Parametro As Object In Parametros
                    cmd3.Parameters.AddWithValue("?", Parametro)
                Next
                cmd3.ExecuteNonQuery()
                DefiniIdiomaDoAPP2()
                ' Windows paths are case-insensitive, so the "FU" check and the "fu" creation
                ' refer to the same folder.
                If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.CurrentDirectory + "\imagens\FU") = False Then
                    My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.CurrentDirectory + "\imagens\fu")
                End If
                Dim rsFindArquivoJPG As String
                Dim rsFindArquivoPNG As String
                ' Image names come from the decrypted arquivo. An ending of "HTM" has its last 3
                ' characters replaced by "jpg" or "png", an ending of "HTML" has its last 4
                ' replaced, and any other name loses its last 4 characters before ".jpg" or ".png"
                ' is added. So "a.htm", "a.html" and "a.gif" all give "a.jpg". A decrypted name
                ' shorter than 3 characters makes Substring throw, which the outer catch logs,
                ' ending the loop.
                If Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Substring(Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Length - 3, 3).ToUpper = "HTM" Then
                    rsFindArquivoJPG = Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Substring(0, Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Length - 3) + "jpg"
                    rsFindArquivoPNG = Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Substring(0, Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Length - 3) + "png"
                ElseIf Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Substring(Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Length - 4, 4).ToUpper = "HTML" Then
                    rsFindArquivoJPG = Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Substring(0, Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Length - 4) + "jpg"
                    rsFindArquivoPNG = Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Substring(0, Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Length - 4) + "png"
                Else
                    rsFindArquivoJPG = Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Substring(0, Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Length - 4) + ".jpg"
                    rsFindArquivoPNG = Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Substring(0, Criptografa(dsMarketing.Tables(0).Rows(x).Item("arquivo").ToString, "D").Length - 4) + ".png"
                End If
                ' The inner Try around the JPG download swallows every download error, so this
                ' outer Catch, and with it the PNG download, runs only when checking or creating
                ' the folder throws.
                Try
                    If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.CurrentDirectory & "/imagens/fu/") = False Then
                        My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.CurrentDirectory & "/imagens/fu/")
                    End If
                    Try
                        ' The existence check uses the server1 value as stored, while the download
                        ' itself decrypts server1 with mode "D".
                        Dim I As String = Server.Tables(0).Rows(0).Item("server1").ToString & "/imagens/fu/" & rsFindArquivoJPG
                        If My.Computer.FileSystem.FileExists(I) = False Then
                            ' CaminhoNaPasta returns Nothing when the name would resolve outside
                            ' imagens/fu, and the download is then skipped without an error.
                            Dim DestinoJPG As String = CaminhoNaPasta(My.Application.Info.DirectoryPath + "/imagens/fu/", rsFindArquivoJPG)
                            If DestinoJPG IsNot Nothing Then
                                ' Arguments after the credentials are showUI False, a 5000 ms
                                ' timeout and overwrite True, so an existing local copy is
                                ' replaced.
                                My.Computer.Network.DownloadFile(Criptografa(Server.Tables(0).Rows(0).Item("server1").ToString, "D") & "/imagens/fu/" & rsFindArquivoJPG, DestinoJPG, Criptografa(Server.Tables(0).Rows(0).Item("usuario1").ToString, "D"), Criptografa(Server.Tables(0).Rows(0).Item("senha1").ToString, "D"), False, 5000, True)
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    Try
                        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.CurrentDirectory + "\imagens\FU") = False Then
                            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.CurrentDirectory + "\imagens\FU")
                        End If
                        Try
                            If My.Computer.FileSystem.FileExists(Criptografa(Server.Tables(0).Rows(0).Item("server1").ToString, "D") & "/imagens/fu/" & rsFindArquivoPNG) = False Then
                                ' Same containment rule as the JPG target; a rejected name skips
                                ' the PNG download.
                                Dim DestinoPNG As String = CaminhoNaPasta(My.Application.Info.DirectoryPath + "\imagens\fu\", rsFindArquivoPNG)
                                If DestinoPNG IsNot Nothing Then
                                    My.Computer.Network.DownloadFile(Criptografa(Server.Tables(0).Rows(0).Item("server1").ToString, "D") & "/imagens/fu/" & rsFindArquivoPNG,
                                                                     DestinoPNG,
                                                                     Criptografa(Server.Tables(0).Rows(0).Item("usuario1").ToString, "D"),
                                                                     Criptografa(Server.Tables(0).Rows(0).Item("senha1").ToString, "D"),
                                                                     False, 5000, True)
                                End If
                            End If
                        Catch ex2 As Exception
                        End Try
                    Catch ex3 As Exception
                        ' Only a failure to create the image folder reaches the user; download
                        ' failures are silent.
                        MessageBox.Show(ex3.Message)
                    End Try
                End Try

            Next


        Catch ex As Exception
            DefiniIdiomaDoAPP2()
            LogErro("Falha ao executar: Atualização.AtualizaMarketingFU - " & ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for SP campaigns, storing the image name and three link pairs in
    ''' valbera_marketingSPPU and downloading the image into imagens\sp. It needs Server filled by
    ''' Busca_HTTP_FTP. Otherwise the first row that reaches the download throws and the loop stops.
    ''' </summary>
    Public Sub AtualizaMarketingSP()
        Try
            Dim dsMarketing As New DataSet
            RestauraIdiomadoAPP2()
            ' Like MarketingFU, this request carries no licence.
            dsMarketing = WS.MarketingSP()
            ' Marks every SP campaign inactive before the upserts below reactivate the ones
            ' returned.
            Dim Cmd As OleDbCommand = Command("update valbera_marketing set status = 'I' where tipo ='SP'", ConexãoBD_Remoto.RetConexão)
            Cmd.ExecuteNonQuery()
            DefiniIdiomaDoAPP2()
            Dim Sql As String
            Dim Sql2 As String
            Dim Parametros As Object()
            For x As Integer = 0 To dsMarketing.Tables(0).Rows.Count - 1
                Dim DA As OleDbDataAdapter = DataAdapter("select * from valbera_marketing where cod_marketing=?", ConexãoBD_Remoto.RetConexão)
                DA.SelectCommand.Parameters.AddWithValue("?", CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")))
                Dim dt As New DataTable
                DA.Fill(dt)
                RestauraIdiomadoAPP2()
                If dt.Rows.Count = 0 Then
                    ' This insert uses MM/dd/yyyy while the update in the other branch uses
                    ' yyyy/MM/dd, both as text literals.
                    Sql = "insert into valbera_marketing(cod_marketing,descricao,inicio,fim,tipo,status) " & _
                    " values(?" & _
                    ",?" & _
                    ",'" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("inicio").ToString), "MM/dd/yyyy") & _
                    "','" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("fim").ToString), "MM/dd/yyyy") & _
                    "',?" & _
                    ",'A')"
                    Parametros = New Object() {CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")), _
                    dsMarketing.Tables(0).Rows(x).Item("descricao").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString}
                Else
                    Sql = "update valbera_marketing set descricao=?" & _
                    ",inicio='" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("inicio").ToString), "yyyy/MM/dd") & _
                    "',fim='" & Format(Convert.ToDateTime(dsMarketing.Tables(0).Rows(x).Item("fim").ToString), "yyyy/MM/dd") & _
                    "',tipo=?" & _
                    ",status='A' where cod_marketing=?"
                    Parametros = New Object() {dsMarketing.Tables(0).Rows(x).Item("descricao").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString, _
                    CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing"))}
                End If
                Dim cmd2 As OleDbCommand = Command(Sql, ConexãoBD_Remoto.RetConexão)
                For Each Parametro As Object In Parametros
                    cmd2.Parameters.AddWithValue("?", Parametro)
                Next
                cmd2.ExecuteNonQuery()
                DefiniIdiomaDoAPP2()

                Dim Da2 As OleDbDataAdapter = DataAdapter("select * from valbera_marketingsppu where cod_marketing=?", ConexãoBD_Remoto.RetConexão)
                Da2.SelectCommand.Parameters.AddWithValue("?", CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")))
                Dim dt2 As New DataTable
                Da2.Fill(dt2)
                RestauraIdiomadoAPP2()
                If dt2.Rows.Count = 0 Then
                    Sql2 = "insert into valbera_marketingSPPU(cod_marketing,imagem,link1,link2,link3,http_link1,http_link2,http_link3,tipo) " & _
                    " values(?,?,?,?,?,?,?,?,?)"
                    ' Nine values in the exact column order of the insert: code, imagem, the three
                    ' links, the three http links, then tipo.
                    Parametros = New Object() {CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing")), _
                    dsMarketing.Tables(0).Rows(x).Item("imagem").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("link1").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("link2").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("link3").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("http_link1").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("http_link2").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("http_link3").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString}
                Else
                    Sql2 = "update valbera_marketingSPPU set imagem=?" & _
                    ",link1=?" & _
                    ",link2=?" & _
                    ",link3=?" & _
                    ",http_link1=?" & _
                    ",http_link2=?" & _
                    ",http_link3=?" & _
                    ",tipo=?" & _
                    " where cod_marketing=?"
                    ' The update order ends with cod_marketing because it fills the WHERE
                    ' placeholder.
                    Parametros = New Object() {dsMarketing.Tables(0).Rows(x).Item("imagem").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("link1").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("link2").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("link3").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("http_link1").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("http_link2").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("http_link3").ToString, _
                    dsMarketing.Tables(0).Rows(x).Item("tipo").ToString, _
                    CLng(dsMarketing.Tables(0).Rows(x).Item("cod_marketing"))}
                End If
                Dim cmd3 As OleDbCommand = Command(Sql2, ConexãoBD_Remoto.RetConexão)
                For Each Parametro As Object In Parametros
                    cmd3.Parameters.AddWithValue("?", Parametro)
                Next
                cmd3.ExecuteNonQuery()
                DefiniIdiomaDoAPP2()

                ' The image name is decrypted with mode "D" both for the remote path and for the
                ' local file name. No Try surrounds this block, so a failed check or download ends
                ' the whole loop through the outer catch.
                If Not My.Computer.FileSystem.FileExists(Criptografa(Server.Tables(0).Rows(0).Item("server1").ToString, "D") & "/imagens/sp/" & Criptografa(dsMarketing.Tables(0).Rows(x).Item("imagem").ToString, "D")) Then
                    Dim DestinoSP As String = CaminhoNaPasta(My.Application.Info.DirectoryPath + "\imagens\sp\", Criptografa(dsMarketing.Tables(0).Rows(x).Item("imagem").ToString, "D"))
                    If DestinoSP IsNot Nothing Then
                        ' Arguments after the credentials are showUI True, a 500 ms timeout and
                        ' overwrite True, unlike the FU download.
                        My.Computer.Network.DownloadFile(Criptografa(Server.Tables(0).Rows(0).Item("server1").ToString, "D") & "/imagens/sp/" & Criptografa(dsMarketing.Tables(0).Rows(x).Item("imagem").ToString, "D"),
                                                         DestinoSP,
                                                         Criptografa(Server.Tables(0).Rows(0).Item("usuario1").ToString, "D"),
                                                         Criptografa(Server.Tables(0).Rows(0).Item("senha1").ToString, "D"),
                                                         True, 500, True)
                    End If
                End If
            Next


        Catch ex As Exception
            DefiniIdiomaDoAPP2()
            LogErro("Falha ao executar: Atualização.AtualizaMarketingSP - " & ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Sends each queued valbera_cartanautica row to the service and deletes it locally only when
    ''' the reply is exactly "OK", so rejected rows stay queued for the next call. There is no Try
    ''' here: an exception from the service or the database goes to the caller and skips
    ''' DefiniIdiomaDoAPP2.
    ''' </summary>
    Public Sub AtualizaCartaNautica()
        Dim Da As OleDbDataAdapter = DataAdapter("select * from valbera_cartanautica", ConexãoBD_Cliente.RetConexão)
        Dim dt As New DataTable
        Da.Fill(dt)
        RestauraIdiomadoAPP2()

        Dim retorno As String
        For x As Integer = 0 To dt.Rows.Count - 1
            ' The quando value is passed through MudaData with True and wrapped as the text of a
            ' to_date(...) expression with format dd/mm/yyyy HH24:MI:SS. The service receives that
            ' expression string, not a date value.
            retorno = WS.Send_Carta_Nautica(MinhaLicenca, dt.Rows(x)("evento").ToString, dt.Rows(x)("onde").ToString, dt.Rows(x)("qual").ToString,
                                            "to_date('" & MudaData(dt.Rows(x)("quando").ToString, True) & "','dd/mm/yyyy HH24:MI:SS')", dt.Rows(x)("quem").ToString)
            If retorno = "OK" Then
                ' Deletion is by the row's own key, so rows added to the local table while this
                ' loop runs are left for a later call.
                Dim sql As String = "delete from valbera_cartanautica where cod_cartanautica =?"
                Dim Cmd As OleDbCommand = Command(sql, ConexãoBD_Cliente.RetConexão)
                Cmd.Parameters.AddWithValue("?", dt.Rows(x)("cod_cartanautica"))
                Cmd.ExecuteNonQuery()
            End If
        Next

        DefiniIdiomaDoAPP2()
    End Sub

    ''' <summary>
    ''' Returns the full path of Arquivo inside Pasta, or Nothing when it would land outside that
    ''' folder.
    ''' </summary>
    Private Function CaminhoNaPasta(ByVal Pasta As String, ByVal Arquivo As String) As String
        ' Normalizes the folder to exactly one trailing separator. Without it a base of ...\fu
        ' would also accept a sibling such as ...\fu2\x.jpg by prefix match.
        Dim Base As String = Path.GetFullPath(Pasta).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        ' GetFullPath resolves ".." segments and turns "/" into "\". With base C:\app\imagens\fu\,
        ' "a.jpg" gives C:\app\imagens\fu\a.jpg. With the same base, "..\..\x.jpg" resolves to
        ' C:\app\x.jpg and is rejected. A rooted Arquivo replaces the base in Path.Combine and is
        ' accepted only if it still lies inside the folder.
        Dim Completo As String = Path.GetFullPath(Path.Combine(Base, Arquivo))
        ' The comparison ignores case, matching how Windows treats paths.
        If Completo.StartsWith(Base, StringComparison.OrdinalIgnoreCase) Then
            Return Completo
        End If
        Return Nothing
    End Function
End Module
