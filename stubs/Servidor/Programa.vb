' Stand-in for the program's back end, which cannot be had: the BrivoMex.asmx web service
' (http://127.0.0.1:8002/BrivoMex.asmx), the file host behind its SERVER1 address and the photo host
' images.example. Not the real service. One console program on System.Net.HttpListener; its data is
' a SQLite file made at every start in the data folder (first argument, default "dados" beside the
' exe) from DB_Remoto.sql, tabelas.sql and semente.sql.
Imports System.Net

Module Programa

    Public PastaDados As String
    Public PastaSite As String

    Sub Main(ByVal args() As String)
        PastaDados = Path.GetFullPath(If(args.Length > 0, args(0), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dados")))
        PastaSite = Path.Combine(PastaDados, "site")
        Directory.CreateDirectory(PastaDados)

        Banco.Cria(Path.Combine(PastaDados, "servidor.db"))
        Arquivos.Prepara()

        Dim Ouvinte As New HttpListener
        Ouvinte.Prefixes.Add("http://127.0.0.1:8002/")
        ' The photo host: only when its name points at this machine (hosts entry), so nothing
        ' listens on another interface.
        Dim Endereco As IPAddress = Nothing
        Try
            Endereco = Dns.GetHostAddresses("images.example").FirstOrDefault
        Catch ex As Exception
        End Try
        If Endereco IsNot Nothing AndAlso IPAddress.IsLoopback(Endereco) Then
            Ouvinte.Prefixes.Add("http://images.example:80/catalogo/")
        Else
            Console.WriteLine("images.example não aponta para esta máquina: fotos de produtos não servidas.")
        End If
        Ouvinte.Start()
        Console.WriteLine("Servidor substituto em " & String.Join(" ", Ouvinte.Prefixes) & " (dados: " & PastaDados & ")")

        Do
            Dim Contexto As HttpListenerContext = Ouvinte.GetContext
            Try
                Atende(Contexto)
            Catch ex As Exception
                Console.WriteLine("Erro: " & ex.ToString)
                Try
                    Contexto.Response.StatusCode = 500
                    Contexto.Response.Close()
                Catch
                End Try
            End Try
        Loop
    End Sub

    Private Sub Atende(ByVal Contexto As HttpListenerContext)
        Dim Caminho As String = Contexto.Request.Url.AbsolutePath
        Console.WriteLine(Date.Now.ToString("HH:mm:ss") & " " & Contexto.Request.HttpMethod & " " & Contexto.Request.Url.ToString)
        If Contexto.Request.HttpMethod = "POST" AndAlso Caminho.EndsWith("/BrivoMex.asmx", StringComparison.OrdinalIgnoreCase) Then
            Soap.Atende(Contexto)
        ElseIf Contexto.Request.HttpMethod = "GET" Then
            Arquivos.Envia(Contexto, Caminho)
        Else
            Contexto.Response.StatusCode = 405
            Contexto.Response.Close()
        End If
    End Sub

End Module
