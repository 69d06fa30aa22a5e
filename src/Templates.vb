' Lists the template zip files in a chosen subfolder of the application's Model directory,
' previews each one through a .jpg of the same base name, and lets the user install, delete or
' rename them. Installing empties the Source folder, extracts the selected zip into it, and counts
' as a success only if Source\Model.html then exists; the Edit button needs that same file. The
' chosen folder and the last installed template name are kept with GetSetting/SaveSetting under
' the application title. Load, Activated, folder changes and Rename refill the list with FillList,
' and the preview follows from ShowImage reading the current selection. An UndoRedoManager created
' on load passes its undo/redo availability to the MDI parent's menu and toolbar.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem

Public Class Templates
    '###### UNDO / REDO ######
    '######
    Private WithEvents frmUndoRedoManager As UndoRedoManager


    ''' <summary>
    ''' Runs each time the form gains focus, so the list picks up zips added or removed elsewhere.
    ''' FillList clears the selection, so ShowImage then finds no item and blanks the preview.
    ''' </summary>
    Private Sub Templates_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        System.Windows.Forms.Application.DoEvents()
        FillList(ListBox1, vAppPath & "\Model\" & FolderComboBox.Text)
        ShowImage()
    End Sub

    ''' <summary>
    ''' Resets the cursor because ButtonInstall_Click leaves WaitCursor in place if extraction
    ''' throws before its own reset.
    ''' </summary>
    Private Sub Templates_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
        Catch ex As Exception

        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Templates_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stored so that Load can reopen the same subfolder next time.
        SaveSetting(My.Application.Info.Title, "Settings", "FolderComboBox", FolderComboBox.Text)
    End Sub

    Private Sub Templates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The manager must exist before anything else runs, because GoUndo/GoRedo and the three
        ' event handlers all use it.
        frmUndoRedoManager = New UndoRedoManager(Me, txtRedo, txtUndo)

        ' Install saves this name without ".zip", and the preview is looked up directly in the
        ' Model folder rather than in a theme subfolder.
        Dim LastTempl As String = GetSetting(My.Application.Info.Title, "Settings", "TemplateName")
        LastTemplateLable.Text = LastTempl
        If File.Exists(vAppPath & "\Model\" & LastTempl & ".jpg") = True Then
            PictureBox1.Image = ImageFromFile(vAppPath & "\Model\" & LastTempl & ".jpg")
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        End If
        ' Only bare folder names are listed and later appended back onto the path (the path's own
        ' separators may be "/" here, so the name is taken rather than the Model path stripped).
        For Each foundFolder As String In My.Computer.FileSystem.GetDirectories(vAppPath & "\Model\")
            FolderComboBox.Items.Add(IO.Path.GetFileName(foundFolder))
        Next

        ' On a first run the setting is empty, so the folder falls back to the default "ScSv6
        ' Themes".
        If GetSetting(My.Application.Info.Title, "Settings", "FolderComboBox") = "" Then
            FolderComboBox.Text = "ScSv6 Themes"
        Else
            FolderComboBox.Text = GetSetting(My.Application.Info.Title, "Settings", "FolderComboBox")
        End If

        System.Windows.Forms.Application.DoEvents()
        FillList(ListBox1, vAppPath & "\Model\" & FolderComboBox.Text)
        ShowImage()
    End Sub

    ''' <summary>
    ''' Owner-drawn items: the selected entry is drawn in 14pt bold italic Times New Roman, and
    ''' every other entry uses the control's font. The text is drawn at the item bounds' top-left
    ''' corner in the state's foreground colour.
    ''' </summary>
    Private Sub MyListbox_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ListBox1.DrawItem
        e.DrawBackground()
        Dim thisFont As Font = Nothing
        ' decide which font you want to use
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            thisFont = New Font("Times New Roman", 14, FontStyle.Bold Or FontStyle.Italic)
        Else
            thisFont = e.Font
        End If
        e.Graphics.DrawString( _
        ListBox1.Items(e.Index).ToString(), _
        thisFont, _
        New SolidBrush(e.ForeColor), _
        e.Bounds.X, e.Bounds.Y)
        e.DrawFocusRectangle()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        ' Source\Model.html exists only after an install has extracted a template that contains
        ' it, so without it there is nothing for the editor to open.
        If File.Exists(vAppPath & "\Source\Model.html") = False Then
            If vLanguage = "Portuguese" Then
                MsgBox("A pasta ""Source"" está vazia! Por favor instalar um modelo primeiro", MsgBoxStyle.Exclamation, "SCS")
            Else
                MsgBox("The ""Source"" directory is empty! Please Install a template first", MsgBoxStyle.Exclamation, "SCS")
            End If
        Else
            ' Opens the editor as an MDI child on the installed file, enables editing, and
            ' prefills the name from the saved TemplateName setting.
            TemplateEditor.MdiParent = MDIMain
            TemplateEditor.Show()
            TemplateEditor.BringToFront()
            TemplateEditor.AxHTMLed1.Open_document(vAppPath & "\Source\Model.html", True)
            TemplateEditor.AxHTMLed1.EditorEnabled = True
            TemplateEditor.NameTextBox.Text = GetSetting(My.Application.Info.Title, "Settings", "TemplateName")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list with the legacy Dir enumerator. The first call sets the *.zip pattern for
    ''' strDrive, and each argument-less Dir() continues that same search. On Error Resume Next
    ''' skips any failing statement, so a bad folder just leaves the list empty.
    ''' </summary>
    Public Sub FillList(ByVal cmbList As ListBox, ByVal strDrive As String)
        Dim strFile As String
        Dim intCount As Integer
        Dim strFiles(500) As String

        On Error Resume Next
        strFile = Dir(strDrive & "\*.zip", FileAttribute.Directory)
        intCount = 1
        cmbList.Items.Clear()


        ' intCount starts at 1 and rises by one per added name, so the loop stops once it reaches
        ' 101, which means at most 100 names are shown. strFiles is filled but only the ListBox is
        ' used.
        Do While Len(strFile) > 0 And intCount < 101
            If strFile <> "." Or strFile = ".." Then
                strFiles(intCount) = strFile
                intCount = intCount + 1
                cmbList.Items.Add(strFile)
            End If
            strFile = Dir()
        Loop

    End Sub

    ''' <summary>
    ''' Derives the preview name from the selected zip by lowercasing it and swapping ".zip" for
    ''' ".jpg". For example, "Ocean.ZIP" becomes "ocean.jpg" in the current subfolder.
    ''' </summary>
    Public Sub ShowImage()
        Try
            Dim pic As String = ""
            ' When nothing is selected, SelectedIndex is -1, so this throws and the Catch blanks
            ' the preview. That is how an empty or unselected list clears the picture.
            pic = ListBox1.Items(ListBox1.SelectedIndex)
            pic = Replace(LCase(pic), ".zip", ".jpg")
            If File.Exists(vAppPath & "\Model\" & FolderComboBox.Text & "\" & pic) = True Then
                PictureBox1.Image = ImageFromFile(vAppPath & "\Model\" & FolderComboBox.Text & "\" & pic)
                PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            Else
                PictureBox1.Image = Nothing
            End If
        Catch ex As Exception
            PictureBox1.Image = Nothing
        End Try
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ShowImage()
    End Sub

    '###### UNDO / REDO ######
    '######
    Public Sub GoRedo()
        Try
            frmUndoRedoManager.Redo()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as GoRedo: a failing undo is ignored.
    ''' </summary>
    Public Sub GoUndo()
        Try
            frmUndoRedoManager.Undo()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the MDI parent's Redo menu item and its toolbar button in step with whether a redo is
    ''' possible.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanRedoChanged(ByVal Sender As Object, ByVal CanRedo As Boolean) Handles frmUndoRedoManager.CanRedoChanged
        MDIMain.RedoToolStripMenuItem.Enabled = CanRedo
        MDIMain.ToolStripButton2.Enabled = CanRedo
    End Sub

    ''' <summary>
    ''' Same as the redo handler, for the Undo menu item and toolbar button.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanUndoChanged(ByVal Sender As Object, ByVal CanUndo As Boolean) Handles frmUndoRedoManager.CanUndoChanged
        MDIMain.UndoToolStripMenuItem.Enabled = CanUndo
        MDIMain.ToolStripButton1.Enabled = CanUndo
    End Sub

    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged
        ' Each stack dump is shown starting on a second line.
        txtRedo.Text = vbCrLf & frmUndoRedoManager.GetRedoStack
        txtUndo.Text = vbCrLf & frmUndoRedoManager.GetUndoStack
    End Sub



    Private Sub ButtonInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInstall.Click
        ' Any open Create form is closed before the Source contents are replaced.
        If Create.Visible = True Then
            Create.Close()
        End If
        If FolderExists(vAppPath & "\Source") = False Then
            Try
                ' A failure to create the folder is ignored here; the later extraction reports its
                ' own error through the outer Catch.
                IO.Directory.CreateDirectory(vAppPath & "\Source")
            Catch : End Try
        End If

        Try
            If ListBox1.SelectedIndex = -1 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Por favor selecione um modelo primeiro", MsgBoxStyle.Information)
                Else
                    MsgBox("Please select a template first", MsgBoxStyle.Information)
                End If
                Exit Sub
            End If
            Dim TemplateToRestore As String = ""
            Dim TemplatePath As String = vAppPath & "\Source"
            TemplateToRestore = ListBox1.Items(ListBox1.SelectedIndex)
            Dim zipImport As New ZipHelper
            Me.Cursor = Cursors.WaitCursor
            'first empty the contents of the folder
            DeleteAllFiles(TemplatePath & "\*")

            System.Windows.Forms.Application.DoEvents()
            ' Extracts Model\<folder>\<selected zip> into the freshly emptied Source folder.
            zipImport.ExtractFilesFromZip(vAppPath & "\Model\" & FolderComboBox.Text & "\" & TemplateToRestore, TemplatePath, "")
            Me.Cursor = Cursors.Default
            ' Drops the last four characters, so "Ocean.zip" is stored as "Ocean". Load shows this
            ' value, and the Edit button prefills it.
            SaveSetting(My.Application.Info.Title, "Settings", "TemplateName", Mid(TemplateToRestore, 1, Len(TemplateToRestore) - 4))
            ' Success is judged only by whether Model.html is present after extraction. On success
            ' the label shows the full zip name, whereas Load shows the name without the
            ' extension.
            If File.Exists(vAppPath & "\Source\Model.html") = True Then
                LastTemplateLable.Text = TemplateToRestore
                System.Windows.Forms.Application.DoEvents()
                Dim Answer As Object
                If vLanguage = "Portuguese" Then
                    Answer = MsgBox("Modelo instalado com sucesso. " & vbCrLf & " Gostaria de criar seu site agora?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SCS Modelo")
                Else
                    Answer = MsgBox("Template successfully installed." & vbCrLf & "Would do like to create your site now?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SCS Template")
                End If
                ' Yes opens Create as an MDI child on top and closes this form; No leaves the form
                ' open.
                If Answer = MsgBoxResult.Yes Then
                    System.Windows.Forms.Application.DoEvents()
                    Create.MdiParent = MDIMain
                    Create.Show()
                    Create.BringToFront()
                    System.Windows.Forms.Application.DoEvents()
                    Me.Close()
                End If
            Else
                If vLanguage = "Portuguese" Then
                    MsgBox("Modelo ainda não foi instalado.", MsgBoxStyle.Critical)
                Else
                    MsgBox("Template has not been installed.", MsgBoxStyle.Critical)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub



    ''' <summary>
    ''' DirectoryInfo.Exists is False both for a missing path and for a path that names a file.
    ''' </summary>
    Function FolderExists(ByVal FolderPath As String) As Boolean
        Dim di As New System.IO.DirectoryInfo(FolderPath)
        Return di.Exists
    End Function

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Try
            If ListBox1.SelectedIndex = -1 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Por favor selecione um modelo zip para excluir.", MsgBoxStyle.Information)
                Else
                    MsgBox("Please select a template zip file to delete.", MsgBoxStyle.Information)
                End If
                Exit Sub
            End If
            Dim TemplateToDelete As String = ""
            TemplateToDelete = ListBox1.Items(ListBox1.SelectedIndex)
            Dim TemplMid As String = ""
            Dim TemplInt As Integer = 0
            TemplInt = Len(TemplateToDelete)

            ' Names of seven characters or fewer skip the check, because a zero or negative Mid
            ' length would be useless or throw.
            If (TemplInt - 7) > 0 Then
                ' Takes the text between the first three characters and the trailing
                ' four-character ".zip".
                TemplMid = Mid(TemplateToDelete, 4, TemplInt - 7)
                ' VB's And binds tighter than Or, so this reads as (A And B) Or (C And D). A
                ' protected name is three characters, then "-ScS-Template", then ".zip"
                ' (3+13+4=20), or three characters, then " ScSv6 Theme", then ".zip" (3+12+4=19).
                If TemplMid = "-ScS-Template" And TemplInt = 20 Or TemplMid = " ScSv6 Theme" And TemplInt = 19 Then
                    If vLanguage = "Portuguese" Then
                        MsgBox("Desculpe, você não pode excluir um modelo SCS original", MsgBoxStyle.Exclamation, )
                    Else
                        MsgBox("Sorry, you cannot delete an original SCS template", MsgBoxStyle.Exclamation, )
                    End If
                    Exit Sub
                End If
            End If

            Dim Response As Object
            If vLanguage = "Portuguese" Then
                Response = MsgBox("Tem certeza de que deseja excluir (" & TemplateToDelete & ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, )
                If Response <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
            Else
                Response = MsgBox("Are you sure you want to delete (" & TemplateToDelete & ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, )
                If Response <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
            End If
            ' The zip is deleted first, then its list entry. The matching .jpg is deleted
            ' afterwards, and any error is ignored because not every template has a preview.
            Kill(vAppPath & "\Model\" & FolderComboBox.Text & "\" & TemplateToDelete)
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            Try
                Kill(vAppPath & "\Model\" & FolderComboBox.Text & "\" & Replace(TemplateToDelete, ".zip", ".jpg"))
            Catch ex As Exception
            End Try

            ' Refreshes the preview for whatever selection remains after the removal.
            ShowImage()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRename.Click
        Try
            If ListBox1.SelectedIndex = -1 Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Por favor selecione um modelo zip para renomear.", MsgBoxStyle.Information)
                Else
                    MsgBox("Please select a template zip file to rename.", MsgBoxStyle.Information)
                End If
                Exit Sub
            End If
            Dim TemplateToRename As String = ""
            Dim TemplateToRenameNumber As Integer = 0
            TemplateToRename = ListBox1.Items(ListBox1.SelectedIndex)
            TemplateToRenameNumber = ListBox1.SelectedIndex
            Dim TemplMid As String = ""
            Dim TemplInt As Integer = 0
            TemplInt = Len(TemplateToRename)

            ' The protection check applies only to 20-character names.
            If TemplInt = 20 Then
                TemplMid = Mid(TemplateToRename, 4, TemplInt - 7)
                If (TemplMid = "-ScS-Template" Or TemplMid = "ScSv6 Theme") And TemplInt = 20 Then
                    If vLanguage = "Portuguese" Then
                        MsgBox("Desculpe, você não pode renomear um modelo SCS original", MsgBoxStyle.Exclamation, )
                    Else
                        MsgBox("Sorry, you cannot rename an original SCS template", MsgBoxStyle.Exclamation, )
                    End If
                    Exit Sub
                End If
            End If

            PictureBox1.Image = ImageFromFile(vAppPath & "\blank.gif")
            System.Windows.Forms.Application.DoEvents()
            Dim NewTemplateName As String = ""
            If vLanguage = "Portuguese" Then
                ' The InputBox default is the current name without ".zip". Cancel returns an empty
                ' string, which the check below treats the same as making no change.
                NewTemplateName = InputBox("Digite o novo nome para """ & Mid(TemplateToRename, 1, Len(TemplateToRename) - 4) & """", , Mid(TemplateToRename, 1, Len(TemplateToRename) - 4))
            Else
                NewTemplateName = InputBox("Enter the new name for """ & Mid(TemplateToRename, 1, Len(TemplateToRename) - 4) & """", , Mid(TemplateToRename, 1, Len(TemplateToRename) - 4))
            End If

            ' A blank entry, or one equal to the old name, restores the preview and stops. For
            ' example, keeping "Ocean" for "Ocean.zip" changes nothing.
            If Trim(NewTemplateName) = "" Or Trim(NewTemplateName) = Replace(Trim(TemplateToRename), ".zip", "") Then
                ShowImage()
                Exit Sub
            Else
                If InStr(1, LCase(NewTemplateName), ".zip") >= 1 Then
                    TemplateToRename = Mid(TemplateToRename, 1, Len(TemplateToRename) - 4)
                End If
            End If

            ' Refuses a name whose .zip already exists in the current subfolder, so Rename never
            ' overwrites another template.
            If File.Exists(vAppPath & "\Model\" & FolderComboBox.Text & "\" & Trim(NewTemplateName) & ".zip") = True Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Esse nome já existe. Por favor, escolha um nome diferente!", MsgBoxStyle.Exclamation, )
                Else
                    MsgBox("This name already exists. Please choose a different one!", MsgBoxStyle.Exclamation, )
                End If
                Exit Sub
            End If


            Dim strImage As String

            ' The .jpg is renamed before the zip, and each rename happens only if its source file
            ' exists. Both use the trimmed new name.
            strImage = Trim(Replace(TemplateToRename, ".zip", ".jpg"))
            If File.Exists(vAppPath & "\Model\" & FolderComboBox.Text & "\" & strImage) = True Then
                Rename(vAppPath & "\Model\" & FolderComboBox.Text & "\" & strImage, vAppPath & "\Model\" & FolderComboBox.Text & "\" & Trim(NewTemplateName) & ".jpg")
            End If
            If File.Exists(vAppPath & "\Model\" & FolderComboBox.Text & "\" & Trim(TemplateToRename)) = True Then
                Dim st As String
                st = vAppPath & "\Model\" & FolderComboBox.Text & "\" & Trim(TemplateToRename)
                Rename(st, vAppPath & "\Model\" & FolderComboBox.Text & "\" & Trim(NewTemplateName) & ".zip")
            End If

            ' After the refill, the renamed entry is found by an exact comparison with the
            ' untrimmed new name plus ".zip". Setting SelectedIndex raises SelectedIndexChanged,
            ' which shows its preview. Any error in this handler is silently ignored.
            FillList(ListBox1, vAppPath & "\Model" & "\" & FolderComboBox.Text & "\")
            System.Windows.Forms.Application.DoEvents()
            Dim DocsGridViewCount As Integer
            DocsGridViewCount = 0
            Dim RowIndex As Integer
            RowIndex = 0
            For RowIndex = DocsGridViewCount To ListBox1.Items.Count
                If NewTemplateName & ".zip" = ListBox1.Items(RowIndex) Then
                    ListBox1.SelectedIndex = RowIndex
                    Exit For
                End If
            Next



        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Walks the *.jpg names in strDrive, capped at 100 like FillList. For each name with no zip of
    ''' the same base name directly in the Model folder, it deletes the file of that name in Model.
    ''' On Error Resume Next moves past any failed Kill.
    ''' </summary>
    Public Sub DelOldImages(ByVal strDrive As String)
        Dim strFile As String
        Dim intCount As Integer
        Dim strFiles(500) As String

        On Error Resume Next
        strFile = Dir(strDrive & "\*.jpg", FileAttribute.Directory)
        intCount = 1

        Do While Len(strFile) > 0 And intCount < 101
            If strFile <> "." Or strFile = ".." Then
                strFiles(intCount) = strFile
                intCount = intCount + 1
                Dim ZipName As String = Replace(strFile, ".jpg", ".zip")
                If Not File.Exists(vAppPath & "\Model\" & ZipName) = True Then
                    Kill(vAppPath & "\Model\" & strFile)
                End If
            End If
            strFile = Dir()
        Loop

    End Sub

    Private Sub FolderComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FolderComboBox.KeyPress
        ' Discards every typed character, so the folder can only be picked from the list and its
        ' text is always a real subfolder name.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub FolderComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderComboBox.SelectedIndexChanged
        ' Switching folders refills the list, and with no selection ShowImage blanks the preview.
        FillList(ListBox1, vAppPath & "\Model\" & FolderComboBox.Text)
        ShowImage()
    End Sub

    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click

    End Sub
End Class
