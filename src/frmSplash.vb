''' <summary>
''' Splash form that shows a status message of up to eleven lines above a progress bar. Callers set
''' one line at a time by index, which blanks all later lines, rebuilds the text and may advance the
''' bar. The first display resets the bar and shows the form; later calls only replace the label
''' text. Closing through Fechar also clears and hides the message panel.
''' </summary>
Public Class frmSplash

#Region "GERENCIA DA MENSAGEM DE SISTEMA"
    Public horainicio As Date = Date.Now
    ''' <summary>
    ''' Slots 0 to 10; an index above 10 makes AlteraSplashMensagem throw.
    ''' </summary>
    Private SplashMensagens(10) As String
    Public Sub ShowSplashMensagem()
        Dim mensagen As String = String.Join(vbCrLf, SplashMensagens).Trim
        ' The TIME_E placeholder becomes the time elapsed since the form was created, converted
        ' through a Date to long-time format.
        If mensagen.IndexOf("TIME_E") >= 0 Then
            Dim tempo = (Date.Now - horainicio)
            mensagen = mensagen.Replace("TIME_E", CDate(tempo.ToString()).ToLongTimeString())
        End If

        If Me.IsDisposed Then Return
        If Not Me.Visible Then
            Me.BringToFront()
            ' Before the first show, the bar is reset to its current minimum with a step of 1.
            BarraDeProgresso(PBMax, PBMin, 1)
            Me.Show(mensagen)
        Else
            AlteraMensagem(mensagen)
        End If
    End Sub
    Public Sub AlteraSplashMensagem(ByVal linha As Integer, ByVal frase As String, Optional ByVal incremento As Decimal = 0)
        SplashMensagens(linha) = frase
        For i = (linha + 1) To 10 : SplashMensagens(i) = String.Empty : Next
        ShowSplashMensagem()
        If incremento <> 0 Then
            IncrementStep(incremento)
        End If
        Me.Refresh()
        ProgressBar1.Update()
        MensagemSistemaL.Update()
        MensagemSistemaP.Update()

    End Sub
    Public Overloads Sub Show(ByVal mensagem As String)
        ExibeMensagem(mensagem)
        MyBase.Show()
    End Sub

    Public Sub BarraDeProgresso(ByVal mMaximum As Integer, ByVal mMinimum As Integer, ByVal mStep As Integer)
        ' Any exception while applying the range is ignored, leaving whichever properties were
        ' already set.
        Try
            ProgressBar1.Style = ProgressBarStyle.Continuous
            ProgressBar1.Maximum = mMaximum
            ProgressBar1.Minimum = mMinimum
            ProgressBar1.Value = mMinimum
            ProgressBar1.Step = mStep
        Catch ex As Exception

        End Try
    End Sub
    Public Property PBMax() As Integer
        Get
            Return ProgressBar1.Maximum
        End Get
        Set(ByVal value As Integer)
            ProgressBar1.Maximum = value
        End Set
    End Property
    Public Property PBMin() As Integer
        Get
            Return ProgressBar1.Minimum
        End Get
        Set(ByVal value As Integer)
            ProgressBar1.Minimum = value
        End Set
    End Property
    Public Property PBVal() As Integer
        Get
            Return ProgressBar1.Value
        End Get
        Set(ByVal value As Integer)
            ProgressBar1.Value = value
        End Set

    End Property
    Private Sub ExibeMensagem(ByVal mensagem As String)
        MensagemSistemaL.Text = mensagem
        MensagemSistemaP.Visible = True
    End Sub
    Public Sub AlteraMensagem(ByVal mensagem As String)
        MensagemSistemaL.Text = mensagem
        Me.Refresh()
    End Sub
    Private Sub EscondeMensagem()
        MensagemSistemaL.Text = ""
        MensagemSistemaP.Visible = False
    End Sub

#End Region

    Public Sub IncrementStep(Optional ByVal valor As Decimal = 1)
        ' Zero or negative counts are treated as a single step.
        If valor <= 0 Then valor = 1
        Try
            ' CInt rounds half to even, so valor 2.5 gives CInt(1.5) = 2 and three steps.
            For i As Integer = 0 To CInt(valor - 1)
                ProgressBar1.PerformStep()
            Next

            ProgressBar1.Update()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmSplash_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The message is cleared only when closing goes through Fechar.
        If PodeFechar Then EscondeMensagem()
    End Sub
    Private PodeFechar As Boolean = False
    Public Sub Fechar()
        PodeFechar = True
        Me.Close()
    End Sub

End Class
