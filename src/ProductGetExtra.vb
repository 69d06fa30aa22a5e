' Lets the user pick an image file for a product, copies it into the application's Images folder
' and stores its bare file name in one of two text boxes. A single handler serves both picker
' buttons, and the clicked button decides the width limit and the target text box. Images wider
' than the limit are saved resized through ResizeAndSaveImage, and narrower ones are copied as
' they are; the preview is refreshed through ShowImage.
Imports System.IO

Partial Public Class Product
    Inherits System.Windows.Forms.Form

    Private WithEvents frmUndoRedoManager As UndoRedoManager

    Private Sub ButtonGetImageS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetImageS.Click, ButtonGetImageB.Click
        Dim VFileName As String = ""
        ' ButtonGetImageB picks the large image, which may be up to 550 pixels wide (as in Category).
        Dim vMaxWidth As Integer = 190
        If sender Is ButtonGetImageB Then vMaxWidth = 550
        Try
            Dim fileDialog As New OpenFileDialog
            fileDialog.Filter = "Images (*.PNG;*.JPG;*.GIF)|*.PNG;*.JPG;*.GIF|All files (*.*)|*.*"

            With fileDialog
                .CheckFileExists = True
                .ShowReadOnly = False
                .Filter = "All Files|*.*|Image Files (*)|*.png;*.gif;*.jpg"
                ' FilterIndex counts from 1, so 2 selects the image entry of the filter set just
                ' above.
                .FilterIndex = 2
                If .ShowDialog() = DialogResult.OK Then
                    Dim pos As Integer = 0
                    Dim sChar As String = ""
                    VFileName = .FileName
                    pos = Len(VFileName)
                    sChar = Mid(VFileName, pos, 1)
                    ' Walks back from the last character to the last backslash (or slash, as
                    ' Mono's dialog gives), so pos + 1 is where the bare file name starts.
                    While sChar <> "\" And sChar <> "/" And 0 < pos
                        pos = pos - 1
                        sChar = Mid(VFileName, pos, 1)
                    End While
                    ' The name is taken from just after the separator, up to 100 characters.
                    VFileName = Mid(VFileName, pos + 1, 100)

                    ' Only upper-case .JPG and .GIF extensions are lowered, so "PHOTO.JPG" is
                    ' stored as "PHOTO.jpg".
                    VFileName = Replace(VFileName, ".JPG", ".jpg")
                    VFileName = Replace(VFileName, ".GIF", ".gif")

                End If
                ' The image is loaded only when the chosen path exists on disk.
                If IO.File.Exists(.FileName) Then
                    Me.PictureBox1.Image = Image.FromFile(.FileName)
                    Application.DoEvents()
                    ' No copy is made when the chosen file already is the one in the Images
                    ' folder; the paths are compared without regard to case.
                    If LCase(.FileName) <> LCase(vAppPath & "\Images\" & VFileName) Then
                        Dim h, w As Integer
                        h = Me.PictureBox1.Image.Height
                        w = Me.PictureBox1.Image.Width
                        Dim ext As String = System.IO.Path.GetExtension(.FileName)

                        ' Wider images are scaled to vMaxWidth pixels wide, keeping the aspect
                        ' ratio; for example, 380x240 becomes 190x120 for the small image.
                        If w > vMaxWidth Then
                            ' FormatNumber rounds to a whole number with no grouping, so Val can
                            ' read it; 1100x800 for the large image becomes 550x400.
                            h = CInt(Val(FormatNumber(((vMaxWidth * h) / w), 0, , , TriState.False)))
                            w = vMaxWidth
                            ' An existing file of the same name in Images is kept and not
                            ' overwritten.
                            If Not IO.File.Exists(vAppPath & "\Images\" & VFileName) Then ResizeAndSaveImage(LCase(ext), vAppPath & "\Images\" & VFileName, CInt(Val(w)), CInt(Val(h)))
                        Else
                            If Not IO.File.Exists(vAppPath & "\Images\" & VFileName) Then
                                Try
                                    ' A failed copy is reported; the text box keeps its name.
                                    System.IO.File.Copy(.FileName, vAppPath & "\Images\" & VFileName, True)
                                Catch ex As Exception
                                    MsgBox(ex.Message)
                                    Exit Sub
                                End Try
                            End If
                        End If
                    End If

                    Application.DoEvents()

                    ' Only the bare file name is stored, not the full path.
                    If sender Is ButtonGetImageB Then LImageTextBox.Text = VFileName Else ImageTextBox.Text = VFileName
                    If CheckBoxStretchImage.Checked Then Me.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
                    ShowImage()
                End If
            End With
        Catch
            ' Error 7 is the out-of-memory error that Image.FromFile raises for unreadable or
            ' unsupported image data.
            If Err.Number = 7 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Esta Imagem está corrompida ou está usando um formato errado, por favor corrija a Imagem utilizando um editor de Imagem.", MsgBoxStyle.Information)
                Else
                    MsgBox("This Image is corrupted or is using wrong format; please fix the image using an Image editor.", MsgBoxStyle.Information)
                End If
            Else
                ' Any other error is shown with its description and number.
                MsgBox(Err.Description & " Error:" & Err.Number)
            End If
        End Try
    End Sub

End Class
