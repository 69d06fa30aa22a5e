' Lets the user edit the template page held in Source\Model.html and either write it back in place
' or pack it, with a screenshot, into a named zip under Model\Costume Themes. SaveTemplate runs
' first in every save path: it has the editor control write the file, strips the absolute file URL
' from it and writes it back. ButtonSave_Click then zips every file in Source one by one. It also
' refreshes the Templates form's list, preview and last-name label. The vCancel flag is shared
' between FormClosing and that zip loop. An UndoRedoManager drives the enabled state of MDIMain's
' undo and redo items.
Imports System.Drawing.Printing
Imports System.IO
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Xml
Imports ICSharpCode.SharpZipLib.Core
Imports ICSharpCode.SharpZipLib.Zip
Imports KellermanSoftware.NetFtpClient
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports ExtendedRichTextBox
Imports rmpHTML


Public Class TemplateEditor

    ''' <summary>
    ''' Set only when the form closes; the zip loop in ButtonSave_Click reads it to stop adding
    ''' files.
    ''' </summary>
    Private vCancel As Boolean = False

    Private WithEvents frmUndoRedoManager As UndoRedoManager

    Private Sub TemplateEditor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.WindowState = FormWindowState.Normal

        Application.DoEvents()
        ' Application.DoEvents in the zip loop lets this handler run mid-save, and the loop then
        ' exits at its next check.
        vCancel = True
    End Sub

    Private Sub TemplateEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AxHTMLed1.setLicenceKey("XXXX-XXXX-XXXX")

        AxHTMLed1.LocalImageStore = vAppPath + "\Source\"

        Dim vImagePath As String
        vImagePath = Replace(vAppPath + "\Source\", "\", "/")
        vImagePath = "file:///" + Replace(vImagePath, " ", "%20")
        AxHTMLed1.BaseURL = vImagePath

        ' Any other vLanguage value keeps the editor's default localization.
        If vLanguage = "Portuguese" Then
            AxHTMLed1.LocalizationFile = vAppPath + "\pt-BR\nBitHTML-Portuguese.xml"
        End If

        AxHTMLed1.AlwaysConvertUnicodeCharacters = False

        ' Instantiate a new UndoRedoManager instance for this form
        ' and its two stack text boxes.
        Me.frmUndoRedoManager = _
         New UndoRedoManager( _
          Me, _
         New Control() {txtRedo, _
         txtUndo})

        Me.Text = "Template Editor" + " - " + vAppPath + "\Source\Model.html"
     

    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any exception from the manager is swallowed, so a redo with nothing to redo fails silently.
    ''' </summary>
    Public Sub GoRedo()
        Try
            Me.frmUndoRedoManager.Redo()

        Catch ex As Exception
        End Try
    End Sub

    Public Sub GoUndo()
        Try
            Me.frmUndoRedoManager.Undo()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the manager's redo availability onto the MDI parent's menu item and toolbar button.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanRedoChanged( _
    ByVal Sender As Object, _
    ByVal CanRedo As Boolean) _
    Handles frmUndoRedoManager.CanRedoChanged

        MDIMain.RedoToolStripMenuItem.Enabled = CanRedo
        MDIMain.ToolStripButton2.Enabled = CanRedo

    End Sub

    Private Sub frmUndoRedoManager_CanUndoChanged( _
    ByVal Sender As Object, _
    ByVal CanUndo As Boolean) _
    Handles frmUndoRedoManager.CanUndoChanged

        MDIMain.UndoToolStripMenuItem.Enabled = CanUndo
        MDIMain.ToolStripButton1.Enabled = CanUndo

    End Sub

    ''' <summary>
    ''' Each stack is shown with a leading blank line; both boxes are rewritten whenever either
    ''' stack changes.
    ''' </summary>
    Private Sub frmUndoRedoManager_UndoRedoStacksChanged( _
    ByVal Sender As Object) _
    Handles frmUndoRedoManager.UndoRedoStacksChanged

        ' Retrieve the redo stack.
        txtRedo.Text = vbNewLine + Me.frmUndoRedoManager.GetRedoStack()

        ' Retrieve the undo stack.
        txtUndo.Text = vbNewLine + Me.frmUndoRedoManager.GetUndoStack()

    End Sub

    ''' <summary>
    ''' SaveTemplate reports its own errors, so this Catch only sees failures from the sound
    ''' playback.
    ''' </summary>
    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        Try
            SaveTemplate()


            Sound.PlayWaveFile(vAppPath + "\Sounds\Save.wav")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        AxHTMLed1.Focus()

    End Sub

    ''' <summary>
    ''' Order matters: the editor must finish writing Model.html before it is read back, edited as
    ''' text and overwritten.
    ''' </summary>
    Sub SaveTemplate()


        Try


            AxHTMLed1.Save_document(vAppPath + "\Source\Model.html", True)
            Application.DoEvents()


            ' The RichTextBox only holds the file's text, read and written as it is (Mono's LoadFile and SaveFile
            ' change its line breaks). Its content is replaced on every save.
            AuxRichText.Text = IO.File.ReadAllText(vAppPath + "\Source\Model.html")

            Dim vNewText As String = AuxRichText.Text

            AxHTMLed1.LocalImageStore = vAppPath + "\Source\"

            Dim vImagePath As String
            vImagePath = Replace(vAppPath + "\Source\", "\", "/")
            vImagePath = "file:///" + Replace(vImagePath, " ", "%20")

            vNewText = Replace(vNewText, vImagePath, "")

            Application.DoEvents()

            vNewText = FixImagePath(vNewText)

            AuxRichText.Text = vNewText

            ' Written from AuxRichText.Text rather than vNewText, so the file holds exactly what
            ' the text box was given.
            IO.File.WriteAllText(vAppPath + "\Source\Model.html", AuxRichText.Text)


            Exit Sub

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' Copies the full primary screen, from its top-left corner at its full size, into a bitmap.
    ''' Any failure, such as a bad path, is swallowed and no image is written.
    ''' </summary>
    Public Sub SaveImageScreen(ByVal vDestination As String)

        Try
            Dim myImage As Size = New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height)
            Dim bmpScreen As New Bitmap(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height)
            Dim g As Graphics = Graphics.FromImage(bmpScreen)

            g.CopyFromScreen(New Point(0, 0), New Point(0, 0), myImage)

            bmpScreen.Save(Replace(vDestination, "\", "/"))

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Closes the form whether or not the apply step succeeded.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ButtonApply_Click(sender, e)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves the page, then packs all of Source into Model\Costume Themes\&lt;name&gt;.zip with a
    ''' screenshot named &lt;name&gt;.jpg beside it, and updates the Templates form.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

        Try
            If Trim(NameTextBox.Text) = "" Then
                Exit Sub
            End If


            SaveTemplate()


            ' Removes every ".zip" in the name, e.g. "Blue.zip" becomes "Blue", so the extension
            ' is not doubled.
            NameTextBox.Text = Replace(NameTextBox.Text, ".zip", "")

            If FolderExists(vAppPath + "\Model\Costume Themes") = False Then
                Try
                    System.IO.Directory.CreateDirectory(vAppPath + "\Model\Costume Themes")

                Catch
                End Try
            End If

            Dim FolderName As String
            FolderName = Trim(vAppPath + "\Model\Costume Themes")
            Dim vNewName As String
            vNewName = Trim(NameTextBox.Text)

            If FolderName = "" Or vNewName = "" Then
                Exit Sub
            End If

            Dim vTempFilename As String

            vTempFilename = FolderName + "\" + vNewName + ".zip"

            Dim vNewFilename As String = ""
            Dim vTempCategory As String = ""
            Dim vChars As Integer = 0

            vChars = Len(vNewName)

            ' Blocks names whose characters 4 to 16 read "-ScS-Template" when the name is exactly
            ' 20 characters. For 20 characters, Mid starts at 4 and takes 20 - 7 = 13, e.g.
            ' "001-ScS-Template-ABC". Names of 7 characters or fewer skip the check.
            If vChars - 7 > 0 Then
                vTempCategory = Mid(vNewName, 4, vChars - 7)

                If vTempCategory = "-ScS-Template" And vChars = 20 Then
                    If vLanguage = "Portuguese" Then
                        MsgBox("Desculpe, você não pode substituir um modelo original do SCS", MsgBoxStyle.Exclamation)
                    Else
                        MsgBox("Sorry, you cannot replace an original SCS template", MsgBoxStyle.Exclamation)
                    End If
                    Exit Sub
                End If
            End If

            Dim resultY As Object
            ' Declining the overwrite prompt leaves everything untouched; accepting keeps the
            ' existing zip, and the loop below adds files into it.
            If System.IO.File.Exists(vTempFilename) = True Then
                If vLanguage = "Portuguese" Then
                    resultY = MsgBox("O arquivo " + Chr(34) + NameTextBox.Text + Chr(34) + " já existe. Deseja substituir com este novo modelo?", CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle))

                    If resultY = MsgBoxResult.No Then
                        Exit Sub
                    End If

                Else
                    resultY = MsgBox("The " + Chr(34) + NameTextBox.Text + Chr(34) + " file already exists. Would you like to replace with this new template?", CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle))

                    If resultY = MsgBoxResult.No Then
                        Exit Sub
                    End If

                End If
                Application.DoEvents()
            End If

            ' Clears the preview before the new screenshot is taken and shown again below.
            Templates.PictureBox1.Image = ImageFromFile(vAppPath + "\blank.gif")
            Application.DoEvents()

            ButtonSave.Enabled = False
            ButtonOK.Enabled = False
            ButtonApply.Enabled = False
            NameTextBox.Enabled = False

            lblCreating.Text = "Saving Template"

            Dim vToBeSavedImage As String
            ' Replace acts on the whole path, so every ".zip" in it becomes ".jpg", not only the
            ' extension.
            vToBeSavedImage = Replace(vTempFilename, ".zip", ".jpg")
            ' Taken after DoEvents, so the capture shows the screen as repainted with the buttons
            ' disabled.
            SaveImageScreen(vToBeSavedImage)

            Dim vReturn As String = ""
            Dim vDirectory As New DirectoryInfo(vAppPath + "\Source")
            Dim vFiles As FileInfo() = vDirectory.GetFiles("*.*")

            Dim cZipHelper As New ZipHelper

            Dim vFilesCount As Integer = vFiles.Count
            ProgressBar1.Value = 0
            ' One progress step per file in Source, including Model.html as just saved.
            ProgressBar1.Maximum = vFilesCount

            Dim file As FileInfo
            For Each file In vFiles
                If vCancel = True Then
                    Exit Sub
                End If
                Dim vAuxFilename As String = ""
                vAuxFilename = vAppPath + "\Source\" + file.Name
                ' Each call adds a single file from the Source folder to the same zip path.
                cZipHelper.AddFilesToZip(vTempFilename, Path.GetDirectoryName(vAuxFilename), Path.GetFileName(vAuxFilename), False, "")

                ProgressBar1.Value = ProgressBar1.Value + 1
                Application.DoEvents()

                ' Checked again after DoEvents, because the form may have started closing while
                ' events were processed.
                If vCancel = True Then
                    Exit Sub
                End If
            Next

            ProgressBar1.Value = ProgressBar1.Maximum
            ' Setting this text first makes the list refresh and the preview lookup below both
            ' point at the Costume Themes folder.
            Templates.FolderComboBox.Text = "Costume Themes"


            ' Stored under the application title, section "Settings", key "TemplateName".
            SaveSetting(My.Application.Info.Title, "Settings", "TemplateName", NameTextBox.Text)

            Templates.FillList(Templates.ListBox1, vAppPath + "\Model\" + Templates.FolderComboBox.Text)

            Templates.LastTemplateLable.Text = NameTextBox.Text


            ' Shows the screenshot just saved, stretched, or clears the preview if no screenshot
            ' exists.
            If System.IO.File.Exists(vAppPath + "\Model\" + Templates.FolderComboBox.Text + "\" + NameTextBox.Text + ".jpg") = True Then
                Templates.PictureBox1.Image = ImageFromFile(vAppPath + "\Model\" + Templates.FolderComboBox.Text + "\" + NameTextBox.Text + ".jpg")
                Templates.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            Else
                Templates.PictureBox1.Image = Nothing
            End If

            ButtonSave.Enabled = True
            ButtonOK.Enabled = True
            ButtonApply.Enabled = True
            NameTextBox.Enabled = True

            If vLanguage = "Portuguese" Then
                lblCreating.Text = "O modelo foi salvo"

                MsgBox("***  O modelo foi salva com sucesso!  ***", MsgBoxStyle.Information)
            Else
                lblCreating.Text = "The template has been saved"
                MsgBox("***  The template has been saved successfully!  ***", MsgBoxStyle.Information)
            End If
            lblCreating.Text = ""


            ProgressBar1.Value = 0
            AxHTMLed1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Reports only whether the directory exists; the earlier False assignment is replaced by the
    ''' Return value.
    ''' </summary>
    Public Function FolderExists(ByVal FolderPath As String) As Boolean
        FolderExists = False
        Dim fInfo As DirectoryInfo = New DirectoryInfo(FolderPath)
        Return fInfo.Exists
    End Function

    ''' <summary>
    ''' Acts only while the editor has focus; otherwise the call does nothing. GoCopy and GoPaste
    ''' below follow the same rule.
    ''' </summary>
    Public Sub GoCut()

        If AxHTMLed1.Focused Then
            AxHTMLed1.cut_document()
        End If

    End Sub

    Public Sub GoCopy()

        If AxHTMLed1.Focused Then
            AxHTMLed1.copy_document()
        End If

    End Sub

    Public Sub GoPaste()

        If AxHTMLed1.Focused Then
            AxHTMLed1.paste_document()
        End If

    End Sub


End Class
