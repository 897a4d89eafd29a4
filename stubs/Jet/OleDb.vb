' Stand-in for System.Data.OleDb with the Microsoft Jet 4.0 provider: Mono throws "OleDb is not
' implemented" and Jet does not exist on Linux. Only the members the program calls, over SQLite files
' through Mono.Data.Sqlite. The connection string keeps its Jet form: Data Source is taken
' (backslashes made slashes), provider and password are ignored, and a missing file fails to open as
' Jet does. "?" and "@name" markers are bound by position, in AddWithValue order, as OleDb binds
' them. The Jet behaviour the program's SQL relies on is done in Jet.vb.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Conexao As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim arquivo As String = ""
            For Each parte As String In connectionString.Split(";"c)
                Dim par() As String = parte.Split(New Char() {"="c}, 2)
                If par.Length = 2 AndAlso par(0).Trim.ToLower = "data source" Then arquivo = par(1).Trim.Replace("\", "/")
            Next
            Conexao = New SqliteConnection("Data Source=" & arquivo & ";FailIfMissing=True")
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Conexao.State
            End Get
        End Property

        Public Sub Open()
            Try
                Conexao.Open()
                Jet.PreparaConexao(Conexao)
            Catch ex As SqliteException
                Throw Jet.Erro(ex)
            End Try
        End Sub

        Public Sub Close()
            Conexao.Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Conexao.BeginTransaction())
        End Function
    End Class

    Public Class OleDbTransaction
        Private ReadOnly Transacao As SqliteTransaction

        Friend Sub New(ByVal transacao As SqliteTransaction)
            Me.Transacao = transacao
        End Sub

        Public Sub Commit()
            Transacao.Commit()
        End Sub

        Public Sub Rollback()
            Transacao.Rollback()
        End Sub

        Public Sub Dispose()
            Transacao.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Valores As New List(Of Object)

        ' The name is not used: OleDb binds by position.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Valores.Add(value)
        End Sub

        Public Sub Clear()
            Valores.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = Comando()
                Try
                    Return cmd.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw Jet.Erro(ex)
                End Try
            End Using
        End Function

        ' Nothing when the query returns no row, DBNull.Value when the value is null, as in OleDb.
        Public Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = Comando()
                Try
                    Return cmd.ExecuteScalar()
                Catch ex As SqliteException
                    Throw Jet.Erro(ex)
                End Try
            End Using
        End Function

        Friend Function Comando() As SqliteCommand
            Dim cmd As New SqliteCommand(Jet.Traduz(CommandText), Connection.Conexao)
            For Each valor As Object In Parameters.Valores
                cmd.Parameters.Add(New SqliteParameter With {.Value = Jet.Valor(valor)})
            Next
            Return cmd
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using cmd As SqliteCommand = SelectCommand.Comando(), adaptador As New SqliteDataAdapter(cmd)
                Try
                    Return adaptador.Fill(dataTable)
                Catch ex As SqliteException
                    Throw Jet.Erro(ex)
                End Try
            End Using
        End Function

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Using cmd As SqliteCommand = SelectCommand.Comando(), adaptador As New SqliteDataAdapter(cmd)
                Try
                    Return adaptador.Fill(dataSet)
                Catch ex As SqliteException
                    Throw Jet.Erro(ex)
                End Try
            End Using
        End Function
    End Class

    Public Class OleDbException
        Inherits Runtime.InteropServices.ExternalException

        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
