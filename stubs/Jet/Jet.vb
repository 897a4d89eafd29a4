' Part of the stand-in for System.Data.OleDb with the Jet 4.0 provider (see OleDb.vb): the Jet
' behaviour the program's SQL relies on, done over SQLite while the SQL text stays as written.
' - Jet's "&" concatenates, a null operand counting as ""; "/" always divides as floating point.
' - "update <table> <alias> set <alias>.<column> = ...": the alias is dropped.
' - "@name" markers are positional, like "?".
' - Date() is the local date; Format(date, 'DD/MM/YYYY') formats as Jet's Format does.
' - Text written into INTEGER, REAL/DOUBLE and DATETIME columns is converted as Jet converts it:
'   numbers with a decimal comma or point, dates in the forms the program writes; dates are stored
'   as 'yyyy-MM-dd[ HH:mm:ss]', so they compare and sort as dates and a Fill returns DateTime. Text
'   that is no number or date fails as in Jet, but empty text becomes Null, as the program's
'   "cod_pedido=''" resets rely on. Done by TEMP triggers made when a connection opens.
' - A duplicate key fails with Jet's message, which AtualizacaoWS.AtualizaBD looks for.
' Text compares case-insensitively through the schema's TEXT COLLATE NOCASE columns.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class Jet
        Private Const Duplicado As String = "As alterações solicitadas para a tabela não foram bem-sucedidas, já que criariam valores duplicados de índice, chave primária ou relação. Altere os dados no campo ou nos campos que contêm dados duplicados, remova o índice, ou redefina-o para permitir entradas duplicadas, e tente novamente."
        Private Const Incompativel As String = "Tipo de dados incompatível na expressão de critério."
        Private Shared ReadOnly Brasil As New CultureInfo("pt-BR")

        Friend Shared Function Traduz(ByVal sql As String) As String
            Dim apelido As String = Nothing
            Dim m As Match = Regex.Match(sql, "^\s*update\s+\w+\s+(?!set\b)(\w+)\s+(?=set\b)", RegexOptions.IgnoreCase)
            If m.Success Then
                apelido = m.Groups(1).Value & "."
                sql = sql.Remove(m.Groups(1).Index, m.Groups(1).Length)
            End If
            Dim saida As New List(Of String)
            Dim operando As Integer = -1
            Dim concatena As Boolean = False
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                Dim j As Integer = i + 1
                If c = "'"c Then
                    While j < sql.Length
                        j += 1
                        If sql(j - 1) = "'"c Then
                            If j < sql.Length AndAlso sql(j) = "'"c Then j += 1 Else Exit While
                        End If
                    End While
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c Then
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "."c)
                        j += 1
                    End While
                ElseIf Char.IsDigit(c) Then
                    While j < sql.Length AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    End While
                End If
                Dim parte As String = sql.Substring(i, j - i)
                i = j
                If Char.IsWhiteSpace(c) Then
                    saida.Add(parte)
                    Continue While
                End If
                If c = "@"c Then
                    parte = "?"
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    If apelido IsNot Nothing AndAlso parte.StartsWith(apelido, StringComparison.OrdinalIgnoreCase) Then parte = parte.Substring(apelido.Length)
                    If concatena Then parte = "ifnull(" & parte & ", '')"
                    operando = saida.Count
                ElseIf c = "&"c Then
                    Dim k As Integer = saida.Count - 1
                    While k >= 0 AndAlso saida(k).Trim = ""
                        k -= 1
                    End While
                    If k >= 0 AndAlso k = operando AndAlso Not saida(k).StartsWith("ifnull(") Then saida(k) = "ifnull(" & saida(k) & ", '')"
                    saida.Add(" || ")
                    concatena = True
                    Continue While
                ElseIf c = "/"c Then
                    parte = " * 1.0 / "
                End If
                saida.Add(parte)
                concatena = False
            End While
            Return String.Concat(saida)
        End Function

        ' Parameter values as Jet stores them: dates in the form the TEMP triggers store.
        Friend Shared Function Valor(ByVal v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is DateTime Then Return Texto(CDate(v))
            If TypeOf v Is Decimal Then Return CDbl(v)
            Return v
        End Function

        ' Jet's message where the program looks at it, else SQLite's (its last line).
        Friend Shared Function Erro(ByVal ex As SqliteException) As OleDbException
            If ex.ErrorCode = SQLiteErrorCode.Constraint AndAlso ex.Message.Contains("UNIQUE constraint failed") Then Return New OleDbException(Duplicado, ex)
            If ex.Message.Contains("jet_valor") Then Return New OleDbException(Incompativel, ex)
            Return New OleDbException(ex.Message.Split(ChrW(10)).Last.Trim, ex)
        End Function

        ' One TEMP trigger per table and event that passes the text in INTEGER (I), REAL / DOUBLE /
        ' FLOAT (R) and DATETIME (D) columns through jet_valor.
        Friend Shared Sub PreparaConexao(ByVal conexao As SqliteConnection)
            Dim colunas As New Dictionary(Of String, List(Of String()))
            Using cmd As New SqliteCommand("select m.name, p.name, case upper(p.type) when 'INTEGER' then 'I' when 'DATETIME' then 'D' else 'R' end " &
                                           "from sqlite_master m, pragma_table_info(m.name) p where m.type = 'table' and m.name not like 'sqlite%' " &
                                           "and upper(p.type) in ('INTEGER', 'REAL', 'DOUBLE', 'FLOAT', 'DATETIME')", conexao),
                  leitor As SqliteDataReader = cmd.ExecuteReader()
                While leitor.Read()
                    If Not colunas.ContainsKey(leitor.GetString(0)) Then colunas(leitor.GetString(0)) = New List(Of String())
                    colunas(leitor.GetString(0)).Add({leitor.GetString(1), leitor.GetString(2)})
                End While
            End Using
            Dim sql As New Text.StringBuilder
            For Each tabela As KeyValuePair(Of String, List(Of String())) In colunas
                Dim quando As String = String.Join(" or ", tabela.Value.Select(Function(c) "typeof(new.""" & c(0) & """) = 'text'"))
                Dim atribui As String = String.Join(", ", tabela.Value.Select(Function(c) """" & c(0) & """ = jet_valor(""" & c(0) & """, '" & c(1) & "')"))
                For Each evento As String In {"insert", "update"}
                    sql.AppendFormat("create temp trigger ""jet_{0}_{1}"" after {0} on main.""{1}"" when {2} begin update ""{1}"" set {3} where rowid = new.rowid; end;",
                                     evento, tabela.Key, quando, atribui)
                Next
            Next
            If sql.Length > 0 Then
                Using cmd As New SqliteCommand(sql.ToString, conexao)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        ' A date as stored: 'yyyy-MM-dd' at midnight, as SQLite's date() writes it, else
        ' 'yyyy-MM-dd HH:mm:ss'; either way text that compares and sorts as the dates do.
        Private Shared Function Texto(ByVal d As DateTime) As String
            Return d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), CultureInfo.InvariantCulture)
        End Function

        ' Nothing when the text is no number or date.
        Private Shared Function Converte(ByVal valor As String, ByVal tipo As String) As Object
            Dim s As String = valor.Trim
            If tipo = "D" Then
                Dim d As DateTime
                If LeData(s, d) Then Return Texto(d)
                Return Nothing
            End If
            Dim n As Double
            If Not Double.TryParse(s, NumberStyles.Number, If(s.Contains(","), Brasil, CultureInfo.InvariantCulture), n) Then Return Nothing
            If tipo = "I" Then Return CLng(Math.Round(n))
            Return n
        End Function

        ' Year first: 'yyyy-MM-dd HH:mm:ss', 'yyyy/MM/dd'. A date alone, 'MM/dd/yyyy', is month
        ' first as Format(..., "MM/dd/yyyy") writes it. Anything else (a DateTime's ToString) in the
        ' culture the program runs in.
        Private Shared Function LeData(ByVal s As String, ByRef d As DateTime) As Boolean
            Dim m As Match = Regex.Match(s, "^(\d{4})[-/.](\d{1,2})[-/.](\d{1,2})(?:[ T](\d{1,2}):(\d{2})(?::(\d{2})(?:\.\d*)?)?)?$")
            Dim v(5) As Integer
            If m.Success Then
                For g As Integer = 1 To 6
                    If m.Groups(g).Success Then v(g - 1) = CInt(m.Groups(g).Value)
                Next
            Else
                m = Regex.Match(s, "^(\d{1,2})/(\d{1,2})/(\d{4})$")
                If Not m.Success Then
                    Return DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d)
                End If
                v(0) = CInt(m.Groups(3).Value)
                v(1) = CInt(m.Groups(1).Value)
                v(2) = CInt(m.Groups(2).Value)
                If v(1) > 12 Then
                    v(1) = v(2)
                    v(2) = CInt(m.Groups(1).Value)
                End If
            End If
            Try
                d = New DateTime(v(0), v(1), v(2), v(3), v(4), v(5))
                Return True
            Catch ex As ArgumentOutOfRangeException
                Return False
            End Try
        End Function

        ' The SQL functions below: Mono.Data.Sqlite registers every SqliteFunction class of the program
        ' by its attribute the first time it opens a connection, and binds them to each connection.
        <SqliteFunction(Name:="date", Arguments:=0, FuncType:=FunctionType.Scalar)>
        Private Class FuncaoDate
            Inherits SqliteFunction

            Public Overrides Function Invoke(ByVal args() As Object) As Object
                Return Texto(DateTime.Today)
            End Function
        End Class

        ' Jet's Format(date, 'DD/MM/YYYY'): d, m and y in either case, no hours.
        <SqliteFunction(Name:="format", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class FuncaoFormat
            Inherits SqliteFunction

            Public Overrides Function Invoke(ByVal args() As Object) As Object
                Dim d As DateTime
                If args(0) Is DBNull.Value Then Return DBNull.Value
                If Not LeData(args(0).ToString, d) Then Return args(0).ToString
                Return d.ToString(args(1).ToString.ToLower.Replace("mm", "MM"), CultureInfo.InvariantCulture)
            End Function
        End Class

        <SqliteFunction(Name:="jet_valor", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class FuncaoValor
            Inherits SqliteFunction

            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If Not TypeOf args(0) Is String Then Return args(0)
                If CStr(args(0)).Trim = "" Then Return DBNull.Value
                Dim valor As Object = Converte(CStr(args(0)), CStr(args(1)))
                If valor Is Nothing Then Return New ArgumentException("jet_valor")
                Return valor
            End Function
        End Class
    End Class

End Namespace
