''' <summary>
''' Shows a product photo from an image folder under the temp directory, either on load using the
''' code in Tag or through AbrirImagem, which picks the file, sizes the window and shows it modally.
''' AbrirImagem sets a flag so the load handler skips repeating that work. Clicks dismiss the form,
''' and Escape or the arrow keys close it, leaving a code for AbrirImagem to return.
''' </summary>
Public Class frmPedFotoProduto

    Private AbertoPelaFunção = False
    ''' <summary>
    ''' Image folder path, also reused as AbrirImagem's return value, which the key handler
    ''' overwrites.
    ''' </summary>
    Private RetornoImagens = My.Computer.FileSystem.SpecialDirectories.Temp & "\BrivoMex\img"

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub

    Private Sub frmPedFotoProduto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If AbertoPelaFunção = False Then
            Dim CodProduto As Integer = 0

            If IsNothing(Tag) = False Then
                CodProduto = Tag
            Else
                CodProduto = 11
            End If


            Dim strFotoProd As String = RetornoImagens
            Dim strFotoDefault As String = strFotoProd
            ' Builds "<folder>\<code>.jpg" and the null.jpg fallback path; with neither present,
            ' the form disposes itself before showing.
            strFotoProd &= "\" & CodProduto & ".jpg"
            strFotoDefault &= "\null.jpg"

            If Not My.Computer.FileSystem.FileExists(strFotoProd) Then
                If IO.File.Exists(strFotoDefault) Then
                    strFotoProd = strFotoDefault
                Else
                    MessageBox.Show("Foto deste produto não disponível, favor contatar o Dpto Marketing.", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.Dispose()
                    Return
                End If
            End If

            pbImagemProduto.Load(strFotoProd)

            Dim i As Object = pbImagemProduto.Width
            Dim g As Object = pbImagemProduto.Height

            ' Example: a 2000-pixel-wide box on a 1920 working area (limit 1840) shrinks once to
            ' 1800 and stops, if the height already fits; Zoom keeps the aspect ratio as the box
            ' shrinks.
            While ((Screen.PrimaryScreen.WorkingArea.Width - 80 < pbImagemProduto.Width) Or (Screen.PrimaryScreen.WorkingArea.Height - 80 < pbImagemProduto.Height))
                i = pbImagemProduto.Width * 0.9
                g = pbImagemProduto.Height * 0.9
                pbImagemProduto.SizeMode = PictureBoxSizeMode.Zoom
                pbImagemProduto.Width = i
                pbImagemProduto.Height = g
            End While
            ' If no shrink was needed, i and g still hold the box size read before the loop.
            Me.Width = i + 34
            Me.Height = g + 75
            Me.CenterToParent()
            Me.CenterToScreen()
        End If

    End Sub
    Public Function AbrirImagem(ByVal SeqProduto As String)

        ' An empty code shows nothing and just returns the folder path.
        If SeqProduto = String.Empty Then
            AbertoPelaFunção = False
            Return RetornoImagens
        End If

        AbertoPelaFunção = True

        ' The text must convert to Integer, and leading zeros drop, so "007" looks for 7.jpg or
        ' 7.png.
        Dim CodProduto As Integer = SeqProduto

        Dim pathimg As String = RetornoImagens
        BaixarImagem(SeqProduto, pathimg)

        Dim SRCProduto As String = pathimg & "\null.jpg"

        Dim SRCProduto2 As String = pathimg & "\" & CodProduto & ".jpg"

        ' Tries the .jpg first, then the .png, then null.jpg; if none exists, the user is told and
        ' the form disposes without showing.
        If My.Computer.FileSystem.FileExists(SRCProduto2) Then
            pathimg &= "\" & CodProduto & ".jpg"
        Else
            pathimg &= "\" & CodProduto & ".png"
        End If

        If Not My.Computer.FileSystem.FileExists(pathimg) Then
            If IO.File.Exists(SRCProduto) Then
                pathimg = SRCProduto
            Else

                MessageBox.Show("A imagem deste produto estará em breve disponivel", NomedoPrograma, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Dispose()
                Exit Function
            End If
        End If

        ' The picture is read by native code, which under Mono takes "\" as part of a file name.
        pbImagemProduto.Load(pathimg.Replace("\", IO.Path.DirectorySeparatorChar))

        Dim i As Object = pbImagemProduto.Width
        Dim g As Object = pbImagemProduto.Height

        ' Enlarges by half before fitting, so a 400x300 box becomes 600x450 unless the shrink loop
        ' then reduces it.
        i *= 1.5
        g *= 1.5

        pbImagemProduto.SizeMode = PictureBoxSizeMode.Zoom
        pbImagemProduto.Width = i
        pbImagemProduto.Height = g


        While ((Screen.PrimaryScreen.WorkingArea.Width - 80 < pbImagemProduto.Width) Or (Screen.PrimaryScreen.WorkingArea.Height - 80 < pbImagemProduto.Height))
            i = pbImagemProduto.Width * 0.9
            g = pbImagemProduto.Height * 0.9
            pbImagemProduto.SizeMode = PictureBoxSizeMode.Zoom
            pbImagemProduto.Width = i
            pbImagemProduto.Height = g
        End While

        Me.Width = i + 34
        Me.Height = g + 75
        Me.CenterToParent()
        Me.CenterToScreen()

        Me.ShowDialog()

        ' Removes the shown file once the dialog ends, and delete errors are ignored.
        Try
            IO.File.Delete(pathimg)
        Catch ex As Exception

        End Try
        AbertoPelaFunção = False

        ' Returns what the key handler left: "" for Escape, "D" for Down, "U" for Up; otherwise
        ' the field's current value, which starts as the folder path.
        Return RetornoImagens

    End Function

    Private Sub frmPedFotoProduto_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmPedFotoProduto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Dispose()
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Dispose ends the modal dialog, so clicking the picture dismisses it.
    ''' </summary>
    Private Sub pbImagemProduto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbImagemProduto.Click
        Me.Dispose()
    End Sub

    Private Sub frmPedFotoProduto_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            RetornoImagens = ""
        ElseIf e.KeyCode = Keys.Down Then
            RetornoImagens = "D"
            Me.Close()
        ElseIf e.KeyCode = Keys.Up Then
            RetornoImagens = "U"
            Me.Close()
        End If
    End Sub

End Class
