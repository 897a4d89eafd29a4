' Stand-in back end's own database (not the real service's): a SQLite file made anew at every start
' from DB_Remoto.sql (the catalog the cargas carry), tabelas.sql (the server's own tables) and
' semente.sql (plain seed rows). Values always go in as parameters ("?", bound in order).
Imports Mono.Data.Sqlite

Module Banco

    Public Arquivo As String
    Private Conexao As SqliteConnection

    Public Sub Cria(ByVal Caminho As String)
        Arquivo = Caminho
        If File.Exists(Arquivo) Then File.Delete(Arquivo)
        Conexao = New SqliteConnection("Data Source=" & Arquivo)
        Conexao.Open()
        For Each Script As String In {"DB_Remoto.sql", "tabelas.sql", "semente.sql"}
            Executa(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Script)))
        Next
    End Sub

    Private Function Comando(ByVal Sql As String, ByVal Valores() As Object) As SqliteCommand
        Dim Cmd As New SqliteCommand(Sql, Conexao)
        For Each Valor As Object In Valores
            Cmd.Parameters.Add(New SqliteParameter With {.Value = If(Valor, DBNull.Value)})
        Next
        Return Cmd
    End Function

    Public Function Executa(ByVal Sql As String, ByVal ParamArray Valores() As Object) As Integer
        Using Cmd As SqliteCommand = Comando(Sql, Valores)
            Return Cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Escalar(ByVal Sql As String, ByVal ParamArray Valores() As Object) As Object
        Using Cmd As SqliteCommand = Comando(Sql, Valores)
            Dim Valor As Object = Cmd.ExecuteScalar()
            Return If(Valor Is DBNull.Value, Nothing, Valor)
        End Using
    End Function

    Public Function Tabela(ByVal Nome As String, ByVal Sql As String, ByVal ParamArray Valores() As Object) As DataTable
        Dim Dt As New DataTable(Nome)
        Using Da As New SqliteDataAdapter(Comando(Sql, Valores))
            Da.Fill(Dt)
        End Using
        Return Dt
    End Function

    ''' <summary>A DataSet of the given tables, as the web methods return.</summary>
    Public Function Conjunto(ByVal ParamArray Tabelas() As DataTable) As DataSet
        Dim Ds As New DataSet("NewDataSet")
        For Each Dt As DataTable In Tabelas
            Ds.Tables.Add(Dt)
        Next
        Return Ds
    End Function

    ''' <summary>
    ''' A new SQLite file holding DB_Remoto.sql's schema and the rows this server holds in those
    ''' tables: the DB_Remoto.mdb of a carga.
    ''' </summary>
    Public Sub CopiaCatalogo(ByVal Destino As String)
        Using Nova As New SqliteConnection("Data Source=" & Destino)
            Nova.Open()
            Using Cmd As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB_Remoto.sql")), Nova)
                Cmd.ExecuteNonQuery()
            End Using
            Using Cmd As New SqliteCommand("attach database ? as servidor", Nova)
                Cmd.Parameters.Add(New SqliteParameter With {.Value = Arquivo})
                Cmd.ExecuteNonQuery()
            End Using
            Dim Nomes As New List(Of String)
            Using Cmd As New SqliteCommand("select name from main.sqlite_master where type = 'table' and name not like 'sqlite%'", Nova)
                Using Leitor As SqliteDataReader = Cmd.ExecuteReader
                    While Leitor.Read
                        Nomes.Add(Leitor.GetString(0))
                    End While
                End Using
            End Using
            For Each Nome As String In Nomes
                Using Cmd As New SqliteCommand("insert into main.""" & Nome & """ select * from servidor.""" & Nome & """", Nova)
                    Cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

End Module
