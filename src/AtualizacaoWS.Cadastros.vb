Partial Module AtualizacaoWS

    ''' <summary>
    ''' Copies PU image campaigns from WS.MarketingPUImagem into the tables behind ConexãoBD_Remoto
    ''' and downloads each campaign's image into imagens\pu under the current directory. Every
    ''' exception lands in the single Catch, whether it comes from WS, the database or a download.
    ''' It is logged and stops the remaining rows, while rows already written stay written. It reads
    ''' usuario1, senha1 and server1 from row 0 of Server, so Busca_HTTP_FTP must have filled Server
    ''' first.
    ''' </summary>
    Public Sub AtualizaMarketingPUImagem()


        Try
            Dim Importador As System.Data.DataSet
            Dim ImportadorPU As System.Data.DataSet
            Dim strsqlpu As String, strsqlinsert As String

            Importador = New DataSet
            ImportadorPU = New DataSet
            ' The WS call runs before the status reset below, so a call that throws leaves the
            ' existing PU flags untouched.
            Importador = WS.MarketingPUImagem
            RestauraIdiomadoAPP2()
            ' Marks every PU campaign inactive, and the loop then sets status 'A' only on the
            ' codes returned. A campaign that no longer comes back stays at 'I', and an empty
            ' result leaves all PU campaigns inactive. Like each write below, this reset runs
            ' between RestauraIdiomadoAPP2 and DefiniIdiomaDoAPP2.
            Dim comandpu As OleDb.OleDbCommand = Command("update valbera_marketing set status = 'I' WHERE TIPO= 'PU'", ConexãoBD_Remoto.RetConexão)
            comandpu.ExecuteNonQuery()
            DefiniIdiomaDoAPP2()
            ' Tables(0) must exist. A result with no tables throws here and is logged, and a table
            ' with no rows writes nothing beyond the reset.
            For x = 0 To Importador.Tables(0).Rows.Count - 1

                ' The lookup filters on tipo='PU', so a row with the same code but another tipo
                ' counts as missing and an insert is attempted. cod_marketing is concatenated
                ' unquoted, so it must be numeric text.
                Dim dapu As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_marketing where tipo ='PU' and cod_marketing=" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString(), ConexãoBD_Remoto.RetConexão)
                Dim dtPU As New DataTable
                dapu.Fill(dtPU)
                ' Everything from building the SQL text, including the date formatting, to
                ' ExecuteNonQuery runs after RestauraIdiomadoAPP2. The lookup fill above runs
                ' before it.
                RestauraIdiomadoAPP2()
                ' Each campaign is upserted: it is inserted with status 'A' when missing, and
                ' otherwise its fields are rewritten and status set to 'A'. A code repeated in the
                ' result is inserted once and then updated in place, because each lookup sees the
                ' previous write.
                If dtPU.Rows.Count = 0 Then
                    ' Text values double their single quotes before entering the literal, so it's
                    ' becomes 'it''s'. Start and end dates are parsed by Convert.ToDateTime in the
                    ' current culture and written month first.
                    strsqlpu = "insert into valbera_marketing" & _
                                "(cod_marketing,descricao,inicio,fim,tipo,status) " & _
                                " values(" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "','" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("inicio").ToString()), "MM/dd/yyyy") & "','" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("fim").ToString()), "MM/dd/yyyy") & "','" & Importador.Tables(0).Rows(x).Item("tipo").ToString().Replace("'", "''") & "','A')"
                Else
                    ' The update writes the dates year first and matches on cod_marketing alone.
                    strsqlpu = "update valbera_marketing set descricao='" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "',inicio='" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("inicio").ToString()), "yyyy/MM/dd") & "',fim='" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("fim").ToString()), "yyyy/MM/dd") & "',tipo='" & Importador.Tables(0).Rows(x).Item("tipo").ToString().Replace("'", "''") & "',status='A' where cod_marketing=" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString()
                End If
                Dim comand As OleDb.OleDbCommand = Command(strsqlpu, ConexãoBD_Remoto.RetConexão)
                comand.ExecuteNonQuery()
                ' When the write throws, this call is skipped and the Catch calls
                ' DefiniIdiomaDoAPP2 instead, so the pairing holds on both paths.
                DefiniIdiomaDoAPP2()

                ' Creates imagens\pu on first use. CreateDirectory also builds a missing imagens
                ' parent.
                If Not My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.CurrentDirectory & "\imagens\pu") Then My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.CurrentDirectory & "\imagens\pu")
                Dim srvImagem1, WSUsuario1, WSSenha1, origem, destino As String
                ' The credentials and server address are stored encoded in Server and decoded with
                ' Criptografa mode "D" on every row. Only row 0 of Server is read.
                WSUsuario1 = Criptografa(Server.Tables(0).Rows(0).Item("usuario1").ToString(), "D")
                WSSenha1 = Criptografa(Server.Tables(0).Rows(0).Item("senha1").ToString(), "D")
                ' The remote address is the decoded server1, then /imagens/pu/, then the decoded
                ' IMAGEM name.
                origem = Criptografa(Server.Tables(0).Rows(0).Item("server1").ToString(), "D") & "/imagens/pu/" & Criptografa(Importador.Tables(0).Rows(x).Item("IMAGEM").ToString(), "D")
                ' GetFullPath keeps the trailing backslash of this string, so a sibling folder
                ' such as imagens\pu2 cannot pass the prefix test below.
                Dim pastaPU As String = System.IO.Path.GetFullPath(My.Computer.FileSystem.CurrentDirectory & "\imagens\pu\")
                destino = System.IO.Path.GetFullPath(My.Computer.FileSystem.CurrentDirectory & "\imagens\pu\" & Criptografa(Importador.Tables(0).Rows(x).Item("IMAGEM").ToString(), "D"))
                ' Downloads only when the resolved target stays inside imagens\pu, names a file
                ' and is not already present. An empty decoded name resolves to the folder itself
                ' and fails the length test. A name like "..\x.png" resolves beside the folder and
                ' is skipped, and an existing image is never fetched again. No progress dialog is
                ' shown, the timeout is 5000 ms and overwrite is on. A failure throws to the outer
                ' Catch and ends the loop.
                If destino.StartsWith(pastaPU, StringComparison.OrdinalIgnoreCase) AndAlso destino.Length > pastaPU.Length AndAlso Not My.Computer.FileSystem.FileExists(destino) Then My.Computer.Network.DownloadFile(origem, destino, WSUsuario1, WSSenha1, False, 5000, True)


                ' The detail row holds the image name, three link labels and three http links per
                ' campaign. The imagem stored in it is the raw encoded value from the result,
                ' while the download above used the decoded one.
                Dim dapuSP As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_marketingSPpu where tipo ='PU' and cod_marketing=" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString(), ConexãoBD_Remoto.RetConexão)
                Dim dtPUsp As New DataTable
                dapuSP.Fill(dtPUsp)
                RestauraIdiomadoAPP2()
                ' The insert writes all nine columns in the order of its column list. The update
                ' below sets the same eight non-key columns and matches on cod_marketing alone.
                If dtPUsp.Rows.Count = 0 Then
                    strsqlinsert = "insert into valbera_marketingsppu" & _
                                "(cod_marketing,imagem,link1,link2,link3,http_link1,http_link2,http_link3,tipo) " & _
                                " values(" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("imagem").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("link1").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("link2").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("link3").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("http_link1").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("http_link2").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("http_link3").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("tipo").ToString().Replace("'", "''") & "')"
                Else
                    strsqlinsert = "update valbera_marketingsppu set imagem='" & Importador.Tables(0).Rows(x).Item("imagem").ToString().Replace("'", "''") & "',tipo='" & Importador.Tables(0).Rows(x).Item("tipo").ToString().Replace("'", "''") & "',link1='" & Importador.Tables(0).Rows(x).Item("link1").ToString().Replace("'", "''") & "',link2='" & Importador.Tables(0).Rows(x).Item("link2").ToString().Replace("'", "''") & "',link3='" & Importador.Tables(0).Rows(x).Item("link3").ToString().Replace("'", "''") & "',http_link1='" & Importador.Tables(0).Rows(x).Item("http_link1").ToString().Replace("'", "''") & "',http_link2='" & Importador.Tables(0).Rows(x).Item("http_link2").ToString().Replace("'", "''") & "',http_link3='" & Importador.Tables(0).Rows(x).Item("http_link3").ToString().Replace("'", "''") & "' where cod_marketing=" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString()
                End If
                Dim comandSP As OleDb.OleDbCommand = Command(strsqlinsert, ConexãoBD_Remoto.RetConexão)
                comandSP.ExecuteNonQuery()
                ' This closes the second Restaura/Defini pair for the row. The download between
                ' the two pairs runs outside both.
                DefiniIdiomaDoAPP2()


            Next




        Catch ex As Exception
            ' Runs DefiniIdiomaDoAPP2 on any failure, since the failing step may sit between
            ' RestauraIdiomadoAPP2 and DefiniIdiomaDoAPP2. ex.ToString keeps the stack trace in
            ' the log.
            DefiniIdiomaDoAPP2()
            LogErro("Falha ao executar: Atualização.AtualizaMarketingPUImagem - " & ex.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Upserts PU campaigns the same way as AtualizaMarketingPUImagem, but the detail is a message
    ''' in valbera_marketinglapu and nothing is downloaded. There is no inactive reset first, so
    ''' campaigns that stop coming back keep whatever status they had, and each returned one is set
    ''' to 'A'. Errors are logged and stop the remaining rows.
    ''' </summary>
    Public Sub AtualizaMarketingPUTexto()

        Try
            Dim Importador As System.Data.DataSet
            Dim ImportadorPU As System.Data.DataSet
            Dim strsqlpu As String, strsqlinsert As String

            Importador = New DataSet
            ImportadorPU = New DataSet
            ' WS.MarketingPUTexto is called without a licence argument, unlike the LA variant.
            Importador = WS.MarketingPUTexto
            For x = 0 To Importador.Tables(0).Rows.Count - 1

                ' The same numeric-code rule applies: cod_marketing is concatenated unquoted. The
                ' lookup filters on tipo 'PU', while the writes below match on the code alone.
                Dim dapu As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_marketing where tipo ='PU' and cod_marketing=" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString(), ConexãoBD_Remoto.RetConexão)
                Dim dtPU As New DataTable
                dapu.Fill(dtPU)
                RestauraIdiomadoAPP2()
                If dtPU.Rows.Count = 0 Then
                    strsqlpu = "insert into valbera_marketing" & _
                                "(cod_marketing,descricao,inicio,fim,tipo,status) " & _
                                " values(" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "','" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("inicio").ToString()), "MM/dd/yyyy") & "','" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("fim").ToString()), "MM/dd/yyyy") & "','" & Importador.Tables(0).Rows(x).Item("tipo").ToString().Replace("'", "''") & "','A')"
                Else
                    strsqlpu = "update valbera_marketing set descricao='" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "',inicio='" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("inicio").ToString()), "yyyy/MM/dd") & "',fim='" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("fim").ToString()), "yyyy/MM/dd") & "',tipo='" & Importador.Tables(0).Rows(x).Item("tipo").ToString().Replace("'", "''") & "',status='A' where cod_marketing=" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString()
                End If
                Dim comand As OleDb.OleDbCommand = Command(strsqlpu, ConexãoBD_Remoto.RetConexão)
                comand.ExecuteNonQuery()
                DefiniIdiomaDoAPP2()


                ' The message lookup also filters on tipo 'PU'. The update rewrites both mensagem
                ' and tipo and matches on cod_marketing only.
                Dim dapuLAP As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_marketingLApu where tipo ='PU' and cod_marketing=" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString(), ConexãoBD_Remoto.RetConexão)
                Dim dtLAP As New DataTable
                dapuLAP.Fill(dtLAP)
                RestauraIdiomadoAPP2()
                ' mensagem and tipo have their single quotes doubled the same way as descricao.
                If dtLAP.Rows.Count = 0 Then
                    strsqlinsert = "insert into valbera_marketinglapu" & _
                                "(cod_marketing,mensagem,tipo) " & _
                                " values(" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("mensagem").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("tipo").ToString().Replace("'", "''") & "')"
                Else
                    strsqlinsert = "update valbera_marketinglapu set mensagem='" & Importador.Tables(0).Rows(x).Item("mensagem").ToString().Replace("'", "''") & "',tipo='" & Importador.Tables(0).Rows(x).Item("tipo").ToString().Replace("'", "''") & "' where cod_marketing=" & Importador.Tables(0).Rows(x).Item("cod_marketing").ToString()
                End If
                Dim comandLAP As OleDb.OleDbCommand = Command(strsqlinsert, ConexãoBD_Remoto.RetConexão)
                comandLAP.ExecuteNonQuery()
                DefiniIdiomaDoAPP2()

            Next
        Catch ex As Exception
            ' Follows the same recovery as the image variant: it restores the paired state and
            ' logs with the stack trace.
            DefiniIdiomaDoAPP2()
            LogErro("Falha ao executar: Atualização.AtualizaMarketingPUTexto - " & ex.ToString())
        End Try


    End Sub

    ''' <summary>
    ''' Copies the activity list into valbera_atividade behind ConexãoBD_Cliente, keyed by the
    ''' activity text itself. There is no Try, so any exception reaches the caller, leaves the
    ''' remaining rows unwritten and skips Importador.Dispose.
    ''' </summary>
    Public Sub AtualizaAtividade()

        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        Importador = WS.Atividades
        ' All activities are set to 'I' first. Each returned activity then gets the status in its
        ' row, which may itself be 'I'. If the loop stops part way, activities not yet reached
        ' stay at 'I'.
        Dim comandat As OleDb.OleDbCommand = Command("update valbera_atividade set status = 'I'", ConexãoBD_Cliente.RetConexão)
        comandat.ExecuteNonQuery()

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            ' The key is text, so it is quoted with its single quotes doubled here and in both
            ' writes. Matching is by exact value as the database compares text.
            Dim da As New OleDb.OleDbDataAdapter("select * from valbera_atividade where atividade='" & Importador.Tables(0).Rows(x).Item("atividade").ToString().Replace("'", "''") & "'", ConexãoBD_Cliente.RetConexão)

            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                strsql = "insert into valbera_atividade" & _
                            "(atividade,status) " & _
                            " values('" & Importador.Tables(0).Rows(x).Item("atividade").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "')"
            Else
                ' The column is read here as "Atividade" and above as "atividade". DataRow column
                ' lookup ignores case when only one column matches, so both read the same value.
                strsql = "update valbera_atividade set status='" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "' where atividade='" & Importador.Tables(0).Rows(x).Item("Atividade").ToString().Replace("'", "''") & "'"
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next
        ' Reached only when every row succeeded.
        Importador.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the client list into valbera_cliente, keyed by numeric cod_cliente. It takes no
    ''' parameter and passes the Licenca visible in this module, unlike the methods below that
    ''' receive it. There is no Try, so exceptions go to the caller and skip Dispose.
    ''' </summary>
    Public Sub AtualizaClientes()
        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        Importador = WS.Clientes(Licenca)
        ' Clients are reset to 'I' before the loop, and each returned client then takes the status
        ' in its row. Clients absent from the result end inactive, and an empty result deactivates
        ' all of them.
        Dim comandcli As OleDb.OleDbCommand = Command("update valbera_cliente set status = 'I'", ConexãoBD_Cliente.RetConexão)
        comandcli.ExecuteNonQuery()

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            Dim da As New OleDb.OleDbDataAdapter("select * from valbera_cliente where cod_cliente=" & Importador.Tables(0).Rows(x).Item("cod_cliente").ToString(), ConexãoBD_Cliente.RetConexão)

            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                ' nome from the result goes into the razao column. lim_credito changes from
                ' comma-decimal text to a dot-decimal number, inserted without quotes: "1.234,56"
                ' drops its dots to "1234,56" and then becomes 1234.56, so lim_credito must not be
                ' empty. DataMuda's result is also placed without quotes, so it must return a
                ' complete SQL date value for dt_vcto_alvara.
                strsql = "insert into valbera_cliente" & _
                            "(cod_cliente,razao,fantasia,endereco,cep,bairro,cidade,uf,doc1,doc2,telefone,fisicajuridica,atividade,limitedecredito,alvara,dt_vcto_alvara,status) " & _
                            " values(" & Importador.Tables(0).Rows(x).Item("cod_cliente").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("nome").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("fantasia").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("endereco").ToString().Replace("'", "''") & "'," & _
                            "'" & Importador.Tables(0).Rows(x).Item("cep").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("bairro").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("cidade").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("uf").ToString().Replace("'", "''") & "'," & _
                            "'" & Importador.Tables(0).Rows(x).Item("doc1").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("doc2").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("telefone").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("fisicajuridica").ToString().Replace("'", "''") & "'," & _
                            "'" & Importador.Tables(0).Rows(x).Item("atividade").ToString().Replace("'", "''") & "'," & Importador.Tables(0).Rows(x).Item("lim_credito").ToString().Replace(".", "").Replace(",", ".") & ",'" & Importador.Tables(0).Rows(x).Item("alvara").ToString().Replace("'", "''") & "'," & DataMuda(Importador.Tables(0).Rows(x).Item("dt_vcto_alvara").ToString(), "yyyy/MM/dd") & ",'" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "')"
            Else
                ' The update rewrites every column from the result with the same lim_credito and
                ' DataMuda conversions, matching on cod_cliente.
                strsql = "update valbera_cliente set razao='" & Importador.Tables(0).Rows(x).Item("nome").ToString().Replace("'", "''") & "',fantasia='" & Importador.Tables(0).Rows(x).Item("fantasia").ToString().Replace("'", "''") & "'," & _
                        "endereco='" & Importador.Tables(0).Rows(x).Item("endereco").ToString().Replace("'", "''") & "',cep='" & Importador.Tables(0).Rows(x).Item("cep").ToString().Replace("'", "''") & "',bairro='" & Importador.Tables(0).Rows(x).Item("bairro").ToString().Replace("'", "''") & "',cidade='" & Importador.Tables(0).Rows(x).Item("cidade").ToString().Replace("'", "''") & "',uf='" & Importador.Tables(0).Rows(x).Item("uf").ToString().Replace("'", "''") & "'," & _
                        "doc1='" & Importador.Tables(0).Rows(x).Item("doc1").ToString().Replace("'", "''") & "',doc2='" & Importador.Tables(0).Rows(x).Item("doc2").ToString().Replace("'", "''") & "',telefone='" & Importador.Tables(0).Rows(x).Item("telefone").ToString().Replace("'", "''") & "',fisicajuridica='" & Importador.Tables(0).Rows(x).Item("fisicajuridica").ToString().Replace("'", "''") & "'," & _
                        "atividade='" & Importador.Tables(0).Rows(x).Item("atividade").ToString().Replace("'", "''") & "',limitedecredito=" & Importador.Tables(0).Rows(x).Item("lim_credito").ToString().Replace(".", "").Replace(",", ".") & ",alvara='" & Importador.Tables(0).Rows(x).Item("alvara").ToString().Replace("'", "''") & "',dt_vcto_alvara= " & DataMuda(Importador.Tables(0).Rows(x).Item("dt_vcto_alvara").ToString(), "yyyy/MM/dd") & ",status='" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "' where cod_cliente=" & Importador.Tables(0).Rows(x).Item("cod_cliente").ToString()
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next
        Importador.Dispose()
    End Sub

    ''' <summary>
    ''' Copies licence-to-client links into valbera_licencacliente, keyed by the pair cod_cliente
    ''' and licenca. The Licenca parameter is only passed to WS.Licenca_Clientes. The local lookup
    ''' uses the licenca column of each returned row.
    ''' </summary>
    Public Sub AtualizaLicencaClientes(ByVal Licenca As String)
        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        Importador = WS.Licenca_Clientes(Licenca)
        ' The reset has no WHERE, so links for every licence in the table go to 'I', not only
        ' those for the Licenca passed in. Each returned pair then gets the status in its row.
        Dim comandcli As OleDb.OleDbCommand = Command("update valbera_licencacliente set status = 'I'", ConexãoBD_Cliente.RetConexão)
        comandcli.ExecuteNonQuery()

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            ' cod_cliente is concatenated unquoted and must be numeric text, while licenca is
            ' quoted with its quotes doubled. A pair repeated in the result is inserted once and
            ' then updated.
            Dim da As New OleDb.OleDbDataAdapter("select * from valbera_licencacliente where cod_cliente= " & Importador.Tables(0).Rows(x).Item("cod_cliente").ToString() & " and licenca = '" & Importador.Tables(0).Rows(x).Item("licenca").ToString.Replace("'", "''") & "'", ConexãoBD_Cliente.RetConexão)

            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                strsql = "insert into valbera_licencacliente" & _
                            "(licenca,cod_cliente,status) " & _
                            " values('" & Importador.Tables(0).Rows(x).Item("licenca").ToString().Replace("'", "''") & "'," & Importador.Tables(0).Rows(x).Item("cod_cliente").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "')"
            Else
                strsql = "update valbera_licencacliente set status='" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "' where cod_cliente=" & Importador.Tables(0).Rows(x).Item("cod_cliente").ToString() & " and licenca = '" & Importador.Tables(0).Rows(x).Item("licenca").ToString.Replace("'", "''") & "'"
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next
        Importador.Dispose()
    End Sub

    ''' <summary>
    ''' Copies titles into valbera_titulo, keyed by seqtitulo, after setting every title to 'I'.
    ''' There is no Try, so exceptions reach the caller, and titles not yet reached stay at 'I'.
    ''' </summary>
    Public Sub AtualizaTitulos(ByVal Licenca As String)
        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        Importador = WS.Titulos(Licenca)
        ' Titles no longer returned end inactive, and returned titles take the status in their
        ' row.
        Dim comandcli As OleDb.OleDbCommand = Command("update valbera_titulo set status = 'I'", ConexãoBD_Cliente.RetConexão)
        comandcli.ExecuteNonQuery()

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_titulo where seqtitulo=" & Importador.Tables(0).Rows(x).Item("seqtitulo").ToString(), ConexãoBD_Cliente.RetConexão)

            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                ' Dates are parsed by Convert.ToDateTime in the current culture and written month
                ' first as quoted text. valor follows the same comma-decimal conversion as
                ' lim_credito, so "10,50" becomes 10.50, written without quotes.
                strsql = "insert into valbera_titulo" & _
                            "(seqtitulo,titulo,serie,parcela,dtaemissao,dtavencimento,valor,status) " & _
                            " values(" & Importador.Tables(0).Rows(x).Item("seqtitulo").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("titulo").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("serie").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("parcela").ToString().Replace("'", "''") & "','" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("dtaemissao").ToString()), "MM/dd/yyyy") & "','" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("dtavencimento").ToString()), "MM/dd/yyyy") & "'," & Importador.Tables(0).Rows(x).Item("valor").ToString().Replace(".", "").Replace(",", ".") & ",'" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "')"
            Else
                ' STATUS is read here in upper case. DataRow column lookup ignores case, so it is
                ' the same status column read by the insert.
                strsql = "update valbera_titulo set titulo='" & Importador.Tables(0).Rows(x).Item("titulo").ToString().Replace("'", "''") & "',serie='" & Importador.Tables(0).Rows(x).Item("serie").ToString().Replace("'", "''") & "',parcela='" & Importador.Tables(0).Rows(x).Item("parcela").ToString().Replace("'", "''") & "',dtaemissao='" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("dtaemissao").ToString()), "MM/dd/yyyy") & "',dtavencimento='" & Format(Convert.ToDateTime(Importador.Tables(0).Rows(x).Item("dtavencimento").ToString()), "MM/dd/yyyy") & "',valor=" & Importador.Tables(0).Rows(x).Item("valor").ToString().Replace(".", "").Replace(",", ".") & ",STATUS='" & Importador.Tables(0).Rows(x).Item("STATUS").ToString().Replace("'", "''") & "' where seqtitulo=" & Importador.Tables(0).Rows(x).Item("seqtitulo").ToString()
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next


    End Sub

    ''' <summary>
    ''' Upserts segments keyed by cod_segmento. There is no status reset, so segments that stop
    ''' coming back keep their last status, and only statuses present in the result change anything.
    ''' Exceptions reach the caller and skip Dispose.
    ''' </summary>
    Public Sub AtualizaSegmentos(ByVal Licenca As String)
        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        ' A result without any table throws on Tables(0) below, and a table with no rows writes
        ' nothing.
        Importador = WS.Segmentos(Licenca)

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            Dim da As New OleDb.OleDbDataAdapter("select * from valbera_segmentos where cod_segmento=" & Importador.Tables(0).Rows(x).Item("cod_segmento").ToString(), ConexãoBD_Cliente.RetConexão)

            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                strsql = "insert into valbera_segmentos" & _
                            "(cod_segmento,descricao,status) " & _
                            " values(" & Importador.Tables(0).Rows(x).Item("cod_segmento").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "')"
            Else
                strsql = "update valbera_segmentos set descricao='" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "',status='" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "' where cod_segmento=" & Importador.Tables(0).Rows(x).Item("cod_segmento").ToString()
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next
        Importador.Dispose()
    End Sub

    ''' <summary>
    ''' Upserts companies keyed by cod_empresa in the same way, also with no status reset and no
    ''' Try.
    ''' </summary>
    Public Sub AtualizaEmpresas(ByVal Licenca As String)
        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        Importador = WS.Empresas(Licenca)

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            Dim da As New OleDb.OleDbDataAdapter("select * from valbera_empresas where cod_empresa=" & Importador.Tables(0).Rows(x).Item("cod_empresa").ToString(), ConexãoBD_Cliente.RetConexão)

            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                strsql = "insert into valbera_empresas" & _
                            "(cod_empresa,descricao,status) " & _
                            " values(" & Importador.Tables(0).Rows(x).Item("cod_empresa").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "')"
            Else
                strsql = "update valbera_empresas set descricao='" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "',status='" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "' where cod_empresa=" & Importador.Tables(0).Rows(x).Item("cod_empresa").ToString()
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next
        Importador.Dispose()
    End Sub

    ''' <summary>
    ''' Upserts price tables keyed by cod_tabela, with no status reset and no Try.
    ''' </summary>
    Public Sub AtualizaTabPreco(ByVal Licenca As String)
        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        Importador = WS.TabPreco(Licenca)

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_tabelapreco where cod_tabela=" & Importador.Tables(0).Rows(x).Item("cod_tabela").ToString(), ConexãoBD_Cliente.RetConexão)
            Dim dt As New DataTable
            da.Fill(dt)


            If dt.Rows.Count = 0 Then
                ' desc_tabela from the result feeds the descricao column, and cod_empresa is
                ' written as quoted text with its quotes doubled.
                strsql = "insert into valbera_tabelapreco" & _
                            "(cod_tabela,descricao,status,cod_empresa) " & _
                            " values(" & Importador.Tables(0).Rows(x).Item("cod_tabela").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("desc_tabela").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("cod_empresa").ToString().Replace("'", "''") & "')"
            Else
                strsql = "update valbera_tabelapreco set descricao='" & Importador.Tables(0).Rows(x).Item("desc_tabela").ToString().Replace("'", "''") & "',status='" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "',cod_empresa='" & Importador.Tables(0).Rows(x).Item("cod_empresa").ToString().Replace("'", "''") & "' where cod_tabela=" & Importador.Tables(0).Rows(x).Item("cod_tabela").ToString()
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next

    End Sub

    ''' <summary>
    ''' Upserts payment conditions keyed by cod_prazo, with no status reset and no Try. Exceptions
    ''' reach the caller.
    ''' </summary>
    Public Sub Atualizacondicaopgto(ByVal Licenca As String)
        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        Importador = WS.CONDIcaoPgto(Licenca)

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_condicaopgto where cod_prazo=" & Importador.Tables(0).Rows(x).Item("cod_prazo").ToString(), ConexãoBD_Cliente.RetConexão)

            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                strsql = "insert into valbera_condicaopgto" & _
                            "(cod_prazo,descricao,status) " & _
                            " values(" & Importador.Tables(0).Rows(x).Item("cod_prazo").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "')"
            Else
                strsql = "update valbera_condicaopgto set descricao='" & Importador.Tables(0).Rows(x).Item("descricao").ToString().Replace("'", "''") & "',status='" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "' where cod_prazo=" & Importador.Tables(0).Rows(x).Item("cod_prazo").ToString()
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next

    End Sub

    ''' <summary>
    ''' Records which payment conditions apply to which company, keyed by the pair cod_prazo and
    ''' cod_empresa. Every pair is first set to 'I', so pairs missing from the result end inactive.
    ''' </summary>
    Public Sub AtualizacondicaopgtoEmpresas(ByVal Licenca As String)
        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        ' The new Timeout stays on WS after this method returns, so every later call through WS
        ' inherits it.
        WS.Timeout = 999999999
        Importador = WS.CONDIcaoPgtoEmpresas(Licenca)

        ' The reset runs only after WS.CONDIcaoPgtoEmpresas has returned, so a call that throws
        ' leaves the pairs as they were.
        Dim comandat As OleDb.OleDbCommand = Command("update valbera_condicaopgtoempresas set status='I'", ConexãoBD_Cliente.RetConexão)
        comandat.ExecuteNonQuery()

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            ' Both codes are concatenated unquoted here and must be numeric text. A pair repeated
            ' in the result is inserted once and then updated in place.
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_condicaopgtoempresas where cod_prazo=" & Importador.Tables(0).Rows(x).Item("cod_prazo").ToString() & " and cod_empresa =" & Importador.Tables(0).Rows(x).Item("cod_empresa").ToString(), ConexãoBD_Cliente.RetConexão)

            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                strsql = "insert into valbera_condicaopgtoempresas" & _
                            "(cod_prazo,cod_empresa,status) " & _
                            " values(" & Importador.Tables(0).Rows(x).Item("cod_prazo").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("cod_empresa").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "')"
            Else
                strsql = "update valbera_condicaopgtoempresas set status='" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "' where cod_prazo=" & Importador.Tables(0).Rows(x).Item("cod_prazo").ToString() & " and cod_empresa=" & Importador.Tables(0).Rows(x).Item("cod_empresa").ToString()
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next
    End Sub

    ''' <summary>
    ''' Records payment conditions per segment in the same way, keyed by cod_prazo and cod_segmento,
    ''' after resetting every pair to 'I'. There is no Try, so a failure part way leaves unreached
    ''' pairs at 'I'.
    ''' </summary>
    Public Sub AtualizacondicaopgtoSegmentos(ByVal Licenca As String)
        Dim Importador As System.Data.DataSet
        Dim strsql As String
        Importador = New DataSet

        Importador = WS.CONDIcaoPgtoSegmentos(Licenca)

        Dim comandat As OleDb.OleDbCommand = Command("update valbera_condicaopgtosegmentos set status='I'", ConexãoBD_Cliente.RetConexão)
        comandat.ExecuteNonQuery()

        For x = 0 To Importador.Tables(0).Rows.Count - 1

            ' The lookup uses both codes, so one cod_prazo can appear once per segment. The update
            ' matches on the same pair.
            Dim da As OleDb.OleDbDataAdapter = DataAdapter("select * from valbera_condicaopgtosegmentos where cod_segmento=" & Importador.Tables(0).Rows(x).Item("cod_segmento").ToString() & " and cod_prazo=" & Importador.Tables(0).Rows(x).Item("cod_prazo").ToString(), ConexãoBD_Cliente.RetConexão)

            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count = 0 Then
                strsql = "insert into valbera_condicaopgtosegmentos" & _
                            "(cod_prazo,cod_segmento,status) " & _
                            " values(" & Importador.Tables(0).Rows(x).Item("cod_prazo").ToString() & ",'" & Importador.Tables(0).Rows(x).Item("cod_segmento").ToString().Replace("'", "''") & "','" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "')"
            Else
                strsql = "update valbera_condicaopgtosegmentos set status='" & Importador.Tables(0).Rows(x).Item("status").ToString().Replace("'", "''") & "' where cod_prazo=" & Importador.Tables(0).Rows(x).Item("cod_prazo").ToString() & " and cod_SEGMEnto=" & Importador.Tables(0).Rows(x).Item("cod_segmento").ToString()
            End If

            Dim comand As OleDb.OleDbCommand = Command(strsql, ConexãoBD_Cliente.RetConexão)
            comand.ExecuteNonQuery()

        Next

    End Sub

End Module
