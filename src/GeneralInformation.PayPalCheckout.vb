' Lets the user pick an image, shows it in PictureBox5, places a copy in the Images folder under
' vAppPath, and stores the bare file name in GroupName1TextBox. Images wider than 600 pixels are
' scaled down through ResizeAndSaveImage, while narrower ones are copied as they are. The preview
' button later reads that text box to load the same file from the Images folder, so the two
' handlers depend on the name it holds. Two further buttons open GetConfirmationPage with a type
' code, and the help button opens a topic in the help file.
Imports System.IO

Partial Public Class GeneralInformation
    Inherits System.Windows.Forms.Form

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim vFn As String = ""
        Try

            Dim ofd As New OpenFileDialog()


            ofd.Filter = "Images (*.PNG;*.JPG;*.GIF)|*.PNG;*.JPG;*.GIF|All files (*.*)|*.*"
            With ofd
                .CheckFileExists = True
                .ShowReadOnly = False
                .Filter = "All Files|*.*|Image Files (*)|*.png;*.gif;*.jpg"
                ' Index 2 selects the image filter set on the line above, so only png, gif and jpg
                ' files are listed at first.
                .FilterIndex = 2

                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Dim cnt As Integer = 0
                    Dim sChar As String = ""

                    ' Walks back from the last character to the final backslash (or slash, as Mono's dialog gives), so vFn keeps only
                    ' the bare file name (at most 100 characters).
                    vFn = .FileName
                    cnt = Len(vFn)
                    sChar = Mid(vFn, cnt, 1)
                    Do While sChar <> "\" And sChar <> "/" And cnt > 0
                        cnt = cnt - 1
                        sChar = Mid(vFn, cnt, 1)
                    Loop
                    vFn = Mid(vFn, cnt + 1, 100)
                    ' Only the upper-case ".JPG" and ".GIF" spellings are lowered, and the result
                    ' is the name used in Images and written to the text box.
                    vFn = Replace(vFn, ".JPG", ".jpg")
                    vFn = Replace(vFn, ".GIF", ".gif")

                End If

                If System.IO.File.Exists(ofd.FileName) = True Then
                    Me.PictureBox5.Image = Image.FromFile(ofd.FileName)
                    Application.DoEvents()

                    ' The comparison ignores case, so picking a file that already sits in the
                    ' Images folder skips any copy or resize.
                    If LCase(ofd.FileName) <> LCase(vAppPath & "\Images\" & vFn) Then
                        Dim x As Integer = Me.PictureBox5.Image.Height
                        Dim y As Integer = Me.PictureBox5.Image.Width
                        Dim extn As String = System.IO.Path.GetExtension(ofd.FileName)
                        If y > 600 Then
                            ' Keeps the aspect ratio: a 1200 by 900 image gives x = 600 * 900 /
                            ' 1200 = 450. FormatNumber rounds to whole pixels without group
                            ' separators, so Val reads the whole number.
                            x = Val(FormatNumber(600 * x / y, 0, , , TriState.False))
                            y = 600
                            ' An existing file of the same name in Images is left untouched, yet
                            ' its name still goes to the text box.
                            If System.IO.File.Exists(vAppPath & "\Images\" & vFn) = False Then
                                ' Arguments go as width y, then height x, so the example above
                                ' passes 600 and 450.
                                ResizeAndSaveImage(LCase(extn), vAppPath & "\Images\" & vFn, Val(y), Val(x))
                            End If
                        Else
                            If System.IO.File.Exists(vAppPath & "\Images\" & vFn) = False Then
                                Try
                                    ' A failed copy is reported, and the name in the text box is
                                    ' left as it was.
                                    File.Copy(ofd.FileName, vAppPath & "\Images\" & vFn, True)
                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                    Exit Sub
                                End Try
                            End If
                        End If
                    End If
                    Application.DoEvents()
                    Me.GroupName1TextBox.Text = vFn
                End If
            End With
        Catch
            ' Image.FromFile raises an out-of-memory error for a file that is not a valid image,
            ' and that arrives here as error number 7.
            If Err.Number = 7 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Esta Imagem está corrompida ou está usando um formato errado, por favor corrija a Imagem utilizando um editor de Imagem.", MsgBoxStyle.Information)
                Else
                    MsgBox("This Image is corrupted or is using wrong format; please fix the image using an Image editor.", MsgBoxStyle.Information)
                End If
            Else
                MsgBox(Err.Description & " Error:" & Err.Number)
            End If
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ImagePreview.MdiParent = MDIMain
            ImagePreview.Show()
            ImagePreview.BringToFront()
            ' The window is shown before the load, so a failed load leaves it open with no image,
            ' and the empty Catch shows no message.
            ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & Me.GroupName1TextBox.Text)
        Catch
        End Try
    End Sub

    Private Sub GetPageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetPageButton1.Click
        GetConfirmationPage.MdiParent = MDIMain
        GetConfirmationPage.Show()
        GetConfirmationPage.BringToFront()
        ' The code set here, and "PAYPAL_CANCEL" in the next handler, is the only difference
        ' between the two buttons.
        GetConfirmationPage.TextBoxType.Text = "PAYPAL_COMPLETE"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetPageButton2.Click
        GetConfirmationPage.MdiParent = MDIMain
        GetConfirmationPage.Show()
        GetConfirmationPage.BringToFront()
        GetConfirmationPage.TextBoxType.Text = "PAYPAL_CANCEL"
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Try
            ' The path is rebuilt on each click from vAppPath and vScsHelp.
            HelpProvider1.HelpNamespace = vAppPath & "\" & vScsHelp
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "General Information.htm")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
