Imports ElnoNix.CompactadorInvoker
Imports System.Text
Imports System.Security.Cryptography
Imports System.IO
Imports System.Data.OleDb
Imports System.Threading

Partial Module AtualizacaoWS

    ''' <summary>
    ''' Copies orders from TabelaPedidos, with their items from TabelaItens, into valbera_pedcab and
    ''' valbera_peditem. An order is skipped when its cod_pedido already exists there. Returns True
    ''' unless an exception escapes the per-order loop.
    ''' </summary>
    Private Function UpdatePedidosAnteriores(ByVal TabelaPedidos As DataTable, ByVal TabelaItens As DataTable)
        Dim Resultado As Boolean = True
        Try
            ' RestauraIdiomadoAPP2 is paired with DefiniIdiomaDoAPP2, which sits after the Try, so
            ' the second call runs whether or not the loop fails.
            RestauraIdiomadoAPP2()

            For X As Integer = 0 To TabelaPedidos.Rows.Count - 1
                Dim Resultado2 As New DataTable
                ' The cod_pedido value is concatenated without quotes, so the query treats it as a
                ' numeric literal.
                Dim SQL As String = "select * from valbera_pedcab Where cod_pedido = " & TabelaPedidos.Rows(X).Item("cod_pedido")
                DataAdapter(SQL, ConexãoBD_Cliente.RetConexão).Fill(Resultado2)

                ' Only orders with no matching header row are inserted. An order that is already
                ' present is left untouched, items included.
                If Resultado2.Rows.Count = 0 Then

                    ' The local order number comes from proximo("valbera_pedcab", "cod_pedidope",
                    ' 9). It fills the header's third column and the first column of every item
                    ' row, which links those items to this header.
                    Dim CodigoPedido As Integer = proximo("valbera_pedcab", "cod_pedidope", 9)
                    ' This positional insert has no column list, so the value order must match the
                    ' table's column order exactly. Text and date values are wrapped in single
                    ' quotes and numeric codes are not. Literal null fills four columns, and
                    ' DATAINCLUSAO is written into three consecutive columns.
                    SQL = "insert into valbera_pedcab values(" & _
                        "'" & TabelaPedidos.Rows(X).Item("LICENCA") & "', " & _
                        "" & TabelaPedidos.Rows(X).Item("COD_PEDIDO") & ", " & _
                        "" & CodigoPedido & ", " & _
                        "'" & Info.idmaquina & "', " & _
                        "" & TabelaPedidos.Rows(X).Item("COD_TABELA") & ", " & _
                        "'" & TabelaPedidos.Rows(X).Item("DATACRIACAO") & "', " & _
                        "" & "null" & ", " & _
                        "'" & TabelaPedidos.Rows(X).Item("DATAALTERACAO") & "', " & _
                        "" & "null" & ", " & _
                        "'" & TabelaPedidos.Rows(X).Item("DATAINCLUSAO") & "', " & _
                        "'" & TabelaPedidos.Rows(X).Item("DATAINCLUSAO") & "', " & _
                        "'" & TabelaPedidos.Rows(X).Item("DATAINCLUSAO") & "', " & _
                        "" & TabelaPedidos.Rows(X).Item("COD_CLIENTE") & ", " & _
                        "" & TabelaPedidos.Rows(X).Item("COD_EMPRESA") & ", " & _
                        "'" & TabelaPedidos.Rows(X).Item("SITUACAOPE") & "', " & _
                        "" & "null" & ", " & _
                        "'" & TabelaPedidos.Rows(X).Item("SITUACAOPED") & "', " & _
                        "" & "null" & ", " & _
                        "" & TabelaPedidos.Rows(X).Item("COD_FORMAPAGTO") & ", " & _
                        "" & TabelaPedidos.Rows(X).Item("COD_CONDICAOPGTO") & ", " & _
                        "" & TabelaPedidos.Rows(X).Item("COD_SEGMENTO") & ", " & _
                        "" & TabelaPedidos.Rows(X).Item("COD_RCA") & ", " & _
                        "'" & TabelaPedidos.Rows(X).Item("OBSERVACAO") & "', " & _
                        "'" & TabelaPedidos.Rows(X).Item("divergente") & "'" & _
                        ")"
                    ' The header is executed before any of its items, so it stays stored even if
                    ' every item insert later fails.
                    Command(SQL, ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()

                    ' For each new order the whole of TabelaItens is scanned, so the work grows
                    ' with orders times items. An order with no matching items gets only its
                    ' header.
                    For Y As Integer = 0 To TabelaItens.Rows.Count - 1
                        ' Each item insert has its own Try with an empty Catch. A failing item is
                        ' skipped silently, and the remaining items and orders continue.
                        Try
                            If TabelaPedidos.Rows(X).Item("COD_PEDIDO") = TabelaItens.Rows(Y).Item("COD_PEDIDO") Then
                                ' Item rows carry the new local number CodigoPedido, not the
                                ' incoming COD_PEDIDO. VALOR, DESCONTO and ICMSST are each written
                                ' twice, and the last column is the literal 'S'.
                                SQL = "insert into valbera_peditem values(" & _
                                        "" & CodigoPedido & ", " & _
                                        "" & TabelaPedidos.Rows(X).Item("COD_EMPRESA") & ", " & _
                                        "" & TabelaPedidos.Rows(X).Item("COD_CLIENTE") & ", " & _
                                        "" & TabelaItens.Rows(Y).Item("COD_TABELA") & ", " & _
                                        "" & TabelaItens.Rows(Y).Item("COD_PRODUTO") & ", " & _
                                        "'" & TabelaItens.Rows(Y).Item("TIPOEMBALAGEM") & "', " & _
                                        "'" & TabelaItens.Rows(Y).Item("QTDEMBALAGEM") & "', " & _
                                        "" & TabelaItens.Rows(Y).Item("QUANTIDADESOLICIDATA") & ", " & _
                                        "" & TabelaItens.Rows(Y).Item("QUANTIDADEATENDIDA") & ", " & _
                                        "'" & TabelaItens.Rows(Y).Item("VALOR") & "', " & _
                                        "'" & TabelaItens.Rows(Y).Item("DESCONTO") & "', " & _
                                        "'" & TabelaItens.Rows(Y).Item("ICMSST") & "', " & _
                                        "'" & Info.idmaquina & "', " & _
                                        "" & "null" & ", " & _
                                        "" & "null" & ", " & _
                                        "" & "null" & ", " & _
                                        "'" & TabelaItens.Rows(Y).Item("VALOR") & "', " & _
                                        "'" & TabelaItens.Rows(Y).Item("DESCONTO") & "', " & _
                                        "'" & TabelaItens.Rows(Y).Item("ICMSST") & "', " & _
                                        "'S'" & _
                                        ")"
                                Command(SQL, ConexãoBD_Cliente.RetConexão).ExecuteNonQuery()
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                End If
            Next
        Catch ex As Exception
            ' An exception in a header lookup or insert stops all later orders. Rows already
            ' inserted stay in the tables.
            Resultado = False
        End Try

        DefiniIdiomaDoAPP2()
        Return Resultado
    End Function

    ''' <summary>
    ''' Returns a command bound to the given SQL and connection. If construction throws, the caller
    ''' gets the empty command created first, which has neither text nor connection.
    ''' </summary>
    Public Function Command(ByVal SQL As String, ByVal ConexãoBD As OleDbConnection) As OleDbCommand
        Dim Resultado As New OleDbCommand
        Try
            Resultado = New OleDbCommand(SQL, ConexãoBD)
        Catch ex As Exception

        End Try
        Return Resultado
    End Function

    ''' <summary>
    ''' Follows the same pattern as Command: on a constructor exception the caller receives the
    ''' empty adapter created beforehand.
    ''' </summary>
    Public Function DataAdapter(ByVal SQL As String, ByVal ConexãoBD As OleDbConnection) As OleDbDataAdapter
        Dim Resultado As New OleDbDataAdapter
        Try
            Resultado = New OleDbDataAdapter(SQL, ConexãoBD)
        Catch ex As Exception

        End Try
        Return Resultado
    End Function

    ''' <summary>
    ''' Downloads an archive from the Carga address into a temp file and unpacks it into the current
    ''' directory. An empty Carga skips everything and still returns True, and any exception returns
    ''' False.
    ''' </summary>
    Public Function PegaCarga(ByVal Carga As String)
        Try
            Dim Arquivo As String = String.Empty

            If Carga <> String.Empty Then
                Arquivo = My.Computer.FileSystem.GetTempFileName
                ' Appending the current tick count as a query parameter gives each request a
                ' distinct address.
                Dim Link As String = Carga & "?time=" & DateTime.Now.Ticks
                ' Passes blank user name and password, no progress dialog, a 2000 ms timeout and
                ' permission to overwrite the temp file.
                My.Computer.Network.DownloadFile(Link, Arquivo, "", "", False, 2000, True)
                Threading.Thread.Sleep(100)

                ' The destination is wrapped in double-quote characters (Chr(34)), so a directory
                ' path containing spaces reaches Descompactar as one argument.
                Descompactar(Arquivo, Chr(34) & CurDir() & Chr(34))
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads a line-based export file, builds one insert per data row for a single table, deletes
    ''' the file, then runs the inserts. When an insert hits a duplicate-key error, it runs an
    ''' update instead. The StreamReader is opened outside any Try, so an unreadable file throws to
    ''' the caller.
    ''' </summary>
    Public Function AtualizaBD(ByVal Arquivo As String)
        RestauraIdiomadoAPP2()
        Dim Resultado As Boolean = True
        Dim ArquivoArquivado As New StreamReader(Arquivo, System.Text.Encoding.UTF8)
        Dim Linha As String = String.Empty
        Dim Tabela As String = String.Empty
        Dim Campos As String = String.Empty
        Dim Pks As String = String.Empty
        Dim InserirPks As String = String.Empty
        Dim Inserir As String = String.Empty
        Dim SQL As String = String.Empty
        Dim ComandoBD As New OleDbCommand


        Try
            While ArquivoArquivado.EndOfStream = False
                Linha = ArquivoArquivado.ReadLine
                ' The first two characters decide each line's role: "1." names the table, "3."
                ' adds a field, "4." adds a key field and "I." carries data; other prefixes are
                ' ignored. A line shorter than two characters makes Substring throw, which ends
                ' parsing with Resultado False.
                If Linha.Substring(0, 2) = "1." Then
                    ' The table is the last "#$" part, and a later "1." line replaces an earlier
                    ' one, so only the last table named is used.
                    Tabela = Linha.Split({"#$"}, StringSplitOptions.RemoveEmptyEntries).Last
                ElseIf Linha.Substring(0, 2) = "3." Then
                    If Campos = String.Empty Then
                        ' The field name is the first "#$" part minus its prefix, and the last
                        ' part goes into Pks at the same position. Where later compares that entry
                        ' with "Numerico". Example: "3.CODIGO#$Numerico" adds CODIGO to Campos and
                        ' Numerico to Pks.
                        Campos = Linha.Split({"#$"}, StringSplitOptions.RemoveEmptyEntries).First.Substring(2)
                    Else
                        Campos = Campos & ", " & Linha.Split({"#$"}, StringSplitOptions.RemoveEmptyEntries).First.Substring(2)
                    End If
                    If Pks = String.Empty Then
                        Pks = Linha.Split({"#$"}, StringSplitOptions.RemoveEmptyEntries).Last
                    Else
                        Pks = Pks & ", " & Linha.Split({"#$"}, StringSplitOptions.RemoveEmptyEntries).Last
                    End If
                ElseIf Linha.Substring(0, 2) = "4." Then
                    If InserirPks = String.Empty Then
                        ' The key field name is the first "#$" part with its two-character prefix
                        ' removed.
                        InserirPks = Linha.Split({"#$"}, StringSplitOptions.RemoveEmptyEntries).First.Substring(2)

                    Else
                        InserirPks = InserirPks & "#$" & Linha.Split({"#$"}, StringSplitOptions.RemoveEmptyEntries).First.Substring(2)
                    End If
                ElseIf Linha.Substring(0, 2) = "I." Then
                    If Inserir = "" Then
                        ' Only the first "I." line is converted: commas become sd, single quotes
                        ' are doubled, "@#" becomes a field separator and "#$" separates rows.
                        ' Example: "I.a@#b#$c@#d" becomes "('a', 'b')#$('c', 'd')". Later "I."
                        ' lines are appended after "#$" without this conversion.
                        Inserir = "('" & Linha.Substring(2).Replace(",", sd).Replace("'", "''").Replace("@#", "', '").Replace("#$", "')#$('") & "')"
                    Else
                        Inserir = Inserir & "#$" & Linha.Substring(2)
                    End If
                End If
            End While

        Catch ex As Exception
            Resultado = False
        End Try

        Try
            ' The reader is disposed before File.Delete because the open stream would keep the
            ' file in use. A failure here only shows a warning and does not change Resultado.
            ArquivoArquivado.Dispose()
            File.Delete(Arquivo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        ' Inserts run only when parsing finished without an exception.
        If Resultado = True Then
            Dim X As Integer = 0
            ' Splitting on "#$" gives one parenthesised tuple per row. Each tuple runs as its own
            ' insert, so one rejected row does not stop the rest.
            Dim ListaInserir() As String = Inserir.Split({"#$"}, StringSplitOptions.RemoveEmptyEntries)
            Inserir = Nothing
            While ListaInserir.Length > X
                SQL = "insert into " & Tabela & " (" & Campos & ") values " & ListaInserir(X)
                ComandoBD = Command(SQL, ConexãoBD_Cliente.RetConexão)
                Try
                    ComandoBD.ExecuteNonQuery()
                Catch ex As OleDbException
                    ' Only these two duplicate index or primary key message texts lead to the
                    ' update. The comparison is on exact text, so any other message wording goes
                    ' to the logging branch.
                    If ex.Message = "As alterações solicitadas para a tabela não foram bem-sucedidas, já que criariam valores duplicados de índice, chave primária ou relação. Altere os dados no campo ou nos campos que contêm dados duplicados, remova o índice, ou redefina-o para permitir entradas duplicadas, e tente novamente." _
                    Or ex.Message = "As alterações solicitadas para a tabela não foram satisfatórias já que criariam valores duplicados no índice, chave primária ou relação. Altere os dados no campo ou campos que contêm os dados duplicados, remova o índice ou redefina o índice para possibilitar entradas duplicadas e tente novamente." Then
                        Dim Updade As String = String.Empty

                        Dim X2 As Integer = 0
                        ' After the parentheses are removed, the tuple is split on commas, and its
                        ' values line up with Campos and Pks by position. This relies on commas
                        ' inside values having been replaced during parsing.
                        Dim Camposss As String() = Campos.Split(",")
                        Dim PKss() As String = Pks.Split(",")
                        Dim values() As String = ListaInserir(X).Replace("(", "").Replace(")", "").Split(",")
                        While Camposss.Length > X2
                            If Updade = "" Then
                                Updade = Camposss(X2) & " = " & values(X2)
                            Else
                                Updade = Updade & ", " & Camposss(X2) & " = " & values(X2)
                            End If
                            X2 += 1
                        End While

                        ' The update sets every field, key fields included, to the row's values,
                        ' and the clause from Where narrows which rows it touches.
                        Dim Sq As String = "update " & Tabela & " set " & Updade
                        SQL = Sq & Where(InserirPks.Split(","), Camposss, PKss, values)
                        ComandoBD = Command(SQL, ConexãoBD_Cliente.RetConexão)
                        Try
                            ComandoBD.ExecuteNonQuery()
                        Catch ex2 As Exception

                            ' A failed update is logged and sets Resultado to False. Inserts that
                            ' fail with any other message are only logged and leave Resultado
                            ' unchanged.
                            LogErro("Erro ao Atualizar informações na tabela " & Tabela & " informações " & Updade & " Erro: " & ex.Message)
                            Resultado = False
                        End Try


                    Else
                        LogErro("Erro ao Inserir informações na tabela " & Tabela & " informações " & ListaInserir(X) & " Erro: " & ex.Message)
                    End If


                End Try
                X += 1
            End While
            ListaInserir = Nothing
        End If

        Return Resultado
    End Function

    ''' <summary>
    ''' Builds " Where a = x And b = y" from every key name in PKS that equals an entry in Campos.
    ''' TipoCampos is indexed alongside Campos, and single quotes are stripped from values whose
    ''' type is "Numerico". Example: PKS {"COD"}, Campos {"COD", " NOME"}, TipoCampos {"Numerico",
    ''' "Texto"}, values {"'5'", " 'x'"} gives " Where COD = 5". With no match the result is empty,
    ''' and the caller's update then has no Where clause.
    ''' </summary>
    Public Function Where(ByRef PKS, ByRef Campos, ByRef TipoCampos, ByRef values)
        Dim SQL As String = String.Empty
        Dim I1 As Integer = 0
        Dim I2 As Integer
        I2 = 0

        While PKS.length > I1
            While Campos.length > I2
                If Campos(I2) = PKS(I1) Then
                    If SQL = String.Empty Then
                        SQL = " Where " & Campos(I2) & " = " & IIf(TipoCampos(I2) = "Numerico", values(I2).replace("'", ""), values(I2))
                    Else
                        SQL = SQL & " And " & Campos(I2) & " = " & IIf(TipoCampos(I2) = "Numerico", values(I2).replace("'", ""), values(I2))
                    End If
                End If
                I2 = I2 + 1
            End While
            ' I2 is reset so the inner scan starts again from the first field for each key name. A
            ' key name listed twice therefore adds its condition twice.
            I2 = 0
            I1 = I1 + 1
        End While

        Return SQL
    End Function

End Module
