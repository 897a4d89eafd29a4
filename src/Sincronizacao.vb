''' <summary>
''' Runs one synchronization of the local client data with the web service, using a splash form as
''' the progress display throughout. IniciaSincronizacao is the entry point. It tests the
''' connection, validates the licence and asks whether new loads exist. PegaCargas then fills the
''' Cargas field with load addresses, BaixaCargas downloads and extracts each one through
''' DownloadCarga, and ExecutaInstrucoesSql and RotinaPosSincronizacao run follow-up work. Each
''' routine adds its own step count to the splash PBMax, and the outcome is written to the licence
''' table: today's time through FinalizaSincronizacao on success, or yesterday's through
''' MarcaDataDeOntem on failure.
''' </summary>
Public Class Sincronizacao
    ''' <summary>
    ''' Load addresses returned by the service. PegaCargas fills this array and BaixaCargas reads
    ''' it, passing each element to DownloadCarga as a request URL.
    ''' </summary>
    Private Cargas() As String
    ''' <summary>
    ''' Set when finding loads, downloading them or reconnecting fails. IniciaSincronizacao reads it
    ''' to choose between marking yesterday and finalizing, and to suppress the up-to-date message.
    ''' </summary>
    Dim Falha As Boolean = False
    ''' <summary>
    ''' Set True after a successful download and False when no load exists or the system is already
    ''' current. Together with Falha, it decides whether the up-to-date message is shown.
    ''' </summary>
    Public Sinc As Boolean = True
    Public PegouCarga As Boolean = False
    Public PrimeiraSincronizacao As Boolean = False '''  Quando for sincronização no login da atualização.
    ''' <summary>
    ''' Progress form shared by every routine here. The calls write the title to index 0, the
    ''' current stage to index 1 and the detail to index 2.
    ''' </summary>
    Public SplashSincronizacao As New frmSplash

    ''' <summary>
    ''' Returns True only when the service gave at least one load and the first entry is not empty.
    ''' If every attempt throws, Cargas keeps whatever it held before.
    ''' </summary>
    Private Function PegaCargas() As Boolean
        Dim TemErro As Boolean = False

        Dim URI As New Uri(principal.WS.Url)

        'Código para tentar 3 vezes com delay de 5 segundos entre cada tentativa
        Dim NumeroDeTentativas As Integer = 3
        Dim timeout As Integer = 5000 '5s

        ' Up to three attempts are made. A request that throws waits five seconds and retries,
        ' while a returned result leaves the loop at once. The worst case adds about fifteen
        ' seconds, including a pause after the last failure.
        For i = 0 To NumeroDeTentativas - 1
            Try
                Cargas = principal.WS.PegaCarga(principal.Licenca, principal.Info.idmaquina)
            Catch ex As Exception
                Threading.Thread.Sleep(timeout) 'Aguarda 5 segundos pra bater novamente
                Continue For 'Ocorreu erro na requisicao, vai tentar de novo
            End Try
            Exit For 'Salta do loop de tentativas pois não ocorreu erro
        Next

        ' A null or empty result, or a blank first entry, counts as no load. IniciaSincronizacao
        ' reports that as no load registered for this machine.
        If Cargas Is Nothing OrElse Cargas.Length = 0 OrElse Cargas(0) = String.Empty Then TemErro = True

        Return Not TemErro
    End Function
    ''' <summary>
    ''' With completa, the six calls in the first block run unguarded, so an exception from them
    ''' reaches the handler in IniciaSincronizacao. The last three tasks each catch and log their
    ''' own errors, so one failure does not stop the next.
    ''' </summary>
    Private Sub RotinaPosSincronizacao(Optional completa As Boolean = False)
        If completa Then
            ' Nine steps: six in this block plus the three shared calls after it. The short path
            ' adds only those three.
            SplashSincronizacao.PBMax += 9 '' Incremento desta rotina contando o a quantidade de step padrão.
            SplashSincronizacao.AlteraSplashMensagem(2, "Conferindo pedidos anteriores...", 0)
            AtualizacaoWS.PegarPedidosAnteriores()
            SplashSincronizacao.IncrementStep(1)
            SplashSincronizacao.AlteraSplashMensagem(2, "Executando processo 1/6...", 0)
            AtualizacaoWS.AtualizaMarketingLA()
            SplashSincronizacao.IncrementStep(1)
            SplashSincronizacao.AlteraSplashMensagem(2, "Executando processo 2/6...", 0)
            AtualizacaoWS.AtualizaMarketingPUImagem()
            SplashSincronizacao.IncrementStep(1)
            SplashSincronizacao.AlteraSplashMensagem(2, "Executando processo 3/6...", 0)
            AtualizacaoWS.AtualizaMarketingPUTexto()
            SplashSincronizacao.IncrementStep(1)
            SplashSincronizacao.AlteraSplashMensagem(2, "Executando processo 4/6...", 0)
            AtualizacaoWS.AtualizaMarketingFU()
            SplashSincronizacao.IncrementStep(1)
            SplashSincronizacao.AlteraSplashMensagem(2, "Executando processo 5/6...", 0)
            AtualizacaoWS.AtualizaMarketingSP()
            SplashSincronizacao.IncrementStep(1)
        Else
            SplashSincronizacao.PBMax += 3 '' Incremento desta rotina contando o a quantidade de step padrão.
        End If
        ' IncrementStep comes after each call, so a task that throws leaves its step uncounted.
        ' IniciaSincronizacao fills the bar to PBMax at the end anyway.
        Try
            ' IIf picks the label. 6/6 continues the numbered sequence of the full path, and 1/1
            ' stands alone in the short path.
            SplashSincronizacao.AlteraSplashMensagem(2, "Executando processo " & IIf(completa, "6/6", "1/1") & "...", 0)
            AtualizacaoWS.AtualizaCartaNautica()
            SplashSincronizacao.IncrementStep(1)
        Catch ex As Exception
            LogErro("AtualizaCartanautica: " & ex.Message)
        End Try

        Try
            SplashSincronizacao.AlteraSplashMensagem(2, "Verificando pedidos não enviados...", 0)
            AtualizacaoWS.TransmitePedido()
            SplashSincronizacao.IncrementStep(1)
        Catch ex As Exception
            log.Escrever("Erro na transmissão de pedidos - " & ex.Message & " - " & ex.StackTrace, log.TP_LOG.ERRO)
            LogErro("TransmitePedido: " & ex.Message)
        End Try

        Try
            SplashSincronizacao.AlteraSplashMensagem(2, "Verificando retorno de pedidos...", 0)
            AtualizacaoWS.PegaRetornoPedidos()
            SplashSincronizacao.IncrementStep(1)
        Catch ex As Exception
            LogErro("PegaRetorno: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Downloads one load to a temporary file and returns True on success. Extraction into the
    ''' current directory happens only if the whole transfer finished without an exception, so a
    ''' failed download leaves the existing files alone.
    ''' </summary>
    Public Function DownloadCarga(ByVal Carga As String) As Boolean
        '''  Esta função é responsável por efetuar o download da carga, descompactar e retorna sim ou não sobre a meta. (indicado para utilização em vários loops de cargas)

        ''Carga n''existente vai dar erro no Download e apagara tabelas existentes

        Dim ArquivoHD As String = My.Computer.FileSystem.GetTempFileName
        ' Running count of bytes received, used only for the progress text.
        Dim CargaTamanho As Integer
        Carga += "?time=" & DateTime.Now.ToBinary 'Carga ?time=-8586254052848011419 - Evita cache de cargas anteriores de uma mesma licença
        Dim Arquivo As System.IO.FileStream = Nothing
        Dim FlagsDeErro As Boolean = False
        Dim Resp As System.Net.WebResponse = Nothing
        Dim s As System.IO.Stream = Nothing
        Try
            Arquivo = New System.IO.FileStream(ArquivoHD, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            Dim pedido As System.Net.WebRequest = System.Net.WebRequest.Create(Carga)
            ' Bounds 0 to 40960 give 40961 bytes, and each read asks for at most 40960.
            Dim Buffer(40960) As [Byte]
            Dim BufferBytesRead As Integer = 0
            Resp = pedido.GetResponse
            Dim ArquivoTamanho As Long = Resp.ContentLength
            s = Resp.GetResponseStream
            'entra no loop e fica gravando até que acabe todo o arquivo
            Do
                ' Read returns 0 only at the end of the stream. That final pass writes zero bytes
                ' and ends the loop.
                BufferBytesRead = s.Read(Buffer, 0, (40960))
                Arquivo.Write(Buffer, 0, BufferBytesRead)
                CargaTamanho += BufferBytesRead
                Dim mensagem As String
                ' ContentLength is -1 when the server sends no length, so the percentage appears
                ' only for a known size. Example: 1,024,000 of 2,048,000 bytes shows 1000KB /
                ' 2000KB (50%), with CInt rounding each figure.
                If ArquivoTamanho > 0 Then
                    mensagem = String.Format("Baixado {0}KB / {1}KB ({2}%)", CInt(CargaTamanho / 1024), CInt(ArquivoTamanho / 1024), CInt(100 * CargaTamanho / ArquivoTamanho))
                Else
                    mensagem = String.Format("Baixado {0}KB", CInt(CargaTamanho / 1024))
                End If
                SplashSincronizacao.AlteraSplashMensagem(2, mensagem, 0)
            Loop Until BufferBytesRead = 0
            s.Close()
            ' These closes flush the file before extraction. The Finally block repeats them so an
            ' exception still releases the file, stream and response; closing an already closed
            ' one does nothing.
            Arquivo.Close()
        Catch ex As Exception
            FlagsDeErro = True
        Finally
            If Arquivo IsNot Nothing Then Arquivo.Close()
            If s IsNot Nothing Then s.Close()
            If Resp IsNot Nothing Then Resp.Close()
        End Try
        'gambiarra para previnir que termine o programa sem apagar os arquivos que vieram com erro e fique faltando campos nos sqlites
        'como estabelecer conexão ao sincronizar uma carga que não existe mais para a licença, ele vai descompactar o arquivo pequeno e ir apagando
        'os clientes fazendo com o que o programa fique sem clientes e pareça estar travado no login.
        If FlagsDeErro = False Then Descompactar(ArquivoHD, """" & CurDir() & """")
        ' If Descompactar throws, the exception leaves this function, and BaixaCargas counts it as
        ' a failure.
        Return Not FlagsDeErro
    End Function
    ''' <summary>
    ''' Downloads the loads in order, stops at the first failure and returns True only if all
    ''' succeeded. The function has no declared type, so the Boolean comes back as Object.
    ''' </summary>
    Private Function BaixaCargas()
        Dim i As Integer = 1
        Dim FlagsDeErro As Boolean = False : principal.DefiniIdiomaDoAPP2()

        ' One step is reserved per load, and each success increments by one.
        SplashSincronizacao.PBMax += Cargas.Length
        For Each Carga As String In Cargas
            SplashSincronizacao.AlteraSplashMensagem(1, "Efetuando download de carga " & i & "/" & Cargas.Length & ":", 0)
            Try
                If DownloadCarga(Carga) = False Then FlagsDeErro = True
            Catch ex As Exception
                FlagsDeErro = True
            End Try

            ' On failure, the user sees the failing address, the update time is set to yesterday
            ' and the remaining loads are skipped. Example: with 3 loads and a failure on the
            ' second, i is 2, so 1 step is added here after the 1 from the first load.
            If FlagsDeErro = True Then
                MessageBox.Show("Uma ou mais cargas não puderam ser transferidas!" & vbNewLine & "Endereço: " & Carga & vbNewLine & _
                    "Por favor verifique sua conexão com a internet e tente novamente, caso o problema persista consulte o suporte técnico.", _
                    NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                MarcaDataDeOntem()
                SplashSincronizacao.IncrementStep(Cargas.Length - i)
                Exit For
            End If
            ' i advances only after a success, so the message numbering matches the load being
            ' fetched.
            i += 1
            SplashSincronizacao.IncrementStep(1)
        Next

        Return Not FlagsDeErro
    End Function
    ''' <summary>
    ''' Writes yesterday's time as the machine's last-update time. The statement runs after
    ''' RestauraIdiomadoAPP2, and DefiniIdiomaDoAPP2 is called again afterwards so callers keep that
    ''' state.
    ''' </summary>
    Private Sub MarcaDataDeOntem()
        principal.RestauraIdiomadoAPP2()
        AtualizacaoWS.Command("update valbera_licenca set tempodamaquina  = '" & Date.Now.AddDays(-1).ToString("yyyy-MM-dd HH:mm:ss") & "'", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        principal.DefiniIdiomaDoAPP2()
    End Sub
    ''' <summary>
    ''' Records a successful run in three steps. It writes today's time to the local licence table,
    ''' calls FinalizaCarga with the licence, machine id and connection code, and shows a notice if
    ''' order returns are waiting.
    ''' </summary>
    Private Sub FinalizaSincronizacao()
        principal.RestauraIdiomadoAPP2()
        '''  Instrução que faz a data de hoje virar a última data de atualização.
        AtualizacaoWS.Command("update valbera_licenca set tempodamaquina  = '" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "'", principal.ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
        principal.DefiniIdiomaDoAPP2()
        Dim result As String = principal.WS.FinalizaCarga(principal.Licenca, principal.Info.idmaquina, principal.Info.cod_conexao)

        If ExistemPedidosParaAnalise Then
            Dim Mensage As String = "Existe(m) retorno(s) de pedido(s)!" & vbNewLine & "clique em gerênciar ""Pedidos->Gerenciar Pedidos"" para vizualizalos."
            MessageBox.Show(Mensage, principal.NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    ''' <summary>
    ''' Each stage runs only when the one before it succeeded. Expected failures are reported with
    ''' message boxes; unexpected exceptions close the splash and are rethrown.
    ''' </summary>
    Public Sub IniciaSincronizacao()
        Try
            SplashSincronizacao.horainicio = Date.Now
            SplashSincronizacao.TopMost = False
            ' On its fully successful path, this method makes six IncrementStep(1) calls of its
            ' own. The other routines add their own counts to PBMax.
            SplashSincronizacao.BarraDeProgresso(6, 1, 1)
            SplashSincronizacao.AlteraSplashMensagem(0, "Aguarde efetuando sincronização:", 0)
            SplashSincronizacao.AlteraSplashMensagem(1, "Efetuando testes de Conexão...", 0)
            Dim ErrConexao As String = ""
            Dim conexao As Object = TestedeConexão(ErrConexao)
            ' conexao is an Object, so the comparison with True is late-bound.
            If conexao = True Then
                SplashSincronizacao.IncrementStep(1)
                SplashSincronizacao.AlteraSplashMensagem(1, "Atualizando endereços de conexão...", 0)
                AtualizacaoWS.Busca_HTTP_FTP()
                SplashSincronizacao.IncrementStep(1)
                Licenca = MinhaLicenca()
                SplashSincronizacao.AlteraSplashMensagem(1, "Efetuando autenticação de licença...", 0)
                ' Any answer other than the exact text OK is shown to the user as the error.
                Dim LicValidada As String = WS.LicencaOK(Licenca, Info.idmaquina)
                'caso nao tenha ocorrido nenhuma falha de licenca... entra no if
                If LicValidada = "OK" Then
                    SplashSincronizacao.IncrementStep(1)
                    '''  Primeira Verificação
                    SplashSincronizacao.AlteraSplashMensagem(1, "Verificando existência de atualizações de carga...", 0)
                    ' SIM means new loads exist. Any other answer takes the up-to-date path, which
                    ' still runs the server's SQL instructions and the full follow-up routine.
                    If AtualizacaoWS.AtualizaLicenca("I") = "SIM" Then
                        SplashSincronizacao.AlteraSplashMensagem(1, "Identificando cargas para download...", 0)
                        If PegaCargas() Then '' Pega carga
                            SplashSincronizacao.IncrementStep(1)
                            PegouCarga = True
                            SplashSincronizacao.AlteraSplashMensagem(1, "Fechando conexão com o banco para atualização de cargas...", 0)
                            Threading.Thread.Sleep(500)
                            ' The connection is closed before the loads are written, as the splash
                            ' text says. It is reopened below whether or not the download
                            ' succeeded.
                            ConexãoBD_Remoto.FechaConexao()
                            '''  Segunda Verificação
                            SplashSincronizacao.AlteraSplashMensagem(1, "Efetuando download de cargas:", 0)
                            SplashSincronizacao.AlteraSplashMensagem(2, "Aguarde...", 0)
                            If BaixaCargas() = True Then ''' Baixa carga e descompacta
                                SplashSincronizacao.IncrementStep(1)
                                Sinc = True
                            Else
                                SplashSincronizacao.AlteraSplashMensagem(1, "Efetuando download de cargas: Erro", 1)
                                Falha = True
                                Threading.Thread.Sleep(1000)
                            End If
                            '''  Finalizar atualização
                            SplashSincronizacao.AlteraSplashMensagem(1, "Finalizando atualização:", 0)
                            SplashSincronizacao.AlteraSplashMensagem(2, "Aguarde...", 0)
                            ' A failed download still reaches this point, so the instructions and
                            ' follow-up tasks can run even when Falha is already set.
                            If ConexãoBD_Remoto.Conecta(utlconexaoOle.Banco_Conectar.DB_Remoto) Then
                                ExecutaInstrucoesSql()
                                SplashSincronizacao.IncrementStep(1)
                                RotinaPosSincronizacao(True)
                            Else
                                SplashSincronizacao.AlteraSplashMensagem(1, "Falha ao conectar ao banco de dados: Banco de dados inválido", 1)
                                Falha = True
                                MarcaDataDeOntem()
                                LogErro("Falha ao conectar ao banco de dados: DB_Remoto.mdb!")
                                MessageBox.Show("Falha ao conectar ao novo banco de dados!", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End If
                        Else
                            SplashSincronizacao.AlteraSplashMensagem(1, "Verificando existencia de atualizações de carga: sem carga gerada", 1)
                            ' Setting Sinc False with Falha True keeps the up-to-date message from
                            ' appearing.
                            Sinc = False : Falha = True
                            MessageBox.Show("Não existem cargas cadastradas para esta maquina, ou a mesma se encontrada inativa para tal, entre em contato com o suporte.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            'Gambiarra adicionada para indicar o banco não foi atualizado com a carga que não existe mais 
                            MarcaDataDeOntem()
                        End If
                    Else
                        ExecutaInstrucoesSql()
                        SplashSincronizacao.AlteraSplashMensagem(1, "Seu sistema se encontra atualizado.", 1)
                        Sinc = False
                        RotinaPosSincronizacao(True)
                    End If
                    ' Falha from any stage decides the recorded time: yesterday on failure, or
                    ' today plus service finalization on success.
                    If Falha Then
                        SplashSincronizacao.AlteraSplashMensagem(1, "Ocorreu uma falha durante a sincronização!", 1)
                        MarcaDataDeOntem()
                    Else
                        SplashSincronizacao.AlteraSplashMensagem(1, "Sincronização concluída com sucesso!", 1)
                        FinalizaSincronizacao()
                    End If
                    '''  Mensagem de Banco
                    If Sinc = False And Falha = False Then MessageBox.Show("O seu BrivoMex Client (Pedido Eletrónico) já está atualizado!", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    SplashSincronizacao.AlteraSplashMensagem(1, "Ocorreu erro ao validar licença, entre em contato com o suporte!", 3)
                    MessageBox.Show(LicValidada, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                SplashSincronizacao.AlteraSplashMensagem(1, "Falha de conexão!", 5)
                MessageBox.Show("Você não está conectado a internet ou a mesma possui algum bloqueio, por favor se conecte ou procure um suporte técnico.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            ' Fills the bar however many steps were counted. The final message then stays on
            ' screen for a second before the form closes.
            SplashSincronizacao.PBVal = SplashSincronizacao.PBMax
            Threading.Thread.Sleep(1000)
            SplashSincronizacao.Fechar()

        Catch ex As Exception
            SplashSincronizacao.Fechar()
            MessageBox.Show(ex.Message)
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Fetches SQL instructions, runs each one on the client connection and reports back the ids
    ''' that ran. Each entry is split on the bar character into an id and a statement. An entry
    ''' without a bar, or whose statement fails, is logged and skipped, and its id is not reported.
    ''' If the service call itself throws, a message box is shown and nothing is reported.
    ''' </summary>
    Private Sub ExecutaInstrucoesSql()
        Dim cmm As System.Data.OleDb.OleDbCommand
        Dim Instrucao As String
        Dim IdInstrucao As String
        Dim StrExecutada As String = ""
        Dim IdsExecutados As New List(Of String)
        Try

            Dim ins() As String = WS.BuscarInstrucoesSql("dpcbi_serv", Info.licença, Info.idmaquina, Info.VersãoPE)
            Dim partes() As String
            For i As Integer = 0 To ins.Length - 1
                Try
                    partes = ins(i).Split("|"c)
                    IdInstrucao = partes(0)
                    Instrucao = partes(1)
                    cmm = AtualizacaoWS.Command(Instrucao, ConexãoBD_Cliente.RetConexão)
                    cmm.ExecuteNonQuery()
                    ' An id is reported once even if it appears in several entries.
                    If Not IdsExecutados.Contains(IdInstrucao) Then
                        IdsExecutados.Add(IdInstrucao)
                        StrExecutada &= IdInstrucao & ";"
                    End If
                Catch ex As Exception
                    LogErro("ExecutaInstrucoesSql: " & ex.Message)
                End Try
            Next
            ' Example: ids 12 and 15 build 12;15; and the trim drops the final semicolon, so 12;15
            ' is sent. Nothing is sent when no instruction succeeded.
            If Not StrExecutada.Equals(String.Empty) Then
                StrExecutada = StrExecutada.Substring(0, StrExecutada.Length - 1)
                WS.MarcarExecucaoInstrucoesSql("dpcbi_serv", StrExecutada, Info.licença, Info.idmaquina, Info.VersãoPE)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erro ao tentar executar instrução!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
