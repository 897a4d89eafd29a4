' Appends timestamped, color-classed lines to a daily HTML log page. Criar builds the page once
' from two embedded resources, and Escrever reads the whole page, inserts one entry at a marker
' comment and writes it all back. Both work on full_local and return False instead of throwing.
Imports System.IO
Public Class log

    Enum TP_LOG
        INFORMACAO
        ERRO
    End Enum

    Public Shared Function Criar() As Boolean
        Dim block_all As Boolean = True
        Try
            ' An existing file is left as it is, so the result is True both when the page is
            ' created here and when it was already there.
            If File.Exists(full_local) = False Then
                Dim html As String = My.Resources.page
                Dim style As String = "<style>" & vbNewLine & My.Resources.style & vbNewLine & "</style>"
                html = html.Replace("<!--#style-->", style)
                Directory.CreateDirectory(local)
                File.Create(full_local).Dispose()
                Dim sw As New StreamWriter(full_local)
                sw.Write(html)
                sw.Close()
                sw.Dispose()
            End If
        Catch ex As Exception
            block_all = False
        End Try
        Return block_all
    End Function

    Private Shared nlocal As String = ".\log"
    Public Shared Property local() As String
        Get
            Return nlocal
        End Get
        Set(value As String)
            nlocal = value
        End Set
    End Property
    Private Shared narq_name As String = Date.Now.ToString("dd-MM-yyyy") & ".html"
    Public Shared Property arq_name() As String
        Get
            Return narq_name
        End Get
        Set(value As String)
            narq_name = value
        End Set
    End Property
    ''' <summary>
    ''' Set once when the class is first used, from the two fields declared above it, which must
    ''' stay earlier so they are already filled. Later changes to local or arq_name do not change
    ''' this path.
    ''' </summary>
    Private Shared nfull_local As String = nlocal & "\" & arq_name

    Public Shared Property full_local() As String
        Get
            Return nfull_local
        End Get
        Set(value As String)
            nfull_local = value
        End Set
    End Property

    Public Shared Function Escrever(ByVal texto As String, Optional ByVal tp_log As TP_LOG = log.TP_LOG.INFORMACAO) As Boolean
        Dim sr As StreamReader
        Dim sw As StreamWriter
        Dim conteudo As String = ""
        Dim block_all As Boolean = True
        Try
            If File.Exists(full_local) = False Then
                Criar()
            End If
            sr = New StreamReader(full_local)
            conteudo = sr.ReadToEnd
            sr.Close()
            sr.Dispose()
            sw = New StreamWriter(full_local)
            If tp_log = TP_LOG.ERRO Then
                texto = "<span class=""erro"">" & texto & "</span>"
            Else
                texto = "<span class=""informacao"">" & texto & "</span>"
            End If
            ' The marker is written back after each entry, so the next call puts its line below
            ' this one and entries stay in time order. A page without the marker is rewritten
            ' unchanged and the entry is lost.
            conteudo = conteudo.Replace("<!--#log-->", Date.Now.ToString("HH:mm:ss") & " - " & texto & "<br />" & vbNewLine & "<!--#log-->")
            sw.Write(conteudo)
            sw.Close()
            sw.Dispose()
        Catch ex As Exception
            block_all = False
        End Try
        Return block_all
    End Function

End Class
