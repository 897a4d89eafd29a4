' Stand-in for the back end's file hosts (not the real ones): SERVER1 (http://host:8002/arquivos:
' cargas/TestedeConexao.7z, the cargas PegaCarga builds, imagens/pu, imagens/sp, imagens/fu, versoes) and the
' photo host images.example (catalogo/<code>.zip, a password zip as funcoes.DescompactarImagem reads
' it). Images are drawn at start from the seed rows; nothing binary is kept in the repository.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Net
Imports Ionic.Zip

Module Arquivos

    Public Sub Prepara()
        ' The site is made anew at every start, as the database is.
        If Directory.Exists(PastaSite) Then Directory.Delete(PastaSite, True)
        For Each Pasta As String In {"arquivos/cargas", "arquivos/imagens/pu", "arquivos/imagens/sp", "arquivos/imagens/fu", "arquivos/versoes", "catalogo"}
            Directory.CreateDirectory(Path.Combine(PastaSite, Pasta))
        Next
        ' The FTP server (pyftpdlib) serves <data>/ftp; the program uploads into suporte/ there.
        Directory.CreateDirectory(Path.Combine(PastaDados, "ftp", "suporte"))

        ' The connection test only downloads this file.
        Dim Teste As String = Path.Combine(PastaDados, "TestedeConexao.txt")
        File.WriteAllText(Teste, "Teste de conexão do servidor substituto." & vbCrLf)
        Empacota(Path.Combine(PastaSite, "arquivos/cargas/TestedeConexao.7z"), Teste)
        File.Delete(Teste)

        ' PU images under imagens/pu, SP images under imagens/sp.
        For Each Linha As DataRow In Banco.Tabela("pu", "select m.descricao, s.imagem, lower(s.tipo) as pasta from valbera_marketing m, valbera_marketingsppu s where m.cod_marketing = s.cod_marketing and s.imagem <> ''").Rows
            Desenha(Path.Combine(PastaSite, "arquivos/imagens", Linha("pasta"), Linha("imagem")), Linha("descricao"), 480, 320)
        Next
        For Each Linha As DataRow In Banco.Tabela("fu", "select m.descricao, f.arquivo from valbera_marketing m, valbera_marketingfu f where m.cod_marketing = f.cod_marketing and f.arquivo <> ''").Rows
            Desenha(Path.Combine(PastaSite, "arquivos/imagens/fu", Linha("arquivo")), Linha("descricao"), 800, 600)
        Next

        ' Product photos: <code>.zip holding <code>.jpg, password "VALBERA" merged with the entry's
        ' date (ddMMyyyy) and the code, character by character.
        Dim Data As Date = Date.Today.AddHours(12)
        For Each Linha As DataRow In Banco.Tabela("fotos", "select cod_produto, descricao from valbera_produtos").Rows
            Dim Codigo As String = Linha("cod_produto").ToString
            Dim Foto As String = Path.Combine(PastaDados, Codigo & ".jpg")
            Desenha(Foto, Linha("descricao").ToString, 320, 320)
            Using Zip As New ZipFile
                Zip.Password = "VALBERA" & Mescla(Data.ToString("ddMMyyyy"), Codigo)
                Dim Entrada As ZipEntry = Zip.AddFile(Foto, "")
                Entrada.LastModified = Data
                Zip.Save(Path.Combine(PastaSite, "catalogo", Codigo & ".zip"))
            End Using
            File.Delete(Foto)
        Next
    End Sub

    ''' <summary>Both strings a character at a time, in turn: "1234" and "ab" give "1a2b34".</summary>
    Private Function Mescla(ByVal Texto1 As String, ByVal Texto2 As String) As String
        Dim Resultado As New System.Text.StringBuilder
        For i As Integer = 0 To Math.Max(Texto1.Length, Texto2.Length) - 1
            If i < Texto1.Length Then Resultado.Append(Texto1(i))
            If i < Texto2.Length Then Resultado.Append(Texto2(i))
        Next
        Return Resultado.ToString
    End Function

    Private Sub Desenha(ByVal Destino As String, ByVal Texto As String, ByVal Largura As Integer, ByVal Altura As Integer)
        Dim Matiz As Integer = Math.Abs(Texto.GetHashCode Mod 160)
        Using Imagem As New Bitmap(Largura, Altura)
            Using g As Graphics = Graphics.FromImage(Imagem)
                g.Clear(Color.FromArgb(40 + Matiz, 90, 200 - Matiz))
                g.FillEllipse(Brushes.White, Largura \ 8, Altura \ 8, Largura * 3 \ 4, Altura * 3 \ 4)
                Using Fonte As New Font(FontFamily.GenericSansSerif, Math.Max(10, Altura \ 16), FontStyle.Bold)
                    g.DrawString(Texto, Fonte, Brushes.Black, New RectangleF(Largura \ 5, Altura \ 3, Largura * 3 \ 5, Altura \ 3),
                                 New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center})
                End Using
            End Using
            Imagem.Save(Destino, If(Destino.ToLower.EndsWith(".png"), ImageFormat.Png, ImageFormat.Jpeg))
        End Using
    End Sub

    ''' <summary>Packs one file into a 7z archive (7z a), as the program unpacks with 7z x.</summary>
    Public Sub Empacota(ByVal Destino As String, ByVal Origem As String)
        If File.Exists(Destino) Then File.Delete(Destino)
        Dim Info As New ProcessStartInfo("7z", "a -bd -y -t7z """ & Destino & """ """ & Path.GetFileName(Origem) & """") With {
            .WorkingDirectory = Path.GetDirectoryName(Origem), .UseShellExecute = False, .RedirectStandardOutput = True}
        Using Processo As Process = Process.Start(Info)
            Processo.StandardOutput.ReadToEnd()
            Processo.WaitForExit()
            If Processo.ExitCode <> 0 Then Throw New Exception("7z terminou com código " & Processo.ExitCode)
        End Using
    End Sub

    ''' <summary>
    ''' A carga for this licence and machine: DB_Remoto.mdb (DB_Remoto.sql + this server's catalog
    ''' rows) packed into arquivos/cargas/<name>.7z. Returns the name.
    ''' </summary>
    Public Function GeraCarga(ByVal Licenca As String, ByVal IdMaquina As String) As String
        Dim Nome As String = System.Text.RegularExpressions.Regex.Replace(Licenca, "[^A-Za-z0-9-]", "_") & "_" & Date.Now.ToString("yyyyMMddHHmmssfff") & ".7z"
        Dim Pasta As String = Path.Combine(PastaDados, "carga_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Pasta)
        Try
            Dim Mdb As String = Path.Combine(Pasta, "DB_Remoto.mdb")
            Banco.CopiaCatalogo(Mdb)
            Empacota(Path.Combine(PastaSite, "arquivos/cargas", Nome), Mdb)
        Finally
            Directory.Delete(Pasta, True)
        End Try
        Return Nome
    End Function

    ''' <summary>GET of a file under the site folder; the query string (?time=...) is ignored.</summary>
    Public Sub Envia(ByVal Contexto As HttpListenerContext, ByVal Caminho As String)
        Dim Base As String = Path.GetFullPath(PastaSite).TrimEnd("/"c) & "/"
        Dim Partes() As String = Uri.UnescapeDataString(Caminho).Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
        Dim Completo As String = Path.GetFullPath(Path.Combine(Base, String.Join("/", Partes)))
        If Not Completo.StartsWith(Base) OrElse Not File.Exists(Completo) Then
            Contexto.Response.StatusCode = 404
            Contexto.Response.Close()
            Return
        End If
        Dim Bytes() As Byte = File.ReadAllBytes(Completo)
        Contexto.Response.ContentType = TipoDeConteudo(Completo)
        Contexto.Response.ContentLength64 = Bytes.Length
        Contexto.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        Contexto.Response.Close()
    End Sub

    Private Function TipoDeConteudo(ByVal Arquivo As String) As String
        Select Case Path.GetExtension(Arquivo).ToLower
            Case ".jpg" : Return "image/jpeg"
            Case ".png" : Return "image/png"
            Case ".zip" : Return "application/zip"
            Case ".7z" : Return "application/x-7z-compressed"
            Case Else : Return "application/octet-stream"
        End Select
    End Function

End Module
