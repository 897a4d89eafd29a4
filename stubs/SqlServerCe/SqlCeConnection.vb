' Stand-in for System.Data.SqlServerCe (SQL Server Compact), which no package registry serves and
' which does not exist on Linux. Only the members utlconexao.vb calls, over a SQLite file through
' Mono.Data.Sqlite: the connection string keeps its SQL CE form; Data Source is taken, the rest is
' ignored, and a missing file fails to open as SQL CE does.
Namespace Global.System.Data.SqlServerCe

    Public Class SqlCeConnection
        Private ReadOnly conexao As Mono.Data.Sqlite.SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim arquivo As String = ""
            For Each parte As String In connectionString.Split(";"c)
                Dim par() As String = parte.Split(New Char() {"="c}, 2)
                If par.Length = 2 AndAlso par(0).Trim.ToLower = "data source" Then arquivo = par(1).Trim.Replace("\", "/")
            Next
            conexao = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & arquivo & ";FailIfMissing=True")
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return conexao.State
            End Get
        End Property

        Public Sub Open()
            conexao.Open()
        End Sub

        Public Sub Close()
            conexao.Close()
        End Sub

        Public Sub Dispose()
            conexao.Dispose()
        End Sub
    End Class

End Namespace
