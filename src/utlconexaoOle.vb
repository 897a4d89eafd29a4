' Opens OLE DB connections to one of three Access database files in the working directory,
' compacting the file with DAO before every open. Conecta records which database was asked for,
' sets its connection string, runs CompactarReparar and then ConectaBd. RetConexão reuses the
' recorded choice to reconnect through the same path when the connection is closed.
' CompactarReparar closes the matching connection held by principal rather than this instance's
' own, and failures are written through funcoes.LogErro.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports System.IO
Public Class utlconexaoOle

    Public Enum Banco_Conectar
        DB_Cliente
        DB_Remoto
        DB_Bkp
    End Enum

    Public NomedoPrograma As String = Application.ProductName
    Public Versão As String = Application.ProductVersion
    ''' <summary>
    ''' Defaults to DB_Cliente until Conecta sets it, and is what RetConexão passes back to Conecta.
    ''' </summary>
    Private tpconexão As Banco_Conectar
    Private vconexao As OleDbConnection
    Private vStringConexao As String
    Public Property ConnectionString() As String
        Get
            Return vStringConexao
        End Get
        Set(ByVal vStringConexao As String)
            Me.vStringConexao = vStringConexao
        End Set
    End Property

    Public Function ConectaBd() As Boolean
        Try
            vconexao = New OleDbConnection(vStringConexao)
            If vconexao.State = ConnectionState.Closed Then
                vconexao.Open()
            End If
            ConectaBd = True
        Catch ex As Exception
            ConectaBd = False
        End Try
    End Function

    ''' <summary>
    ''' A call before Conecta finds vconexao as Nothing; the resulting exception is logged and
    ''' Nothing is returned. A closed connection triggers a full Conecta, compaction included.
    ''' </summary>
    Public Function RetConexão() As OleDbConnection
        Dim Erro As String = ""
        Try
            If vconexao.State = ConnectionState.Closed Then
                If Not Conecta(tpconexão) Then
                    Erro = "Falha ao conectar ao banco de dados"
                End If
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
        If Erro <> "" Then
            funcoes.LogErro("Falha ao receber a conexão do banco. | Erro: " & Erro)
        End If
        RetConexão = vconexao

    End Function

    Public Sub FechaConexao()
        ' Returns early when no connection exists or it is already closed, so it can be called
        ' before Conecta and more than once.
        If IsNothing(vconexao) = True Then
            Exit Sub
        End If
        If vconexao.State = ConnectionState.Closed Then
            Exit Sub
        End If
        Try
            vconexao.Close()
        Catch ex As Exception
            funcoes.LogErro("Não foi possivel desconectar do banco. | Msg: " & ex.Message)
        End Try
    End Sub

    Public Function Conecta(ByVal QualBanco As Banco_Conectar) As Boolean
        Try
            tpconexão = QualBanco
            Dim realizouaconexao As Boolean = False
            If QualBanco = Banco_Conectar.DB_Cliente Then
                ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Directory.GetCurrentDirectory & "\DB_Cliente.mdb" & ";Persist Security Info=true;Jet OLEDB:Database Password=<db-password>"
                ' Compaction runs before the connection is opened because it deletes and rewrites
                ' the file, which must not be held open at that moment.
                CompactarReparar(QualBanco)
            Else
                If QualBanco = Banco_Conectar.DB_Remoto Then
                    ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Directory.GetCurrentDirectory & "\DB_Remoto.mdb" & ";Persist Security Info=true;Jet OLEDB:Database Password=<db-password>"
                    CompactarReparar(QualBanco)
                ElseIf QualBanco = Banco_Conectar.DB_Bkp Then
                    ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Directory.GetCurrentDirectory & "\brivomex.mdb" & ";Persist Security Info=true;Jet OLEDB:Database Password=<db-password>"
                    CompactarReparar(QualBanco)
                End If
            End If
            If ConectaBd() = True Then
                realizouaconexao = True
            Else
                realizouaconexao = False
                MessageBox.Show("Impossivel conectar ao banco de dados" & vbCrLf & _
                "o Programa sera finalizado", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Application.Exit does not end this method; it goes on and returns False.
                Application.Exit()
            End If
            If realizouaconexao = True Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub CompactarReparar(ByVal QualBanco As Banco_Conectar)
        Dim uARQ As String = IO.Directory.GetCurrentDirectory

        If QualBanco = Banco_Conectar.DB_Cliente Then
            uARQ = uARQ & "\DB_Cliente.mdb"
            Call principal.ConexãoBD_Cliente.FechaConexao()
        ElseIf QualBanco = Banco_Conectar.DB_Remoto Then
            uARQ = uARQ & "\DB_Remoto.mdb"
            Call principal.ConexãoBD_Remoto.FechaConexao()
        ElseIf QualBanco = Banco_Conectar.DB_Bkp Then
            uARQ = uARQ & "\brivomex.mdb"
            Call principal.ConexãoBD_Bkp.FechaConexao()
        End If

        Dim dtemp As String = Path.GetTempPath
        Dim RenCompacta As String = String.Empty
        Dim NewDB As Object
        Dim nArquivo As String = Path.GetFileNameWithoutExtension(uARQ)
        ' ----Variável que vai guardar o novo arquivo compactado—
        NewDB = IO.Directory.GetCurrentDirectory & "\" & nArquivo
        ' ----Define que o novo arquivo terá a mesma extensão que o antigo—
        Try
            ' The temporary copy is named after the database plus a day-month-year
            ' hour-minute-second stamp. Two runs in the same second would produce the same name,
            ' so a leftover copy is deleted first.
            RenCompacta = dtemp & "\" & nArquivo & " " & Format(Now, "dd-MM-yyyy HH-mm-ss") & ".mdb"
            If IO.File.Exists(RenCompacta) Then
                IO.File.Delete(RenCompacta)
            End If
            IO.File.Copy(uARQ, RenCompacta)
            Dim dbEngine As DAO.DBEngine
            dbEngine = New DAO.DBEngine
            If IO.File.Exists(uARQ) Then
                ' The original is deleted because DAO's CompactDatabase will not write over an
                ' existing destination. From here until compaction ends, the temporary copy holds
                ' the only full data.
                IO.File.Delete(uARQ)
            End If
            ' The two Missing values leave the locale and options at DAO's defaults; the last
            ' argument supplies the source password.
            dbEngine.CompactDatabase(RenCompacta, NewDB, Reflection.Missing.Value, Reflection.Missing.Value, ";pwd=<db-password>")
            IO.File.Delete(RenCompacta)
        Catch ex As Exception
            ' The copy is put back only when the original path holds no file; in this case the
            ' temporary copy stays in the temp folder.
            If Not IO.File.Exists(uARQ) Then
                IO.File.Copy(RenCompacta, uARQ) 'se ocorrer erro o arquivo sera retornado
            End If
            funcoes.LogErro("Falha ao compactar e reparar banco de dados. | Erro: " & ex.Message)
        End Try
    End Sub

End Class
