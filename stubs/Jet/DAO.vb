' Stand-in for DAO (the Jet engine's COM library, DAO.DBEngine), which does not exist on Linux.
' Only DBEngine.CompactDatabase, which utlconexaoOle.CompactarReparar calls, compacting the SQLite
' file that stands in for the .mdb (see OleDb.vb) with VACUUM INTO. Backslashes in the paths are
' made slashes; locale, options and password are ignored.
Imports Mono.Data.Sqlite

Namespace Global.DAO

    Public Class DBEngine

        ' As in DAO: a destination without extension gets ".mdb", and an existing destination fails.
        Public Sub CompactDatabase(ByVal SrcName As String, ByVal DstName As String, Optional ByVal DstLocale As Object = Nothing,
                                   Optional ByVal Options As Object = Nothing, Optional ByVal SrcLocale As Object = Nothing)
            Dim destino As String = DstName.Replace("\", "/")
            If IO.Path.GetExtension(destino) = "" Then destino &= ".mdb"
            If IO.File.Exists(destino) Then Throw New Runtime.InteropServices.COMException("O banco de dados '" & destino & "' já existe.")
            Using conexao As New SqliteConnection("Data Source=" & SrcName.Replace("\", "/") & ";FailIfMissing=True"),
                  cmd As New SqliteCommand("vacuum into ?", conexao)
                cmd.Parameters.Add(New SqliteParameter With {.Value = destino})
                conexao.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
