' Edits one extra image entry, a file name plus a caption, for the ExtraImages form and writes it
' back there. Choosing an image copies it into the Images folder under the application path and
' keeps only its bare name. Apply or OK checks that a name is present, copies both fields into
' ExtraImages and calls its save. The TextBoxNew flags on both forms carry the new-record state,
' and closing while ExtraImages still flags a new row deletes its last row. An undo/redo manager
' created on Load drives the main window's undo and redo controls.
Imports System.Windows.Forms
Imports System.IO
Public Class ExtraImagesEditor
    ''' <summary>
    ''' Assigned only in Load, so calling GoUndo or GoRedo before then throws, and their empty Catch
    ''' blocks swallow that.
    ''' </summary>
    Private WithEvents frmUndoRedoManager As UndoRedoManager

    Public Sub GoRedo()
        Try
            frmUndoRedoManager.Redo()

        Catch ex As Exception


        End Try
    End Sub

    Public Sub GoUndo()
        Try
            frmUndoRedoManager.Undo()
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Keeps the main window's Redo menu item and second toolbar button enabled only while the
    ''' manager reports something to redo.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanRedoChanged(ByVal Sender As Object, ByVal CanRedo As Boolean) Handles frmUndoRedoManager.CanRedoChanged
        MDIMain.RedoToolStripMenuItem.Enabled = CanRedo
        MDIMain.ToolStripButton2.Enabled = CanRedo
    End Sub

    ''' <summary>
    ''' Keeps the Undo menu item and first toolbar button in step with whether anything can be
    ''' undone.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanUndoChanged(ByVal Sender As Object, ByVal CanUndo As Boolean) Handles frmUndoRedoManager.CanUndoChanged
        MDIMain.UndoToolStripMenuItem.Enabled = CanUndo
        MDIMain.ToolStripButton1.Enabled = CanUndo
    End Sub

    ''' <summary>
    ''' Shows both stacks in the two text boxes, each preceded by a line break.
    ''' </summary>
    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged
        txtRedo.Text = vbCrLf & frmUndoRedoManager.GetRedoStack
        txtUndo.Text = vbCrLf & frmUndoRedoManager.GetUndoStack

    End Sub

    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        If ValField() = False Then Return
        ' "False" marks an existing record, so the binding source first moves to the row whose
        ' ExImageID matches. For a new record no move is made, the values go to the current row,
        ' and the flag is reset.
        If TextBoxNew.Text = "False" Then
            ExtraImages.ExImagesBindingSource.Position = ExtraImages.ExImagesBindingSource.Find("ExImageID", ExImageIDTextBox.Text)
        Else
            TextBoxNew.Text = "False" 'Get ready for the next record.
        End If
        ExtraImages.FileNameTextBox.Text = Trim(FileNameTextBox.Text)
        ExtraImages.CaptionTextBox.Text = Trim(CaptionTextBox.Text)
        ExtraImages.SaveExtraImages()

        ' Lets pending window messages run before the save sound plays.
        Application.DoEvents()

        PlayWaveFile(vAppPath & "\Sounds\Save.wav")

    End Sub
    ''' <summary>
    ''' Starts as True and turns False, with a message in Portuguese or English, only when the file
    ''' name is blank or only spaces.
    ''' </summary>
    Public Function ValField() As Boolean
        ValField = True

        If Trim(FileNameTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then

                MsgBox("Você deve inserir uma imagem.", MsgBoxStyle.Information)
            Else
                MsgBox("You must enter an Image.", MsgBoxStyle.Information)
            End If


            ValField = False
            Exit Function
        Else

        End If
    End Function

    Private Sub ButtonGetImageS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetImageS.Click
        Dim FFile As String = ""
        Dim K As Integer = 0, strX As String = ""
        Try

            Dim fd As OpenFileDialog = New OpenFileDialog()
            fd.Filter = "Images (*.PNG;*.JPG;*.GIF)|*.PNG;*.JPG;*.GIF|All files (*.*)|*.*"

            With fd
                .CheckFileExists = True
                .ShowReadOnly = False
                ' This Filter replaces the one set above, and FilterIndex 2 preselects its image
                ' entry.
                .Filter = "All Files|*.*|Image Files (*)|*.png;*.gif;*.jpg"
                .FilterIndex = 2

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then

                    K = 0

                    strX = ""
                    FFile = .FileName
                    K = Len(FFile)
                    strX = Mid(FFile, K, 1)
                    ' Scans back from the end to the last backslash (or slash, as Mono's dialog
                    ' gives) so only the bare file name is kept; for "C:\Pics\cat.png" K stops at 8
                    ' and FFile becomes "cat.png", cut to at most 100 characters.
                    Do While strX <> "\" And strX <> "/" And 0 < K

                        K = K - 1
                        strX = Mid(FFile, K, 1)
                    Loop
                    FFile = Mid(FFile, K + 1, 100)
                End If
                ' A cancelled dialog leaves .FileName empty, so this check fails and nothing
                ' changes.
                If System.IO.File.Exists(.FileName) = True Then

                    ' Skips the copy when the chosen file already is the target in the Images
                    ' folder.
                    If vAppPath & "\Images\" & FFile <> fd.FileName Then


                        Try

                            ' An existing image of the same name is overwritten, and a failed copy
                            ' is reported and leaves the file name as it was.
                            System.IO.File.Copy(fd.FileName, vAppPath & "\Images\" & FFile, True)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                            Exit Sub

                        End Try

                    End If

                    Application.DoEvents()

                    FileNameTextBox.Text = FFile
                End If

            End With

        Catch
            MsgBox(Err.Description)

        End Try
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Errors are swallowed, and because the preview is shown before the image loads, a
            ' failed load still leaves the preview window open.
            If Trim(FileNameTextBox.Text) = "" Then Exit Sub

            ImagePreview.MdiParent = MDIMain

            ImagePreview.Show()
            ImagePreview.BringToFront()
            ImagePreview.PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & FileNameTextBox.Text)
        Catch

        End Try
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Checking here too keeps the form open on a blank name, instead of closing after Apply
        ' returns early.
        If ValField() = False Then Exit Sub

        ButtonApply_Click(sender, e)
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ExtraImagesEditor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The last row is taken to be the unsaved new record and removed through the navigator's
        ' delete button before the flag is cleared.
        If ExtraImages.TextBoxNew.Text = "True" Then

            ExtraImages.ExImagesBindingSource.MoveLast()
            ExtraImages.ExImagesBindingNavigator.DeleteItem.PerformClick()
            ExtraImages.TextBoxNew.Text = "False"
        End If
    End Sub

    Private Sub ExtraImagesEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Application.DoEvents()
        ' The manager is given this form and both stack text boxes.
        frmUndoRedoManager = New UndoRedoManager(Me, txtRedo, txtUndo)
    End Sub

    Private Sub ExtraImagesEditor_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Caps the form at 465 by 170 pixels, though it can still be made smaller.
        If Me.Width > 465 Then Me.Width = 465
        If Me.Height > 170 Then Me.Height = 170
    End Sub
End Class
