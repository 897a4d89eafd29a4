''' <summary>
''' Holds one machine's license, user, connection code, hardware, operating system and program
''' version details as plain string properties, with no logic of its own.
''' </summary>
Public Class inf_DM_Maquina
    Public Property licença As String
    Public Property DataHora As String
    Public Property UsuarioCliente As String
    Public Property idmaquina As String
    Public Property cod_conexao As String
    Public Property cpu As String
    Public Property disk As String
    Public Property diskspace As String
    Public Property OS As String
    Public Property Memory As String
    Public Property VersãoPE As String
End Class
