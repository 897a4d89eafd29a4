Imports System.Data.SqlClient


Public Class Versao
    ''' <summary>
    ''' Decides whether to install a newer release. It checks the client database for pending
    ''' orders, asks the web service for the latest version, and prompts according to whether the
    ''' update is mandatory and orders are pending. Then it downloads the listed files to the temp
    ''' folder and launches the installer. It returns False when the user declines.
    ''' </summary>
    Public Function AtualizaVersão()
        Dim retorno As Boolean = False
        Dim dados As New DataSet
        Dim arquivos As New DataSet
        Dim exe As String = String.Empty
        Dim habilitado As Boolean = False

        Try
            Dim dt_pedidos As New DataTable()
            ' Any row with situacaope 0, 3 or F counts as pending orders, and the prompts below
            ' then warn that they may be lost.
            Dim adapter_pedidos As OleDb.OleDbDataAdapter = DataAdapter("select * from (" + views.dpcv_pedidos + ") dpcv_pedidos where situacaope = '0' or situacaope = '3' or situacaope = 'F'", ConexãoBD_Cliente.RetConexão)
            adapter_pedidos.Fill(dt_pedidos)

            If dt_pedidos.Rows.Count > 0 Then
                habilitado = True
            Else
                habilitado = False
            End If
        Catch ex As Exception
            funcoes.LogErro("Não foi possivel conectar ao banco de dados do cliente para saber se o mesmo possuia pedidos para evitar a atualização. Erro: " + ex.Message)
            ' If the check fails, orders are assumed pending, so the user is asked instead of
            ' being forced into the update.
            habilitado = True
        End Try


        Info.licença = MinhaLicenca()
        Try
            ' Failures are swallowed. dados then stays an empty DataSet, the table check below
            ' fails, and the method returns False without updating.
            dados = WS.NovaVersao(My.Application.Info.ProductName, Info.licença) ' AO LOGAR VERIFICO SE TEM ALGUMA VERSAo NOVA DISPONIVEL 
        Catch ex As Exception

        End Try


        Dim versao_programa As String = My.Application.Info.Version.ToString
        If dados.Tables.Count > 0 Then
            If dados.Tables(0).Rows.Count > 0 Then
                Dim versao_nova As Version = Nothing
                Dim versao_atual As Version = Nothing
                Dim existe_nova As Boolean
                If Version.TryParse(dados.Tables(0).Rows(0)("versao").ToString, versao_nova) And Version.TryParse(versao_programa, versao_atual) Then
                    existe_nova = versao_nova > versao_atual
                Else
                    ' When either string is not a valid version, the two strings are compared as
                    ' text instead.
                    existe_nova = dados.Tables(0).Rows(0)("versao").ToString > versao_programa
                End If
                If existe_nova Then
                    ' It starts at 1 because the mandatory, no-pending branch shows only OK. That
                    ' value never matches No below, so that branch always proceeds to the
                    ' download.
                    Dim update As Long = 1
                    Dim msg As String = String.Empty

                    ' Four cases come from AutoUpdate = "S" crossed with pending orders. Only the
                    ' "S" case without pending orders gives the user no choice.
                    If dados.Tables(0).Rows(0)("AutoUpdate").ToString = "S" And Not habilitado Then
                        msg = "A versão " + dados.Tables(0).Rows(0)("versao").ToString + " esta disponivel com as seguintes alterações:" & vbCrLf & _
                            dados.Tables(0).Rows(0)("mensagem").ToString & vbCrLf & _
                            "Ela é obrigatória! Clique em Ok para continuar."

                        MessageBox.Show(msg, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)


                    ElseIf dados.Tables(0).Rows(0)("AutoUpdate").ToString = "S" And habilitado Then
                        msg = "A versão " + dados.Tables(0).Rows(0)("versao").ToString + " esta disponivel com as seguintes alterações:" & vbCrLf & _
                            dados.Tables(0).Rows(0)("mensagem").ToString & vbCrLf & _
                            "Ela é obrigatória, porem existem pedidos que ainda não foram transmitidos, e estes podem ser perdidos no processo. " & vbCrLf & _
                            "Deseja mesmo assim atualizar o sistema?"

                        update = MessageBox.Show(msg, NomedoPrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)


                    ElseIf dados.Tables(0).Rows(0)("AutoUpdate").ToString <> "S" And Not habilitado Then
                        msg = "A versão " + dados.Tables(0).Rows(0)("versao").ToString + " esta disponivel com as seguintes alterações:" & vbCrLf & _
                            dados.Tables(0).Rows(0)("mensagem").ToString & vbCrLf & _
                            "Deseja atualizar agora?."

                        update = MessageBox.Show(msg, NomedoPrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                    ElseIf dados.Tables(0).Rows(0)("AutoUpdate").ToString <> "S" And habilitado Then
                        msg = "A versão " + dados.Tables(0).Rows(0)("versao").ToString + " esta disponivel com as seguintes alterações:" & vbCrLf & _
                            dados.Tables(0).Rows(0)("mensagem").ToString & vbCrLf & _
                            "Ela não é obrigatória e existem pedidos que ainda não foram transmitidos, estes podem ser perdidos no processo de atualização." & vbCrLf & _
                            "Deseja mesmo assim atualizar o sistema?"

                        update = MessageBox.Show(msg, NomedoPrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                    End If

                    ' se nao desejar atualizar sai
                    If update = MsgBoxResult.No Then
                        Return False
                    End If

                    Dim cont As Integer = 0
                    ' The file list is requested for the version number taken from the first row.
                    arquivos = WS.NovaVersao_Arquivos(My.Application.Info.ProductName, dados.Tables(0).Rows(0)("versao").ToString)
                    If arquivos.Tables(0).Rows.Count > 0 Then
                        Dim myWebClient As New System.Net.WebClient

                        While cont < arquivos.Tables(0).Rows.Count
                            ' Each row's ARQUIVOremoto is saved to the temp folder under its
                            ' NOMEARQUIVO, showing progress UI, with a 100 ms connection timeout
                            ' and overwriting earlier copies. CaminhoTemp throws if a name
                            ' resolves outside temp.
                            My.Computer.Network.DownloadFile(arquivos.Tables(0).Rows(cont).Item("ARQUIVOremoto").ToString, CaminhoTemp(arquivos.Tables(0).Rows(cont).Item("NOMEARQUIVO").ToString), "", "", True, 100, True)
                            cont = cont + 1
                        End While
                    End If

                    ' The executar column names which downloaded file is the installer to launch.
                    exe = CaminhoTemp(dados.Tables(0).Rows(0)("executar").ToString)
                    ' Mono 6.8's Process.Start(file) fails with "Access denied", so the installer is handed to
                    ' xdg-open by its full path; xdg-open takes no installer switches (" /passive /promptrestart").
                    Process.Start("xdg-open", """" & exe & """")
                    End
                    retorno = True ' retorna true para indicar que ha uma nova versao
                End If
            End If
        End If

        Return retorno

    End Function

    ''' <summary>
    ''' Builds a full path for a file name inside the user's temp folder and rejects names that
    ''' would land outside it.
    ''' </summary>
    Private Function CaminhoTemp(ByVal nome As String) As String
        ' Normalising to exactly one trailing separator stops the prefix test from accepting a
        ' sibling folder such as Temp2 when the folder is Temp.
        Dim pasta As String = System.IO.Path.GetFullPath(My.Computer.FileSystem.SpecialDirectories.Temp).TrimEnd(System.IO.Path.DirectorySeparatorChar) & System.IO.Path.DirectorySeparatorChar
        ' GetFullPath collapses ".." segments, so "..\x.exe" resolves to temp's parent and fails
        ' the check. A rooted name replaces the folder in Combine and fails too. The comparison
        ' ignores case.
        Dim caminho As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(pasta, nome))
        If Not caminho.StartsWith(pasta, StringComparison.OrdinalIgnoreCase) Then
            Throw New ArgumentException("Nome de arquivo inválido: " + nome)
        End If
        Return caminho
    End Function

End Class
