Imports System.IO
Imports System.Globalization 'Formatar numero
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.ServiceProcess.ServiceController
Imports System.Management
Imports System.Runtime.InteropServices
Imports Ionic.Zip
Imports System.DATA
Imports System.Net
Imports System.Drawing.Text


Module funcoes

    Public AbrirPopup As Boolean = True

    Public pedidotransmitir As Boolean = False

    ''' <summary>Gera imagem de código de barras UPC a partir da string passada como parâmetro </summary>
    ''' <param name="lbl"></param>
    ''' <param name="Valor"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertLabelToUPC(ByRef lbl As Label, ByVal Valor As String) As Label
        ' An empty Valor skips the font work and only clears the label text; the same label
        ' instance is returned in both branches.
        If Valor <> String.Empty Then
            Dim textoCodigo As String
            ' The value is wrapped in asterisks before being shown in the barcode font; for
            ' example "123" becomes "*123*".
            textoCodigo = "*" + Valor + "*"
            Dim fonteCodigo As Font
            ' Static: the label keeps drawing with this font, so its collection must outlive the call.
            Static allFonts As PrivateFontCollection = New PrivateFontCollection()

            ' The font file is looked up in the process's current directory, not the executable's
            ' folder, so the working directory must contain it. Each call adds the file to the
            ' same static collection again.
            allFonts.AddFontFile(Directory.GetCurrentDirectory() & "\FRE3OF9X.TTF")
            'Criando fonteFamily

            Dim fontFamilies As FontFamily() = allFonts.Families
            ' Only the first family in the collection is used to build the font, at size 22.
            Dim fontFamily As FontFamily = fontFamilies(0)

            'Criando font
            Dim newFont As New Font(fontFamily, 22)

            fonteCodigo = newFont

            Try
                If Valor = String.Empty Then
                    lbl.Text = ""
                Else
                    If Not fonteCodigo Is Nothing Then
                        With lbl
                            .Font = fonteCodigo
                            .Text = textoCodigo
                        End With
                    End If
                End If
            Catch ex As Exception
                ' Any failure while assigning the font or text is shown to the user instead of
                ' being passed to the caller.
                MessageBox.Show(ex.Message)
            End Try
        Else
            lbl.Text = ""
        End If
        Return lbl
    End Function

    ''' <summary>mostra conteudo de notícias.</summary>
    ''' <param name="Visivel"></param>
    Public Sub Fundo(ByVal Visivel As Boolean)
        ' The Visivel flag is passed on as the mostraPopUp argument, so it decides whether the
        ' pop-up window opens after the news panel and background are refreshed.
        Marketing_Lateral_Fundo(Visivel)
    End Sub

    ''' <summary>Testa conexão com o Sistema Online</summary>
    ''' <returns></returns>
    Public Function TestedeConexão(Optional ByRef msg_ret As String = "") As Object
        Dim URL As Uri = New Uri(WS.Url)
        Dim RET As Boolean = False
        ' Under a debugger, or when conexãoLocal is set, the web service address is replaced with
        ' a fixed local address before any test runs. The label update at the end then shows that
        ' address.
        If Debugger.IsAttached Or conexãoLocal Then
            WS.Url = "http://192.168.1.65:8001/dmv5/brivomex.asmx"
        End If
        If My.Computer.Network.IsAvailable Then
            Try
                ' The licence call is used as the reachability probe: any exception means the
                ' service could not be reached with the current address.
                WS.LicencaOK(Licenca, Info.idmaquina)
            Catch ex As Exception
                LogErro("Sem contato com o webservice no endereço: " & WS.Url.ToString & " - " & ex.Message & " - " & ex.StackTrace)
                msg_ret = "Sem contato com o webservice no endereço: " & WS.Url.ToString
                If MessageBox.Show("Não foi possivel conectar ao endereço: " & WS.Url.ToString & vbCrLf &
                                   "Deseja informar um endereço de webservice manualmente?", NomedoPrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then


                    ' After the configuration dialog closes, the address is read back from the
                    ' first row of valbera_config. A second licence call runs only when that
                    ' column is not empty.
                    configuracao.ShowDialog()

                    Dim Da As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_config", ConexãoBD_Cliente.RetConexão)
                    Dim Dt As New DataTable
                    Da.Fill(Dt)
                    If Dt.Rows.Count > 0 Then
                        If Dt.Rows(0).Item("webservice").ToString <> String.Empty Then
                            Try
                                WS.Url = Dt.Rows(0).Item("webservice").ToString
                                WS.LicencaOK(Licenca, Info.idmaquina)
                            Catch ex2 As Exception
                                msg_ret = "O endereço informado (" & WS.Url & ") é invalido"
                                LogErro("O endereço informado (" & WS.Url & ") é invalido")
                            End Try
                        End If
                    End If
                Else
                    RET = False
                End If
            End Try
            Try
                ' The download server address comes from the first row of the first table returned
                ' for the current program version. If that lookup throws, the outer empty catch
                ' skips the download, and the result depends only on the marker file check below.
                Dim urlDownloadSite As New Uri(CStr(WS.Busca_HTTP_FTP(Info.VersãoPE).Tables(0).Rows(0).Item("SERVER1")))
                Dim URL_FTP As String
                If conexãoLocal Or Debugger.IsAttached Then
                    urlDownloadSite = New Uri(WS.Url)
                    ' In local or debug mode the test archive is fetched from the web service host
                    ' on port 24 instead of from the server returned by the service.
                    URL_FTP = "http://" & urlDownloadSite.Host & ":24/cargas/TestedeConexao.7z"
                Else
                    URL_FTP = urlDownloadSite.AbsoluteUri & "/cargas/" & "TestedeConexao.7z"
                End If
                ' Any marker file left by an earlier run is removed first, so a file found
                ' afterwards can only come from this download.
                If File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & "\TestedeConexao.OK") Then
                    File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\TestedeConexao.OK")
                End If
                Try
                    Dim client As New System.Net.WebClient
                    client.DownloadFile(URL_FTP, My.Computer.FileSystem.SpecialDirectories.Temp & "\TestedeConexao.OK")
                Catch ex As Exception
                    msg_ret = "Erro ao fazer o download do arquivo de teste de conexão: " & URL_FTP
                    LogErro("Erro ao fazer o download do arquivo de teste de conexão: " & URL_FTP)
                End Try
            Catch ex As Exception
            End Try
            ' Success is decided only by whether the downloaded marker file exists. It is then
            ' deleted, so the next call starts without it.
            If File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & "\TestedeConexao.OK") Then
                File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\TestedeConexao.OK")
                RET = True
            Else
                RET = False
            End If
        Else
            RET = False
            msg_ret = "Nenuma conexão com a internet foi encontrado neste computador"
            LogErro("Sem conexão de rede")
        End If
        ' The main form's label is refreshed on every path with the address that ended up in use,
        ' including after a manual change.
        frmprincipal.lblWS.Text = "Endereço configurado: " & WS.Url.ToString & " "
        Return RET
    End Function

    ''' <summary>Grava na Carta Nautica  o evento e o que, onde etc.. 
    '''  usado para relatorio de eventos dos usuários.</summary>
    ''' <param name="evento"></param>
    ''' <param name="onde"></param>
    ''' <param name="qual"></param>
    Public Sub Carta_Nautica(ByVal evento As String, ByVal onde As String, ByVal qual As String)
        Dim cmd As OleDbCommand
        ' The Access DATE() function stores only the day, without the time, and is evaluated by
        ' the database rather than the client.
        cmd = AtualizacaoWS.Command("insert into valbera_cartanautica(evento,onde,qual,quando,quem)" &
                                    " values (?,?,?,DATE()" &
                                    ",?)", ConexãoBD_Cliente.RetConexão)
        ' OleDb binds "?" placeholders by position, not by name, so these four AddWithValue calls
        ' must stay in the same order as the columns in the insert. Nothing arguments become empty
        ' strings.
        cmd.Parameters.AddWithValue("@evento", If(evento, String.Empty))
        cmd.Parameters.AddWithValue("@onde", If(onde, String.Empty))
        cmd.Parameters.AddWithValue("@qual", If(qual, String.Empty))
        ' MinhaLicenca shows a message box and returns an empty string when there is no local
        ' licence, so the event is still written with an empty "quem".
        cmd.Parameters.AddWithValue("@quem", If(MinhaLicenca(), String.Empty))
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Returns True when the client database holds a licence row for this machine id, or when one
    ''' can be restored from the backup database. Otherwise it wipes the local licence table and the
    ''' remote database file and returns False.
    ''' </summary>
    Public Function LicençaExiste(Optional ByRef PrimeiraExecução As Boolean = False) As Boolean
        Dim licencaOK As Boolean = False

        Dim Da As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_licenca where idmaquina = ?", ConexãoBD_Cliente.RetConexão)
        Da.SelectCommand.Parameters.AddWithValue("@idmaquina", If(Info.idmaquina, String.Empty))

        Dim Dt As New DataTable
        Da.Fill(Dt)
        ' No row for this machine means either a first run on this computer or a licence that
        ' belongs to another machine. The backup database is checked before anything is deleted.
        If Dt.Rows.Count = 0 Then
            If LicençaExisteBancoBackup() Then
                ' The orders are restored only after the licence has been copied back from the
                ' backup. The return value of this call is not used here.
                PedidosExistentesBancoBackup()
                licencaOK = True
                If Not IsNothing(PrimeiraExecução) Then PrimeiraExecução = True
            Else
                Try
                    ' The delete has no WHERE clause, so every licence row is removed, not only
                    ' the rows for this machine.
                    AtualizacaoWS.Command("delete from valbera_licenca", ConexãoBD_Cliente.RetConexão()).ExecuteNonQuery()
                Catch ex As Exception
                    LogErro("Erro ao excluir licença anterior por motivo de licença não compativel com maquina")
                End Try
                Try
                    ' The remote database file is deleted from the current directory. If it is
                    ' missing or locked, the failure is only logged.
                    File.Delete((Directory.GetCurrentDirectory & "\DB_Remoto.mdb"))
                Catch ex As Exception
                    LogErro("Erro ao excluir arquivo por motivo de licença inexistente")
                End Try
                licencaOK = False
            End If

        Else
            ' The global Licenca is set from the first matching row, and the method returns at
            ' once without touching PrimeiraExecução.
            Licenca = Dt.Rows(0).Item("licenca").ToString
            Return True
        End If
        Return licencaOK
    End Function

    ''' <summary>
    ''' Verifica se licença existe no banco do Backup e transfere.
    ''' </summary>
    ''' <returns></returns>
    Public Function LicençaExisteBancoBackup() As Boolean
        Dim Retorno As Boolean = False
        ' The backup database is opened through its own connection object, separate from the
        ' client connection used for the writes below.
        If ConexãoBD_Bkp.Conecta(utlconexaoOle.Banco_Conectar.DB_Bkp) Then
            Dim DaLicBkp As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_licenca where idmaquina = ?", ConexãoBD_Bkp.RetConexão)
            DaLicBkp.SelectCommand.Parameters.AddWithValue("@idmaquina", If(Info.idmaquina, String.Empty))
            Dim DtLicBkp As New DataTable
            DaLicBkp.Fill(DtLicBkp)
            If DtLicBkp.Rows.Count > 0 Then
                Try
                    ' All existing licence rows in the client database are cleared before the
                    ' backup row is inserted, which keeps a single licence row there.
                    AtualizacaoWS.Command("delete from valbera_licenca", ConexãoBD_Cliente.RetConexão()).ExecuteNonQuery()
                Catch ex As Exception
                    LogErro("Erro ao excluir licença anterior por motivo de licença não compativel com maquina")
                End Try
                Try
                    Dim sql_lic As String
                    ' The values are concatenated into the SQL text. tempodamaquina receives the
                    ' current local time, not the value stored in the backup.
                    sql_lic = "insert into valbera_licenca(licenca, idmaquina, situacao, destroyer, tempodamaquina) values ('" _
                            & DtLicBkp.Rows(0).Item("licenca").ToString & "', '" _
                            & DtLicBkp.Rows(0).Item("idmaquina").ToString & "', '" _
                            & DtLicBkp.Rows(0).Item("situacao").ToString & "', '" _
                            & DtLicBkp.Rows(0).Item("destroyer").ToString & "', '" _
                            & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "')"
                    Dim create_BkpLic As OleDb.OleDbCommand = AtualizacaoWS.Command(sql_lic, ConexãoBD_Cliente.RetConexão)
                    create_BkpLic.ExecuteNonQuery()
                Catch ex As Exception
                    LogErro("Falha na rotina de Backup da licença do cliente. Erro: " & ex.Message)
                End Try
                ' The global Licenca and Info.licença are taken from the backup row even when the
                ' insert above failed, so the session can continue with that licence.
                Licenca = DtLicBkp.Rows(0).Item("licenca").ToString
                Info.licença = Licenca
                ConexãoBD_Bkp.FechaConexao()
                Retorno = True
            End If
        End If
        Return Retorno
    End Function

    Public Function PedidosExistentesBancoBackup() As Boolean
        Dim Retorno As Boolean = False
        ' The count is held as a String and later compared with the number 0, which relies on VB
        ' converting "0" to a number in the comparison.
        Dim QtdeP_BD_Cliente As String = CInt(0)

        Try
            QtdeP_BD_Cliente = AtualizacaoWS.Command("select count(*) from valbera_pedcab", ConexãoBD_Cliente.RetConexão()).ExecuteScalar
        Catch ex As Exception
            LogErro("Erro ao pegar quantidade de pedidos existentes na listagem de pedidos atual. Erro: " & ex.Message)
        End Try

        ' Orders are copied from the backup only when the client order-header table is empty, so
        ' orders are never duplicated on top of existing ones.
        If ConexãoBD_Bkp.Conecta(utlconexaoOle.Banco_Conectar.DB_Bkp) And QtdeP_BD_Cliente = 0 Then
            Dim DtCab As New DataTable
            Dim DtItm As New DataTable

            Dim CabPe As String = String.Empty
            Dim ItmPe As String = String.Empty

            Dim sql_cab As String = String.Empty
            Dim sql_itm As String = String.Empty

            Try
                CabPe = "select * from valbera_pedcab"
                AtualizacaoWS.DataAdapter(CabPe, ConexãoBD_Bkp.RetConexão).Fill(DtCab)

                ' Each header row is copied separately. A failed insert is logged and the loop
                ' continues with that order's items and the next headers.
                For iCab = 0 To DtCab.Rows.Count - 1
                    Try
                        ' The header insert is built as literal SQL text. Empty optional columns
                        ' become the keyword null instead of a quoted empty string, and
                        ' precocorrigido is always written as 'N'.
                        sql_cab = "insert into valbera_pedcab " & vbCrLf &
                                 "  (licenca," & vbCrLf &
                                 "   cod_pedido," & vbCrLf &
                                 "   cod_pedidope," & vbCrLf &
                                 "   cod_maquina," & vbCrLf &
                                 "   cod_tabela," & vbCrLf &
                                 "   data_abertura," & vbCrLf &
                                 "   notafiscal," & vbCrLf &
                                 "   data_altecacao," & vbCrLf &
                                 "   serienf," & vbCrLf &
                                 "   data_fechamento," & vbCrLf &
                                 "   data_transmissao," & vbCrLf &
                                 "   data_retorno," & vbCrLf &
                                 "   cod_cliente," & vbCrLf &
                                 "   cod_empresa," & vbCrLf &
                                 "   situacaope," & vbCrLf &
                                 "   situacaope_descricao," & vbCrLf &
                                 "   situacao_pedido," & vbCrLf &
                                 "   situacao_pedido_descricao," & vbCrLf &
                                 "   cod_formapgto," & vbCrLf &
                                 "   cod_prazo," & vbCrLf &
                                 "   cod_segmento," & vbCrLf &
                                 "   cod_representante," & vbCrLf &
                                 "   observacoes," & vbCrLf &
                                 "   precocorrigido)" & vbCrLf &
                                 "values" & vbCrLf &
                                 " ('" & DtCab.Rows(iCab).Item("licenca").ToString & "'," & vbCrLf &
                                 "   " & IIf(DtCab.Rows(iCab).Item("cod_pedido").ToString = "", "null", DtCab.Rows(iCab).Item("cod_pedido").ToString) & "," & vbCrLf &
                                 "   " & DtCab.Rows(iCab).Item("cod_pedidope").ToString & "," & vbCrLf &
                                 "  '" & DtCab.Rows(iCab).Item("cod_maquina").ToString & "'," & vbCrLf &
                                 "   " & DtCab.Rows(iCab).Item("cod_tabela").ToString & "," & vbCrLf &
                                 "  '" & DtCab.Rows(iCab).Item("data_abertura").ToString & "'," & vbCrLf &
                                 "   " & IIf(DtCab.Rows(iCab).Item("notafiscal").ToString = "", "null", "'" & DtCab.Rows(iCab).Item("notafiscal").ToString & "'") & "," & vbCrLf &
                                 "  '" & DtCab.Rows(iCab).Item("data_altecacao").ToString & "'," & vbCrLf &
                                 "   " & IIf(DtCab.Rows(iCab).Item("serienf").ToString = "", "null", "'" & DtCab.Rows(iCab).Item("serienf").ToString & "'") & "," & vbCrLf &
                                 "   " & IIf(DtCab.Rows(iCab).Item("data_fechamento").ToString = "", "null", "'" & DtCab.Rows(iCab).Item("data_fechamento").ToString & "'") & "," & vbCrLf &
                                 "   " & IIf(DtCab.Rows(iCab).Item("data_transmissao").ToString = "", "null", "'" & DtCab.Rows(iCab).Item("data_transmissao").ToString & "'") & "," & vbCrLf &
                                 "   " & IIf(DtCab.Rows(iCab).Item("data_retorno").ToString = "", "null", "'" & DtCab.Rows(iCab).Item("data_retorno").ToString & "'") & "," & vbCrLf &
                                 "   " & DtCab.Rows(iCab).Item("cod_cliente").ToString & "," & vbCrLf &
                                 "   " & DtCab.Rows(iCab).Item("cod_empresa").ToString & "," & vbCrLf &
                                 "  '" & DtCab.Rows(iCab).Item("situacaope").ToString & "'," & vbCrLf &
                                 "  '" & DtCab.Rows(iCab).Item("situacaope_descricao").ToString & "'," & vbCrLf &
                                 "  '" & DtCab.Rows(iCab).Item("situacao_pedido").ToString & "'," & vbCrLf &
                                 "  '" & DtCab.Rows(iCab).Item("situacao_pedido_descricao").ToString & "'," & vbCrLf &
                                 "   " & DtCab.Rows(iCab).Item("cod_formapgto").ToString & "," & vbCrLf &
                                 "   " & DtCab.Rows(iCab).Item("cod_prazo").ToString & "," & vbCrLf &
                                 "   " & DtCab.Rows(iCab).Item("cod_segmento").ToString & "," & vbCrLf &
                                 "   " & DtCab.Rows(iCab).Item("cod_representante").ToString & "," & vbCrLf &
                                 "  '" & DtCab.Rows(iCab).Item("observacoes").ToString & "'," & vbCrLf &
                                 "  'N')"

                        AtualizacaoWS.Command(sql_cab, ConexãoBD_Cliente.RetConexão()).ExecuteNonQuery()
                    Catch ex As Exception
                        LogErro("Erro ao inserir pedidos anteriores. Erro: " & ex.Message)
                    End Try

                    Try
                        ' Items are matched to their header by both cod_pedidope and cod_cliente.
                        ItmPe = "select * from valbera_peditem where cod_pedidope = " & DtCab.Rows(iCab).Item("cod_pedidope").ToString & " and cod_cliente = " & DtCab.Rows(iCab).Item("Cod_cliente").ToString

                        ' The same DataTable is reused for every header, so it is cleared before
                        ' each fill to stop items from an earlier order being inserted again.
                        DtItm.Clear()
                        AtualizacaoWS.DataAdapter(ItmPe, ConexãoBD_Bkp.RetConexão).Fill(DtItm)
                        For iItm = 0 To DtItm.Rows.Count - 1
                            Try
                                ' Decimal columns have commas replaced by dots so that a value
                                ' formatted as "12,5" under a comma-decimal culture is sent to SQL
                                ' as 12.5.
                                sql_itm = "insert into valbera_peditem" & vbCrLf &
                                          "  (cod_pedidope," & vbCrLf &
                                          "   cod_empresa," & vbCrLf &
                                          "   cod_cliente," & vbCrLf &
                                          "   cod_tabela," & vbCrLf &
                                          "   cod_produto," & vbCrLf &
                                          "   tipo_embalagem," & vbCrLf &
                                          "   qtd_embvenda," & vbCrLf &
                                          "   qtd_solicitada," & vbCrLf &
                                          "   qtd_atendida," & vbCrLf &
                                          "   valor," & vbCrLf &
                                          "   desconto," & vbCrLf &
                                          "   icmsst," & vbCrLf &
                                          "   cod_maquina," & vbCrLf &
                                          "   notafiscal," & vbCrLf &
                                          "   serienf," & vbCrLf &
                                          "   observacoes," & vbCrLf &
                                          "   valoratendido," & vbCrLf &
                                          "   descontoatendido," & vbCrLf &
                                          "   icmsstatendido" & vbCrLf &
                                          "   )" & vbCrLf &
                                          "values" & vbCrLf &
                                          "  (" & DtItm.Rows(iItm).Item("cod_pedidope").ToString & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("cod_empresa").ToString & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("cod_cliente").ToString & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("cod_tabela").ToString & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("cod_produto").ToString & "," & vbCrLf &
                                          "  '" & DtItm.Rows(iItm).Item("tipo_embalagem").ToString & "'," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("qtd_embvenda").ToString & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("qtd_solicitada").ToString & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("qtd_atendida").ToString & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("valor").ToString.Replace(",", ".") & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("desconto").ToString.Replace(",", ".") & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("icmsst").ToString.Replace(",", ".") & "," & vbCrLf &
                                          "  '" & DtItm.Rows(iItm).Item("cod_maquina").ToString & "'," & vbCrLf &
                                          "   " & IIf(DtItm.Rows(iItm).Item("notafiscal").ToString = "", "null", "'" & DtItm.Rows(iItm).Item("notafiscal").ToString & "'") & "," & vbCrLf &
                                          "   " & IIf(DtItm.Rows(iItm).Item("serienf").ToString = "", "null", "'" & DtItm.Rows(iItm).Item("serienf").ToString & "'") & "," & vbCrLf &
                                          "  '" & DtItm.Rows(iItm).Item("observacoes").ToString & "'," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("valoratendido").ToString.Replace(",", ".") & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("descontoatendido").ToString.Replace(",", ".") & "," & vbCrLf &
                                          "   " & DtItm.Rows(iItm).Item("icmsstatendido").ToString.Replace(",", ".") & vbCrLf &
                                          "   )"

                                AtualizacaoWS.Command(sql_itm, ConexãoBD_Cliente.RetConexão()).ExecuteNonQuery()
                            Catch ex As Exception
                                LogErro("Erro ao inserir itens dos pedidos anteriores. Erro: " & ex.Message)
                            End Try
                        Next
                    Catch ex As Exception
                        LogErro("Erro ao pegar itens anteriores. Erro: " & ex.Message)
                    End Try

                Next

            Catch ex As Exception
                LogErro("Erro ao pegar pedidos anteriores. Erro: " & ex.Message)
            End Try
            ' The backup connection is closed after the copy, whether or not individual inserts
            ' failed.
            ConexãoBD_Bkp.FechaConexao()
        End If
        Return Retorno
    End Function

    '''  ''' <summary>Modifica sequencia de Data</summary>
    '''  ''' <param name="Data"></param>
    '''  ''' <param name="hora"></param>
    '''  ''' <returns></returns>
    Public Function MudaData(ByVal Data As String, ByVal hora As Boolean) As String
        Dim retorno As String = ""

        ' The split on "/" relies on the current culture's date separator being "/", because
        ' Format replaces "/" in the pattern with that separator.
        Dim teste As String() = Convert.ToString(Format(Convert.ToDateTime(Data), "dd/MM/yyyy")).Split("/")

        ' Element 1 of the split is the month number. For example, day 05 of month 3 gives
        ' "05/mar/" followed by the four-digit year.
        Select Case Convert.ToInt32(teste(1))
            Case 1
                retorno = "jan"
            Case 2
                retorno = "feb"
            Case 3
                retorno = "mar"
            Case 4
                retorno = "apr"
            Case 5
                retorno = "may"
            Case 6
                retorno = "jun"
            Case 7
                retorno = "jul"
            Case 8
                retorno = "aug"
            Case 9
                retorno = "sep"
            Case 10
                retorno = "oct"
            Case 11
                retorno = "nov"
            Case 12
                retorno = "dec"
        End Select

        ' With hora set, the time is formatted again from the original string and appended after a
        ' space, giving for example "05/mar/yyyy 14:30:00".
        retorno = teste(0) & "/" & retorno & "/" & teste(2) & IIf(hora, " " & Format(Convert.ToDateTime(Data), "HH:mm:ss"), "")

        Return retorno
    End Function

    '''  ''' <summary>Formata uma sequencia de data</summary>
    ''' <param name="Data"></param>
    ''' <param name="Formato"></param>
    ''' <returns></returns>
    Public Function DataMuda(ByVal Data As String, ByVal Formato As String) As String
        Dim Retorno As String = String.Empty

        If Data <> String.Empty Then
            ' CDate parses the input with the current culture, so an unparseable non-empty string
            ' throws to the caller.
            Retorno = Format(CDate(Data), Formato)
            Retorno = "'" & Retorno & "'"
        Else
            Retorno = "NULL"
        End If

        Return Retorno
    End Function

    '''  ''' <summary>Mostra conteudo de noticias por meio de Browser e WaterMark</summary>
    Public Sub Marketing_Lateral_Fundo(Optional ByVal mostraPopUp As Boolean = False)
        ' Calls made after the main form has been closed return at once instead of touching
        ' disposed controls.
        If frmprincipal.IsDisposed Then
            Exit Sub
        End If

        ' The message group is hidden first and shown again only if at least one active "LA"
        ' message is found.
        frmprincipal.grMensagens.Visible = False
        Try
            'Carrega Tabelas auxiliares

            Dim sql As String
            Dim Dados As OleDb.OleDbDataAdapter
            Dim TabelaDados As DataTable


            Dados = AtualizacaoWS.DataAdapter("select * from valbera_licenca", ConexãoBD_Cliente.RetConexão)
            TabelaDados = New DataTable
            Dados.Fill(TabelaDados)

            'Marketing LA

            sql = "select * from valbera_marketing m,valbera_marketinglapu mla where m.cod_marketing = mla.cod_marketing and m.tipo='LA' and status='A'"
            ' The marketing content is read from the remote database connection, not from the
            ' client database used for licences.
            Dados = AtualizacaoWS.DataAdapter(sql, ConexãoBD_Remoto.RetConexão)

            TabelaDados = New DataTable
            Dados.Fill(TabelaDados)


            ' All four message slots are hidden before filling, so slots with no matching row stay
            ' hidden.
            frmprincipal.txtposttit1.Visible = False
            frmprincipal.RadioButton1.Visible = False
            frmprincipal.txtposttit2.Visible = False
            frmprincipal.RadioButton2.Visible = False
            frmprincipal.txtposttit3.Visible = False
            frmprincipal.RadioButton4.Visible = False
            frmprincipal.txtposttit4.Visible = False
            frmprincipal.RadioButton3.Visible = False


            If TabelaDados.Rows.Count > 0 Then
                frmprincipal.grMensagens.Visible = True
                frmprincipal.Update()
            End If

            ' Rows are mapped to slots by position. Only the first four rows are shown, and any
            ' further rows are ignored.
            For iMSG = 0 To TabelaDados.Rows.Count - 1
                Select Case iMSG
                    Case 0
                        frmprincipal.txtposttit1.Visible = True
                        frmprincipal.RadioButton1.Visible = True
                        ' Each message is passed through Criptografa with "D" and prefixed with
                        ' two line breaks before being shown.
                        frmprincipal.txtposttit1.Text = vbCrLf & vbCrLf & Funcoes.Criptografa(TabelaDados.Rows(iMSG).Item("mensagem").ToString, "D")
                    Case 1
                        frmprincipal.txtposttit2.Visible = True
                        frmprincipal.RadioButton2.Visible = True
                        frmprincipal.txtposttit2.Text = vbCrLf & vbCrLf & Funcoes.Criptografa(TabelaDados.Rows(iMSG).Item("mensagem").ToString, "D")

                    Case 2
                        frmprincipal.txtposttit3.Visible = True
                        frmprincipal.RadioButton3.Visible = True
                        frmprincipal.txtposttit3.Text = vbCrLf & vbCrLf & Funcoes.Criptografa(TabelaDados.Rows(iMSG).Item("mensagem").ToString, "D")
                    Case 3
                        frmprincipal.txtposttit4.Visible = True
                        frmprincipal.RadioButton4.Visible = True
                        frmprincipal.txtposttit4.Text = vbCrLf & vbCrLf & Funcoes.Criptografa(TabelaDados.Rows(iMSG).Item("mensagem").ToString, "D")
                End Select
            Next

            'Fundo
            sql = "select * from valbera_marketing m,valbera_marketingFu mla where m.cod_marketing = mla.cod_marketing and m.tipo = 'FU' and status = 'A'"
            Dados = AtualizacaoWS.DataAdapter(sql, ConexãoBD_Remoto.RetConexão)

            TabelaDados = New DataTable
            Dados.Fill(TabelaDados)

            ' The background picture box is hidden until a JPG file or the default image is
            ' successfully loaded.
            frmprincipal.wbfuncojpg.Visible = False


            If TabelaDados.Rows.Count > 0 Then
                ' Only the first active "FU" row is used. Its file name, after passing through
                ' Criptografa, is looked up under imagens\fu in the current directory.
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\imagens\fu\" & Funcoes.Criptografa(TabelaDados.Rows(0).Item("arquivo").ToString, "D")) Then

                    ' The last three characters of the upper-cased name must be "JPG". A file that
                    ' exists with any other extension leaves the picture box hidden.
                    If (Funcoes.Criptografa(TabelaDados.Rows(0).Item("ARQUIVO").ToString.ToUpper, "d").Substring(Funcoes.Criptografa(TabelaDados.Rows(0).Item("ARQUIVO").ToString.ToUpper, "d").Length - 3, 3)) = "JPG" Then
                        frmprincipal.wbfuncojpg.Visible = True
                        frmprincipal.wbfuncojpg.Load(My.Computer.FileSystem.CurrentDirectory & "/imagens/fu/" & Funcoes.Criptografa(TabelaDados.Rows(0).Item("arquivo").ToString, "D"))

                    Else

                    End If
                    frmprincipal.Refresh()

                Else
                    Try
                        ' When the listed file is missing locally, the default background is shown
                        ' instead, and the missing file name is recorded below as an event.
                        frmprincipal.wbfuncojpg.Load(My.Computer.FileSystem.CurrentDirectory & "/Fundo_Padrão.jpg")
                        frmprincipal.wbfuncojpg.Visible = True
                    Catch ex As Exception
                        Funcoes.LogErro("Erro ao carregar papael de parede padrão")
                    End Try

                    ' The event uses "AN" and "FU" as the evento and onde codes, with the missing
                    ' file name as qual.
                    Carta_Nautica("AN", "FU", Funcoes.Criptografa(TabelaDados.Rows(0).Item("arquivo").ToString, "D"))
                End If
            Else
                Try
                    frmprincipal.wbfuncojpg.Load(My.Computer.FileSystem.CurrentDirectory & "/Fundo_Padrão.jpg")
                    frmprincipal.wbfuncojpg.Visible = True

                Catch ex As Exception
                    Funcoes.LogErro("Erro ao carregar papael de parede padrão")
                End Try
            End If

            If mostraPopUp Then
                Dim janelaPopUp As New PopUp
                janelaPopUp.TopMost = True
                ' The pop-up is shown modally on top of other windows, so this method does not
                ' return until the user closes it.
                janelaPopUp.ShowDialog()
            End If

        Catch ex As Exception
            ' Any failure in the database reads or form updates is only logged, leaving the form
            ' in whatever state it had reached.
            Funcoes.LogErro("Falha ao executar: funcoes.Marketing_Lateral_Fundo | erro: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Faz a criptografia do Texto
    ''' </summary>
    ''' <param name="p_valor">Texto a ser criptografado e desencriptado</param>
    ''' <param name="tipo">C = Criptografa, D = Desencriptade</param>
    ''' <returns>Criptografado/Descriptografada</returns>
    ''' <remarks></remarks>
    Public Function Criptografa(ByVal p_valor As String, ByVal tipo As String) As String

        ' Criptgrafa um registro string
        Dim codigo As String = ""
        ' Each character is handled on its own: Asc gives its code, the offset for the chosen
        ' direction is applied, and Chr turns the result back into a character. The output
        ' therefore has the same length as the input.
        Dim NovoChar As Long
        Dim novalinha As String = ""

        Try
            ' A Nothing p_valor throws at Length and lands in the catch, which shows a message box
            ' and returns an empty string.
            For i As Integer = 0 To p_valor.Length - 1
                codigo = p_valor.Substring(i, 1).ToString
                If tipo = "C" Then
                    NovoChar = 0 + Asc(codigo)
                Else
                    NovoChar = Asc(codigo) - 0
                End If
                novalinha += Chr(NovoChar)
            Next
        Catch ex As Exception
            MessageBox.Show("Erro na funcao Criptografia: " & ex.Message)
        End Try

        Return novalinha
    End Function

    '''  ''' <summary>Procura numero de licença na tabela Licença local </summary>
    '''  ''' <returns></returns>
    Public Function MinhaLicenca() As String


        ' Only the first row of the licence table is used. No machine-id filter is applied here,
        ' unlike in LicençaExiste.
        Dim Da As OleDb.OleDbDataAdapter = AtualizacaoWS.DataAdapter("select * from valbera_licenca", ConexãoBD_Cliente.RetConexão)
        Dim Dt As New DataTable
        Da.Fill(Dt)

        If Not Dt.Rows.Count = 0 Then
            Return Dt.Rows(0).Item("licenca").ToString
        Else
            MessageBox.Show("Nenhuma licença encontrada no banco de dados local.")
            Return ""
        End If

    End Function

    '''  ''' <summary>Periodicamente envia dados referentes a maquina utilizada</summary>
    '''  ''' <returns></returns>
    Public Function PegaInfoMaquina() As inf_DM_Maquina

        ' Builds a snapshot of this computer for the server: licence, machine id, user, operating
        ' system, memory, first fixed disk, timestamp, program version and CPU name.
        Dim dados As New inf_DM_Maquina

        Dim i_drive As Integer = 0

        Dim computador As New clsComputerInfo

        Dim cpuReg As Microsoft.Win32.RegistryKey

        cpuReg = Microsoft.Win32.Registry.LocalMachine
        cpuReg = cpuReg.OpenSubKey("HARDWARE\\DESCRIPTION\\System\\CentralProcessor\\0")

        dados.licença = Licenca
        ' The MAC address serves as the machine id, and the serial number of volume C is used only
        ' when no MAC address is returned.
        dados.idmaquina = computador.GetMACAddress()


        If dados.idmaquina = String.Empty Then
            dados.idmaquina = computador.GetVolumeSerial("C")
        End If

        dados.UsuarioCliente = Usuario

        dados.OS = My.Computer.Info.OSFullName & " - " & My.Computer.Info.OSVersion & " / " & My.Computer.Info.OSPlatform
        ' Sizes are converted from bytes to megabytes by dividing twice by 1024. For example,
        ' 8,589,934,592 bytes of RAM becomes 8192.
        dados.Memory = CInt(My.Computer.Info.TotalPhysicalMemory / 1024 / 1024)

        ' The loop walks the drive list until it finds the first fixed drive. With no fixed drive
        ' the index runs past the list and throws.
        Do Until My.Computer.FileSystem.Drives.Item(i_drive).DriveType = IO.DriveType.Fixed
            i_drive += 1
        Loop

        dados.disk = CInt(My.Computer.FileSystem.Drives.Item(i_drive).TotalSize / 1024 / 1024)
        dados.diskspace = CInt(My.Computer.FileSystem.Drives.Item(i_drive).TotalFreeSpace / 1024 / 1024)

        dados.DataHora = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        dados.VersãoPE = My.Application.Info.Version.ToString

        ' The CPU name comes from the registry value of processor 0 under HKEY_LOCAL_MACHINE.
        dados.cpu = cpuReg.GetValue("ProcessorNameString")

        Return dados

    End Function

    ''' <summary>
    ''' Looks for a running process whose name matches the argument, ignoring case. If that process
    ''' has a main window, it brings the window to the front and then ends this program with End. If
    ''' no match with a window is found, the method returns and the program carries on.
    ''' </summary>
    Public Sub ActivatePrevInstance(ByVal argStrAppToFind As String)
        Dim objProcess As New Process
        Dim LngApphWnd As Long
        For Each objProcess In Process.GetProcesses
            ' The loop stops at the first matching process. If that match has no main window, the
            ' handle is 0 and the method returns without activating anything.
            If UCase$(objProcess.ProcessName) = UCase$(argStrAppToFind) Then
                LngApphWnd = objProcess.MainWindowHandle.ToInt32
                Exit For
            End If
        Next
        If LngApphWnd = 0 Then
            Exit Sub
        Else
            SetForegroundWindow(LngApphWnd)
        End If
        End
    End Sub

    ''' <summary>
    ''' Pega próximo código disponível para a coluna informada
    ''' </summary>
    ''' <param name="Tabela">Tabela a recuperar o número</param>
    ''' <param name="Tamanho">tamanho do campo, fará o preenchimento de zeros a esquerda</param>
    ''' <returns></returns>
    Public Function proximo(ByVal Tabela As String, ByVal Campo As String, ByVal Tamanho As Integer) As String
        Dim obj As [Object]
        Dim Busca As String = String.Empty
        Try
            Dim comTabela As New System.Data.OleDb.OleDbCommand
            comTabela.Connection = ConexãoBD_Cliente.RetConexão
            ' The next code is computed as the current maximum plus one. Table and column names
            ' are inserted into the SQL text directly.
            comTabela.CommandText = "select max(" & Campo & ") as proximo from " & Tabela
            obj = comTabela.ExecuteScalar()
            ' An empty table makes MAX return DBNull, so the sequence starts at "1".
            If obj Is Nothing Or obj.Equals(DBNull.Value) Then
                Busca = "1"
            Else
                ' The string maximum plus 1 is numeric addition under VB's late conversion. For
                ' example, a maximum of 41 gives 42, which CompletaZeros(…, 4) turns into "0042".
                Busca = obj.ToString + 1
            End If
            obj = Nothing

        Catch exc As OleDb.OleDbException
            ' Only OleDb errors are caught. In that case Busca stays empty, and the method returns
            ' a string of Tamanho zeros.
            MessageBox.Show(exc.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Busca = CompletaZeros(Busca, Tamanho)
        Return Busca
    End Function

    ''' <summary>
    ''' Preenche String de Codigos com Zeros até atingir a quantidade de bytes informada no parametro Tamanho
    ''' </summary>
    ''' <param name="codigo1">String contendo o codigo</param>
    ''' <param name="tamanho">Tamanho final da string</param>
    ''' <returns></returns>
    Public Function CompletaZeros(ByVal codigo1 As String, ByVal tamanho As Integer)
        Dim ret As String
        If codigo1.Length < tamanho Then
            ' For example, "7" with tamanho 3 gets 3 − 1 = 2 zeros and becomes "007".
            ret = StrDup((tamanho - codigo1.Length), "0") & codigo1
        Else
            ret = codigo1
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Inicia a Transação
    ''' </summary>
    ''' <returns></returns>
    Public Function IniciarAlteração(Optional ByRef conexao As Object = Nothing) As Object
        ' With no connection argument the client database connection is used. The caller's
        ' variable is set to it because the parameter is ByRef.
        If conexao Is Nothing Then conexao = ConexãoBD_Cliente.RetConexão
        Try
            ' The transaction is kept in the shared Trans variable. GravarAlterações commits it
            ' and DescartaAlterações rolls it back, so one of those two must follow, on the same
            ' transaction.
            Trans = conexao.BeginTransaction
            Return True
        Catch exc As Exception
            MessageBox.Show(exc.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Grava as alterações e Finaliza a Transação
    ''' </summary>
    ''' <returns></returns>
    Public Function GravarAlterações() As Object
        Try
            ' Commit is called on whatever transaction IniciarAlteração last stored. Any
            ' exception, including having no open transaction, is reported only as a False result.
            Trans.Commit()
            Return True
        Catch exc As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Descarta as Alterações e Finaliza a Transação.
    ''' </summary>
    ''' <returns></returns>
    Public Function DescartaAlterações() As Object
        Try
            ' Rollback runs before Dispose. If rollback throws, Dispose is skipped and the method
            ' returns False.
            Trans.Rollback()
            Trans.Dispose()
            Return True
        Catch exc As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Counts the rows in the remote database that match the raw condition text. A query error is
    ''' logged and treated the same as zero rows, so the result is False.
    ''' </summary>
    Private Function Existe(ByVal Tabela As String, ByVal Condição As String) As Boolean
        Dim r As Boolean = False
        Dim Resultado As Integer = 0
        Try
            Resultado = AtualizacaoWS.Command("select count(*) from " & Tabela & " where " & Condição, ConexãoBD_Remoto.RetConexão).ExecuteScalar
        Catch ex As Exception
            LogErro("Falha ao procurar informações em uma tabela. Erro: " & ex.Message)
        End Try
        If Resultado > 0 Then
            r = True
        End If
        Return r
    End Function

    ''' <summary>
    ''' Grava Na base o Valor das Propriedades
    ''' </summary>
    Public Sub GravaParamentros()
        ' SaveSetting writes to the per-user Visual Basic settings area in the registry, under
        ' application "VALBERA" and the program name as the section. Each value is stored as a
        ' string.
        SaveSetting("VALBERA", NomedoPrograma, "ClienteSelecionado", parametros.selecionado.CLienteSelecionado)
        SaveSetting("VALBERA", NomedoPrograma, "CondiçãoSelecionada", parametros.selecionado.CondiçãoSelecionada)
        SaveSetting("VALBERA", NomedoPrograma, "EmpresaSelecionada", parametros.selecionado.EmpresaSelecionada)
        SaveSetting("VALBERA", NomedoPrograma, "FormaSelecionada", parametros.selecionado.FormaSelecionada)
        ' The Boolean is stored as "S" or "N". PegaParametros reads it back with the same letters.
        SaveSetting("VALBERA", NomedoPrograma, "NãoPerguntarNestaSessão", IIf(parametros.selecionado.NãoPerguntarNestaSessão = True, "S", "N"))
        SaveSetting("VALBERA", NomedoPrograma, "nomeRepresentanteSelecionado", parametros.selecionado.nomeRepresentanteSelecionado)
        SaveSetting("VALBERA", NomedoPrograma, "PercentualdeAjuste", parametros.selecionado.PercentualdeAjuste)
        SaveSetting("VALBERA", NomedoPrograma, "RepresentanteSelecionado", parametros.selecionado.RepresentanteSelecionado)
        SaveSetting("VALBERA", NomedoPrograma, "SegmentoSelecionado", parametros.selecionado.SegmentoSelecionado)
        SaveSetting("VALBERA", NomedoPrograma, "TabelaSelecionada", parametros.selecionado.TabelaSelecionada)
    End Sub

    ''' <summary>
    ''' Pega as parametros gravados na base
    ''' </summary>
    Public Sub PegaParametros()
        ' A missing key falls back to "0" for the codes, an empty string for the representative's
        ' name and "N" for the flag.
        parametros.selecionado.CLienteSelecionado = GetSetting("VALBERA", NomedoPrograma, "ClienteSelecionado", CStr(0))
        parametros.selecionado.CondiçãoSelecionada = GetSetting("VALBERA", NomedoPrograma, "CondiçãoSelecionada", CStr(0))
        parametros.selecionado.EmpresaSelecionada = GetSetting("VALBERA", NomedoPrograma, "EmpresaSelecionada", CStr(0))
        parametros.selecionado.FormaSelecionada = GetSetting("VALBERA", NomedoPrograma, "FormaSelecionada", CStr(0))
        parametros.selecionado.NãoPerguntarNestaSessão = IIf(GetSetting("VALBERA", NomedoPrograma, "NãoPerguntarNestaSessão", "N") = "S", True, False)
        parametros.selecionado.nomeRepresentanteSelecionado = GetSetting("VALBERA", NomedoPrograma, "nomeRepresentanteSelecionado", "")
        parametros.selecionado.PercentualdeAjuste = GetSetting("VALBERA", NomedoPrograma, "PercentualdeAjuste", CStr(0))
        parametros.selecionado.RepresentanteSelecionado = GetSetting("VALBERA", NomedoPrograma, "RepresentanteSelecionado", CStr(0))
        parametros.selecionado.SegmentoSelecionado = GetSetting("VALBERA", NomedoPrograma, "SegmentoSelecionado", CStr(0))
        parametros.selecionado.TabelaSelecionada = GetSetting("VALBERA", NomedoPrograma, "TabelaSelecionada", CStr(0))

        ' Each saved code is checked against its table in turn. The first one that no longer
        ' exists turns off NãoPerguntarNestaSessão, so the flag stays True only when all seven
        ' codes are found.
        If Not Existe("valbera_cliente", "cod_cliente = " & parametros.selecionado.CLienteSelecionado) Then
            parametros.selecionado.NãoPerguntarNestaSessão = False
        ElseIf Not Existe("valbera_condicaopgto", "cod_prazo = " & parametros.selecionado.CondiçãoSelecionada) Then
            parametros.selecionado.NãoPerguntarNestaSessão = False
        ElseIf Not Existe("valbera_empresas", "cod_empresa = " & parametros.selecionado.EmpresaSelecionada) Then
            parametros.selecionado.NãoPerguntarNestaSessão = False
        ElseIf Not Existe("valbera_formapgto", "cod_formapgto = " & parametros.selecionado.FormaSelecionada) Then
            parametros.selecionado.NãoPerguntarNestaSessão = False
        ElseIf Not Existe("valbera_representantes", "cod_repres = " & parametros.selecionado.RepresentanteSelecionado) Then
            parametros.selecionado.NãoPerguntarNestaSessão = False
        ElseIf Not Existe("valbera_segmentos", "cod_segmento = " & parametros.selecionado.SegmentoSelecionado) Then
            parametros.selecionado.NãoPerguntarNestaSessão = False
        ElseIf Not Existe("valbera_tabelapreco", "cod_tabela = " & parametros.selecionado.TabelaSelecionada) Then
            parametros.selecionado.NãoPerguntarNestaSessão = False
        End If
    End Sub
#Region "Gera arquivos de LOG"

    ''' <summary>
    ''' Procedimento que gerar o Arquivo de Log
    ''' </summary>
    ''' <param name="Acontecido">Informação a ser gravada</param>
    Public Sub LogErro(ByVal Acontecido As Object)
        ' The log file sits in the process's current directory, so changing the working directory
        ' changes which file is written.
        Dim Arq As String = Directory.GetCurrentDirectory & "\Erros.log"
        ' Each entry is one line: a timestamp such as "yyyy-MM-dd HH:mm:ss" followed by " - " and
        ' the text.
        Dim Msg As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " - " & Acontecido

        Dim Sw As StreamWriter = Nothing

        If File.Exists(Arq) Then
            Sw = File.AppendText(Arq)
        Else
            Sw = File.CreateText(Arq)
        End If

        ' The writer is closed straight after each line, so no handle stays open between calls,
        ' and entries from earlier runs are kept because the file is appended to.
        Sw.WriteLine(Msg)
        Sw.Close()
        Sw.Dispose()
    End Sub

#End Region


#Region "Compacta e Descompacta Arquivos"

    '''  ''' <summary>Compacta arquivos para zip</summary>
    '''  ''' <param name="NomeZip"></param>
    Public Sub Compactar(ByVal NomeZip As String, ByVal Arquivo As String)
        ' Both paths are wrapped in double quotes so that names containing spaces reach 7z.exe as
        ' single arguments.
        Dim z1 As String = " " + Chr(34) + NomeZip + Chr(34) + " "
        Dim z2 As String = " " + Chr(34) + Arquivo + Chr(34) + " "
        Dim z As String

        z = "7z.exe" & " a " & z1 & z2
        ' The "a" command adds the file to the archive. The window is hidden, and the call waits
        ' for 7z.exe to finish, which must be reachable from the current directory or the search
        ' path.
        Shell(z, AppWinStyle.Hide, True)
    End Sub

    '''  ''' <summary>Descomprime arquivos ZIP</summary>
    '''  ''' <param name="Arquivo"></param>
    '''  ''' <param name="PastaDestino"></param>
    Public Sub Descompactar(ByVal Arquivo As String, ByVal PastaDestino As String)
        Dim proc As New Process
        Dim comando1 As String = "7z.exe"
        ' The "x" command extracts with folder paths kept, "-y" answers yes to prompts such as
        ' overwrites, and "-o" is joined directly to the output folder.
        Dim command02 As String = " x " & Chr(34) + Arquivo & Chr(34) & " -y -o" & PastaDestino

        Try
            Shell((comando1 & command02), AppWinStyle.Hide, True)
        Catch ex As Exception
            proc.Kill()
        End Try

        ' The archive is deleted after extraction is attempted, whatever its outcome.
        File.Delete(Arquivo)
    End Sub



#End Region


    '''  ''' <summary>Envia Email a partir da conta do sistema</summary>
    '''  ''' <param name="Mensagem"></param>
    '''  ''' <param name="Assunto"></param>
    '''  ''' <param name="UsuarioEmail"></param>
    '''  ''' <param name="SenhaEmail"></param>
    '''  ''' <param name="SMTP"></param>
    '''  ''' <param name="Remetente"></param>
    '''  ''' <param name="Destinatario"></param>
    '''  ''' <param name="Anexo"></param>
    '''  ''' <param name="ComCopia"></param>
    '''  ''' <param name="SSL"></param>
    '''  ''' <param name="Porta"></param>
    Public Sub Enviar_Email(ByVal Mensagem As String, ByVal Assunto As String, ByVal UsuarioEmail As String, ByVal SenhaEmail As String, ByVal SMTP As String, _
                    ByVal Remetente As String, ByVal Destinatario As String, Optional ByVal Anexo As String = "", _
                    Optional ByVal ComCopia As String = "", Optional ByVal SSL As Boolean = False, Optional ByVal Porta As Integer = 587, Optional ByVal Prioridade As System.Net.Mail.MailPriority = Net.Mail.MailPriority.Normal)

        Dim objSMTP As New System.Net.Mail.SmtpClient
        Dim objMailMessage As New System.Net.Mail.MailMessage(Remetente, Destinatario, Assunto, Mensagem)
        ' The body is sent as HTML, so plain-text line breaks in Mensagem are not kept as breaks
        ' when the mail is displayed.
        objMailMessage.IsBodyHtml = True
        objMailMessage.Body = Mensagem
        objMailMessage.Priority = Prioridade

        'verifica se existe endereço para cópia, se existir envia para todos os enderecos informados
        If Not ComCopia.Trim = String.Empty Then
            ' Several copy addresses can be given in one string, separated by ";". Each part is
            ' added to CC without trimming.
            Dim CopiaPara As String() = ComCopia.Split(";")
            For cc = 0 To CopiaPara.Length - 1
                objMailMessage.CC.Add(CopiaPara(cc).ToString)
            Next
        End If

        'verifica se existe arquivo para enviar na mensagem, se existir envia para todos os arquivos
        If Not Anexo.Trim = String.Empty Then
            ' Attachments use the same ";" separator. Each part must be a path to an existing
            ' file, or the Attachment constructor throws before anything is sent.
            Dim arquivosAnexo As String() = Anexo.Split(";")
            For iAnexo = 0 To arquivosAnexo.Length - 1
                objMailMessage.Attachments.Add(New Net.Mail.Attachment(arquivosAnexo(iAnexo)))
            Next
        End If


        'prepara para enviar mensagem
        objSMTP.Host = SMTP
        objSMTP.EnableSsl = SSL
        objSMTP.Port = Porta


        'autentica envio
        objSMTP.Credentials = New System.Net.NetworkCredential(UsuarioEmail, SenhaEmail)


        'envia o email se houver rede disponivel
        If My.Computer.Network.IsAvailable Then
            ' With no network available the message is silently not sent, and no error reaches the
            ' caller.
            objSMTP.Send(objMailMessage)
        End If

        'libera memoria
        objMailMessage.Dispose()
        objSMTP.Dispose()


    End Sub

    ''' <summary>
    ''' Função para enviar arquivos por FTP
    ''' </summary>
    ''' <param name="Origem">Nome do arquivo até ao diretório destino: ex: C:\Arquivo.txt</param>
    ''' <param name="Destino">Nome do arquivo no Servidor: ex: ftp://ftp.servidor.example/Arquivos/NomerWeb.txt</param>
    ''' <param name="MsgRet">Mensagem de retorno, caso não ocorra erro no método ficará vazia</param>
    ''' <returns>Caso ocorra algum erro irá retornar FALSE</returns>
    ''' <remarks></remarks>
    Public Function EnviaArquivo(ByVal Origem As String, ByVal Destino As String, Optional ByRef MsgRet As String = "") As Object
        Dim Retorno As Boolean = False
        Dim ftp As Net.WebClient = New System.Net.WebClient
        Try
            Dim m_filename As String = Destino
            ' Any existing remote file with the same name is deleted first. A failure, for example
            ' when the file does not exist yet, is ignored by the empty catch.
            Dim m_request As System.Net.FtpWebRequest = Net.FtpWebRequest.Create(m_filename)
            m_request.Method = Net.WebRequestMethods.Ftp.DeleteFile
            m_request.Credentials = New System.Net.NetworkCredential(Credenciais.UserName, Credenciais.Password)
            Dim m_response As System.Net.FtpWebResponse
            m_response = m_request.GetResponse()
            ' The FTP status text of a successful delete is shown to the user in a message box.
            MsgBox(m_response.StatusDescription)
        Catch ex As Exception
        End Try
        Try
            Dim Req As Net.FtpWebRequest = Net.FtpWebRequest.Create(Destino)
            Req.Credentials = New System.Net.NetworkCredential(Credenciais.UserName, Credenciais.Password)
            Req.Method = Net.WebRequestMethods.Ftp.UploadFile
            ' The whole local file is read into memory and written to the upload stream in one go.
            ' Success is reported once the stream closes without an exception.
            Dim stream() As Byte = System.IO.File.ReadAllBytes(Origem)
            Dim reqStream As System.IO.Stream = Req.GetRequestStream
            reqStream.Write(stream, 0, stream.Length)
            reqStream.Close()
            Retorno = True
        Catch ex As Exception
            Retorno = False
            MsgRet = "Erro no envio, menssagem de erro: " & ex.Message
        End Try
        Return Retorno
    End Function

#Region "Imagens"

    ''' <summary>
    ''' Baixa arquivo de imagem do servidor de imagens e descompacta na pasta informada
    ''' </summary>
    ''' <param name="codigo">Codigo da imagem a ser carregada</param>
    ''' <returns></returns>
    Public Function BaixarImagem(ByVal codigo As String, pasta As String) As Boolean
        Dim Retorno As Boolean = False

        ' The image is expected as codigo.jpg or codigo.png inside pasta, fetched as a zip archive
        ' with the same code.
        Dim pjpg As String = pasta & "\" & codigo & ".jpg"
        Dim ppng As String = pasta & "\" & codigo & ".png"
        Dim pzip As String = pasta & "\" & codigo & ".zip"

        Dim urlImage As String = "http://images.example/catalogo/" & codigo & ".zip"

        System.Net.ServicePointManager.Expect100Continue = False
        Try
        Catch ex As Exception
        End Try
        Try
            ' Creating the folder does nothing when it already exists, and any failure here is
            ' ignored, so a bad path only shows up when the zip is written.
            System.IO.Directory.CreateDirectory(pasta)
        Catch ex As Exception
        End Try

        Try
            Dim req As WebRequest = WebRequest.Create(urlImage)
            CType(req, System.Net.HttpWebRequest).UserAgent = "Mozilla/5.0 (Windows NT 6.3; WOW64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/32.0.1700.107 Safari/537.36"
            CType(req, System.Net.HttpWebRequest).Referer = urlImage
            CType(req, System.Net.HttpWebRequest).KeepAlive = False
            CType(req, System.Net.HttpWebRequest).MaximumAutomaticRedirections = 10
            ' The request times out after 15000 ms, that is 15 seconds. A timeout or HTTP error
            ' skips the zip write but not the extraction step below.
            req.Timeout = 15000

            Dim Response As WebResponse = req.GetResponse
            Dim rs As IO.Stream
            Dim rl As System.IO.Stream = Response.GetResponseStream
            rs = Response.GetResponseStream

            Dim readbuff As Integer
            Dim downloadedBytes As New Collections.Generic.List(Of Byte)
            Do
                ' The response is read one byte at a time until ReadByte returns -1, which marks
                ' the end of the stream.
                readbuff = rs.ReadByte
                If readbuff <> -1 Then
                    downloadedBytes.Add(CType(readbuff, Byte))
                Else
                    Exit Do
                End If
            Loop

            Dim outbytes(downloadedBytes.Count) As Byte
            downloadedBytes.CopyTo(outbytes)
            Try
                ' Any zip left from an earlier download is removed before the new bytes are
                ' written.
                System.IO.File.Delete(pzip)
            Catch ex As Exception
            End Try
            System.IO.File.WriteAllBytes(pzip, outbytes)

        Catch ex As Exception
            Retorno = False
        End Try

        ' Extraction is attempted even when the download failed, so an older zip already in the
        ' folder can still be used.
        Retorno = DescompactarImagem(codigo, pasta)

        ' The final result ignores the extraction result and depends only on whether codigo.jpg or
        ' codigo.png now exists in the folder.
        If My.Computer.FileSystem.FileExists(pjpg) Then
            Retorno = True
        ElseIf My.Computer.FileSystem.FileExists(ppng) Then
            Retorno = True
        Else
            Retorno = False
        End If

        Return Retorno

    End Function

    Public Function CompactarImagem(ByVal codigo As String, ByVal Pasta As String) As Boolean
        Dim pjpg As String = Pasta & "\" & codigo & ".jpg"
        Dim pzip As String = Pasta & "\" & codigo & ".zip"
        Dim datasImagens As New Hashtable

        ' Only a JPG can be compressed. Without codigo.jpg the method returns False before
        ' touching any existing zip.
        If Not System.IO.File.Exists(pjpg) Then
            Return False
        End If

        Try
            System.IO.File.Delete(pzip)
        Catch ex As Exception
        End Try

        Try
            Dim fd As DateTime = DateTime.Parse(datasImagens.Item(codigo))
            ' The password is "VALBERA" followed by the date as ddMMyyyy interleaved with the
            ' code, the same rule DescompactarImagem uses with each entry's modification date.
            Dim sp As String = "VALBERA" & MergeStringRecursive(fd.ToString("ddMMyyyy"), codigo)
            Dim zip As New ZipFile
            zip.Password = sp
            ' The empty directory argument stores the JPG at the archive root, without its folder
            ' path.
            zip.AddFile(pjpg, "")
            zip.Save(pzip)
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    '''  ''' <summary>Descompacta imagem</summary>
    Public Function DescompactarImagem(ByVal Codigo As String, ByVal Pasta As String) As Boolean
        Dim Retorno As Boolean = False
        Dim pzip As String = Pasta & "\" & Codigo & ".zip"

        Try
            Dim zip As ZipFile = ZipFile.Read(pzip)

            For Each entrada As ZipEntry In zip
                ' The password depends on each entry's own modification date, so an archive that
                ' keeps that date and the same code produces the matching password.
                Dim fd As DateTime = DateTime.Parse(entrada.LastModified)
                Dim sp As String = "VALBERA" & MergeStringRecursive(fd.ToString("ddMMyyyy"), Codigo)

                Dim arquivo As FileInfo

                ' Entries whose names would resolve outside the target folder, for example
                ' "..\x.jpg", are skipped and not extracted.
                If Not DestinoDentroDaPasta(Pasta, entrada.FileName) Then Continue For

                entrada.Password = sp
                ' Existing files with the same name are overwritten without asking.
                entrada.Extract(Pasta, ExtractExistingFileAction.OverwriteSilently)
                arquivo = New FileInfo(Pasta & "\" & entrada.FileName)
                ' The extracted file is renamed to the code plus its original extension. For
                ' example, entry "foto.jpg" with code 123 becomes "123.jpg". Rename throws if that
                ' name already exists, and the catch then makes the result False.
                Rename(arquivo.FullName, arquivo.DirectoryName & "\" & Codigo.ToString & arquivo.Extension)

            Next
            Retorno = True
        Catch ex As Exception
            Retorno = False
        End Try

        Return Retorno
    End Function

    '''  ''' <summary>Confere se o caminho da entrada fica dentro da pasta de destino</summary>
    Private Function DestinoDentroDaPasta(ByVal pasta As String, ByVal nomeEntrada As String) As Boolean
        ' The base path is made absolute and given exactly one trailing separator, so a folder
        ' named "img" does not also match a sibling such as "img2". An empty folder means the
        ' current directory.
        Dim baseCompleta As String = Path.GetFullPath(If(String.IsNullOrEmpty(pasta), Directory.GetCurrentDirectory(), pasta)).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        Dim destino As String = Path.GetFullPath(Path.Combine(baseCompleta, nomeEntrada))
        ' Path.GetFullPath resolves ".." segments first, so only names that really stay inside the
        ' base pass this prefix test. The comparison ignores case, as Windows paths do.
        Return destino.StartsWith(baseCompleta, StringComparison.OrdinalIgnoreCase)
    End Function

    '''  ''' <summary>Mescla uma string recursivamente</summary>
    Private Function MergeStringRecursive(ByVal str1 As String, ByVal str2 As String) As String
        Dim tmp As New List(Of String)
        Dim posicao As Int32 = 0
        ' The loop has no condition of its own and ends only through the Exit Do check once both
        ' strings are used up. The first pass always runs, even for empty input.
        Do Until False
            If posicao <= str1.Length - 1 Then
                tmp.Add(str1(posicao))
            End If
            If posicao <= str2.Length - 1 Then
                tmp.Add(str2(posicao))
            End If
            posicao += 1
            If posicao > str1.Length - 1 AndAlso posicao > str2.Length - 1 Then Exit Do
        Loop
        Return String.Join("", tmp)
    End Function

#End Region

#Region "TAB"

    '''  ''' <summary>Confere se o produto possui bloqueio para o cliente</summary>
    '''  ''' <param name="cod_produto"></param>
    '''  ''' <param name="cod_cliente"></param>
    Public Function ExisteBloqueio(ByVal cod_produto As Integer, ByVal cod_cliente As UInt32, Optional ByRef motivo As String = "") As Boolean
        Dim Retorno As Boolean = False
        Dim sql_temp As String = String.Empty
        Try
            ' A product is blocked for a client when a row joins the block list to its
            ' configuration. The codes are numeric parameters placed directly into the SQL text.
            sql_temp = "SELECT bc.informacao FROM valbera_bloqprodutos bp, valbera_bloqprodutoscfg bc Where bp.cod_bloqueios = bc.cod_bloqueio and bp.cod_produto = " & cod_produto & " and bp.cod_cliente = " & cod_cliente
            Dim cmd As OleDbCommand = AtualizacaoWS.Command(sql_temp, ConexãoBD_Remoto.RetConexão)
            ' ExecuteScalar returns the information column of the first matching row, which
            ' becomes the reason returned through motivo. It returns Nothing when there is no row.
            motivo = cmd.ExecuteScalar

            ' No row leaves motivo as Nothing, which means no block. Any returned reason, even an
            ' empty one, counts as a block.
            If IsNothing(motivo) Then
                Retorno = False
            Else
                Retorno = True
            End If
        Catch ex As Exception
            ' A query failure is logged and reported as no block, so the product is not blocked
            ' when the check itself fails.
            Retorno = False
            LogErro("Erro ao pegar quantidade de pedidos existentes na listagem de pedidos atual. Erro: " & ex.Message)
        End Try

        Return Retorno
    End Function

#End Region

End Module
