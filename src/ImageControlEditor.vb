' Lets the user pick an image file, copy it into the Images folder under vAppPath, and put the
' bare file name into FileNameTextBox, which Button2 then previews. Apply moves ImageControl's
' binding source to the record being edited and copies the name and location across before calling
' GoSave. A blank name stops both Apply and OK. When the form closes while ImageControl.TextBoxNew
' reads "True", the last record in ImageControl's binding source is deleted.
Imports System.IO
Public Class ImageControlEditor
    Private Sub ButtonGetImageS_Click(sender As Object, e As EventArgs) Handles ButtonGetImageS.Click
        Dim oFile As String = ""
        Try
            Dim fd As New OpenFileDialog With {.Filter = "Images (*.PNG;*.JPG;*.GIF)|*.PNG;*.JPG;*.GIF|All files (*.*)|*.*"}
            With fd
                .CheckFileExists = True
                .ShowReadOnly = False
                ' This filter replaces the one set in the constructor, and FilterIndex counts from
                ' 1, so index 2 is the image entry.
                .Filter = "All Files|*.*|Image Files (*)|*.png;*.gif;*.jpg"
                .FilterIndex = 2 'set the filter that image files are shown in upon opening.
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim vCount As Integer = 0
                    Dim vLastChar As String = ""
                    oFile = .FileName
                    ' Keeps only the text after the last backslash (or slash, as Mono's dialog gives), at most 100 characters. For
                    ' example, "C:\Pics\cat.png" gives "cat.png".
                    vCount = Len(oFile)
                    vLastChar = Mid$(oFile, vCount, 1)
                    Do While vLastChar <> "\" And vLastChar <> "/" And vCount > 0
                        vCount = vCount - 1
                        vLastChar = Mid$(oFile, vCount, 1)
                    Loop
                    oFile = Mid$(oFile, vCount + 1, 100)
                End If
                ' A cancelled dialog leaves FileName empty, so File.Exists is false and nothing is
                ' copied.
                If File.Exists(fd.FileName) Then
                    Try
                        ' Copy PHOTO on folder.."IMAGES"
                        System.IO.File.Copy(fd.FileName, vAppPath + "\Images\" + oFile, True)
                    Catch ex As Exception
                        ' A failed copy leaves FileNameTextBox unchanged.
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                    Application.DoEvents()
                    FileNameTextBox.Text = oFile

                End If
            End With

        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Try
            ' A blank name leaves nothing to preview.
            If Trim(FileNameTextBox.Text) = "" Then Exit Sub
            ImagePreview.MdiParent = MDIMain
            ImagePreview.Show()
            ImagePreview.BringToFront()
            ' The picture is read from the same Images folder path that ButtonGetImageS copies
            ' into, and any error here is swallowed.
            ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath + "\Images\" + FileNameTextBox.Text)

        Catch
        End Try
    End Sub

    Private Sub ImageControlEditor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The last record in the binding source is deleted, so this relies on the unsaved new
        ' record being the last one.
        If ImageControl.TextBoxNew.Text = "True" Then
            ImageControl.ImagesBindingSource.MoveLast()
            ImageControl.ImagesBindingNavigator.DeleteItem.PerformClick()
            ImageControl.TextBoxNew.Text = "False"
        End If
    End Sub

    Private Sub ImageControlEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Application.DoEvents()

        frmUndoRedoManager = New UndoRedoManager(Me, txtRedo, txtUndo)


    End Sub
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click

        Me.Close()

    End Sub

    Private Sub ButtonApply_Click(sender As Object, e As EventArgs) Handles ButtonApply.Click

        ' MAIN FIELDS
        If ValField() = False Then Exit Sub
        ' An existing record is found by its ID so that the following assignments edit that row,
        ' while a new record is taken to be the current row and the flag is cleared.
        If TextBoxNew.Text = "False" Then
            ImageControl.ImagesBindingSource.Position = ImageControl.ImagesBindingSource.Find("ID", IDTextBox.Text)
        Else
            TextBoxNew.Text = "False"
        End If
        ImageControl.NameTextBox.Text = Trim(FileNameTextBox.Text)
        ImageControl.LocationTextBox.Text = Trim(LocationTextBox.Text)

        ImageControl.GoSave()
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        ' Validating here keeps the form open on failure, because Close runs after Apply returns
        ' even when Apply exits early.
        If ValField() = False Then Exit Sub
        ButtonApply_Click(sender, e)
        Me.Close()

    End Sub

    Private Sub ImageControlEditor_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The form may shrink but never grow past 465 by 170.
        If Me.Width > 465 Then Me.Width = 465
        If Me.Height > 170 Then Me.Height = 170
    End Sub

    Function ValField() As Boolean
        ValField = True
        ' A name made only of spaces counts as missing.
        If Trim(FileNameTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("Você deve inserir uma imagem.", vbInformation)
            Else
                MsgBox("You must enter an Image.", vbInformation)
            End If
            ValField = False
            Exit Function
        End If

    End Function

End Class
