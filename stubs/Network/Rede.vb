' Stand-in for one member of Microsoft.VisualBasic.Devices.Network, as My.Computer.Network hands it to
' the program: DownloadFile(address, destinationFileName, userName, password, showUI,
' connectionTimeout, overwrite). Not Microsoft's code. Mono's member throws a NullReferenceException
' while building its progress dialog when showUI is True (Versao.vb,
' AtualizacaoWS.LicencaEMarketing.vb), and does not create a missing destination folder as the real
' member does. Every other member of My.Computer.Network stays Mono's.
Namespace My

    Partial Friend Class MyComputer

        Private m_Rede As Rede

        Public Shadows ReadOnly Property Network As Rede
            Get
                If m_Rede Is Nothing Then m_Rede = New Rede
                Return m_Rede
            End Get
        End Property

    End Class

    Friend Class Rede
        Inherits Microsoft.VisualBasic.Devices.Network

        ''' <summary>
        ''' Downloads address into destinationFileName, creating its folder. Without showUI, Mono's
        ''' member does the transfer. With showUI, a progress window shows it while it runs
        ''' asynchronously (so, as in the real member, connectionTimeout does not apply); its Cancel
        ''' button ends it with OperationCanceledException, and a failed transfer throws its error.
        ''' </summary>
        Public Overloads Sub DownloadFile(ByVal address As String, ByVal destinationFileName As String, ByVal userName As String, ByVal password As String,
                                          ByVal showUI As Boolean, ByVal connectionTimeout As Integer, ByVal overwrite As Boolean)
            Dim Destino As String = IO.Path.GetFullPath(destinationFileName)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Destino))
            If Not showUI Then
                MyBase.DownloadFile(address, Destino, userName, password, False, connectionTimeout, overwrite)
                Return
            End If
            If IO.File.Exists(Destino) AndAlso Not overwrite Then Throw New IO.IOException("O arquivo " & Destino & " já existe.")

            Dim Cliente As New Net.WebClient
            If userName <> "" Then Cliente.Credentials = New Net.NetworkCredential(userName, password)
            Dim Janela As New Form With {.Text = "Baixando " & New Uri(address).AbsolutePath, .ClientSize = New Drawing.Size(460, 110),
                                         .FormBorderStyle = FormBorderStyle.FixedDialog, .ControlBox = False, .ShowInTaskbar = False,
                                         .StartPosition = FormStartPosition.CenterScreen}
            Dim Cancelar As New Button With {.Text = "Cancelar", .Dock = DockStyle.Bottom}
            Dim Barra As New ProgressBar With {.Dock = DockStyle.Top}
            Dim Texto As New Label With {.Text = "Baixando " & address & " para " & Destino, .Dock = DockStyle.Top, .Height = 50}
            Janela.Controls.AddRange({Cancelar, Barra, Texto})

            Dim Erro As Exception = Nothing
            AddHandler Cliente.DownloadProgressChanged, Sub(s, e) Barra.Value = e.ProgressPercentage
            AddHandler Cliente.DownloadFileCompleted, Sub(s, e)
                                                          Erro = If(e.Cancelled, New OperationCanceledException, e.Error)
                                                          Janela.Close()
                                                      End Sub
            AddHandler Cancelar.Click, Sub(s, e) Cliente.CancelAsync()
            AddHandler Janela.Shown, Sub(s, e) Cliente.DownloadFileAsync(New Uri(address), Destino)
            Janela.ShowDialog()
            Janela.Dispose()
            If Erro IsNot Nothing Then Throw Erro
        End Sub

    End Class

End Namespace
