''' <summary>
''' Mirrors the other connection classes for a MySQL server but opens nothing: it only stores a
''' connection string. ConectaBd holds nothing but the assignment of True, so Conecta, after setting
''' a local-server string, always returns True and its message-box and Application.Exit branch is
''' never taken. FechaConexao has an empty Try, and no connection object is exposed.
''' </summary>
Public Class utlconexaoMySQL
    Public NomedoPrograma As String = Application.ProductName
    Public Versão As String = Application.ProductVersion
    'Alterar os dados abaixo para conectar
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

            ConectaBd = True
        Catch ex As Exception
            ConectaBd = False
        End Try
    End Function


    Public Sub FechaConexao()
        Try

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Function Conecta() As Boolean
        Try
            Dim realizouaconexao As Boolean = False
            ConnectionString = "Server = localhost; Database =teste; Uid =root; Pwd =<db-password>; "

            If ConectaBd() = True Then
                realizouaconexao = True
            Else
                MessageBox.Show("Impossivel conectar ao banco de dados" & vbCrLf & _
                "o Programa sera finalizado", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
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

End Class
