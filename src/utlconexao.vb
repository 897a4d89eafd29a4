' Keeps one SQL Server Compact connection to a password-protected database file in the current
' working directory. Conecta sets the connection string and calls ConectaBd, which replaces and
' opens the connection object. RetConexão and FechaConexao then act on that object, so one of the
' first two must run before them.
Imports System.Data.SqlServerCe

''' <summary>
''' Wraps one SQL Server Compact connection to BrivoMex.sdf.
''' </summary>
Public Class utlconexao
    Public NomedoPrograma As String = Application.ProductName
    Public Versão As String = Application.ProductVersion
    'Alterar os dados abaixo para conectar
    Private vconexao As SqlCeConnection
    Private vStringConexao As String
    Public servidor As String = ""
    Public usuario As String = ""
    Public senha As String = ""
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
            ' Each call builds a new connection object and releases any earlier one.
            If vconexao IsNot Nothing Then vconexao.Dispose()
            vconexao = New SqlCeConnection(vStringConexao)
            If vconexao.State = ConnectionState.Closed Then
                vconexao.Open()
            End If
            ConectaBd = True
        Catch ex As Exception
            ConectaBd = False
        End Try
    End Function


    ''' <summary>
    ''' Reopens a closed connection. Any failure, including a call made before a connection exists,
    ''' is only shown in a message box, and the current object is still returned, possibly closed or
    ''' Nothing.
    ''' </summary>
    Public Function RetConexão() As SqlCeConnection
        Try
            If vconexao.State = ConnectionState.Closed Then
                vconexao.Open()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        RetConexão = vconexao
    End Function

    Public Sub FechaConexao()
        Try
            vconexao.Close()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Function Conecta() As Boolean
        Try
            Dim realizouaconexao As Boolean = False
            ' The path follows the working directory, not the executable's folder, so starting the
            ' program from another directory points at a different file.
            ConnectionString = "Data Source=" & IO.Directory.GetCurrentDirectory & "\BrivoMex.sdf;Persist Security Info=True;password=<db-password>"
            If ConectaBd() = True Then
                realizouaconexao = True
            Else
                MessageBox.Show("Impossivel conectar ao banco de dados" & vbCrLf & _
                "o Programa sera finalizado", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Application.Exit does not stop this method, so execution goes on and the call
                ' returns False.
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
