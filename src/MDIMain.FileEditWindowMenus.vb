' Handles the MDI parent's File, Edit, Window and Help menus and the toolbar buttons that mirror
' them. New copies a language-specific template database to a chosen path and can open it through
' OpenDataBase, while Open checks that a file has the expected tables, writes its path into the
' executable's connection string and restarts the application. Cut, Copy and Paste first call the
' matching Go method of the active editor form by name, then try the active control as a TextBox,
' ComboBox and RichTextBox in turn. The remaining handlers show child forms under this parent or
' arrange and close them.
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Configuration
Imports System.Reflection

Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click
        Dim dlg As New SaveFileDialog
        Dim FileCheck As String
        ' The dialog starts in the Data folder under vAppPath; cancelling leaves through the Else
        ' branch with nothing created.
        dlg.InitialDirectory = vAppPath & "\Data\"
        dlg.Filter = "MDB Files (*.mdb)|*.mdb|All Files (*.*)|*.*"

        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FileCheck = dlg.FileName
            ' An existing file is only overwritten after the user answers Yes, because the
            ' template copy below replaces it with overwrite set to True.
            If File.Exists(FileCheck) Then
                Dim vMsg
                ' Any vLanguage other than "Portuguese" gets the English text, here and in every
                ' other language check in this file.
                If vLanguage = "Portuguese" Then
                    vMsg = MsgBox("O arquivo " & Chr(34) & FileCheck & ".mdb" & Chr(34) & " já existe. Deseja substituir? Isto irá apagar os dados antigos.", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    If vMsg = MsgBoxResult.No Then
                        Exit Sub
                    End If
                Else
                    vMsg = MsgBox("The " & Chr(34) & FileCheck & ".mdb" & Chr(34) & " file already exists. Would you like to override? This will delete the old data.", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    If vMsg = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
            End If
            ' Both template backups must exist, even though only one is copied, so creation fails
            ' the same way in either language when one is absent.
            If File.Exists(vAppPath & "\DataNew.bak") And File.Exists(vAppPath & "\DataNewBR.bak") Then
                Try
                    If vLanguage = "Portuguese" Then
                        File.Copy(vAppPath & "\DataNewBR.bak", FileCheck, True)
                    Else
                        File.Copy(vAppPath & "\DataNew.bak", FileCheck, True)
                    End If
                    ' Clearing only the Hidden flag keeps the new database visible in file dialogs
                    ' even if the template carries that attribute, and leaves the other attributes
                    ' unchanged.
                    Dim myFileInfo As FileInfo = My.Computer.FileSystem.GetFileInfo(FileCheck)
                    myFileInfo.Attributes = myFileInfo.Attributes And Not FileAttributes.Hidden
                    Dim vMsg
                    If vLanguage = "Portuguese" Then
                        vMsg = MsgBox("***  Banco de dados criado com sucesso!  ***." & vbNewLine & "Gostaria de abrir o banco de dados novo?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                        If vMsg = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    Else
                        vMsg = MsgBox("***  Database Created Successfully!  ***." & vbNewLine & "Would you like to open the new database?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                        If vMsg = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    End If

                    ' Opening happens inside the Try, so an error raised while opening is shown in
                    ' the same message box as a copy failure.
                    OpenDataBase(sender, e, FileCheck)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Else
                If vLanguage = "Portuguese" Then
                    MsgBox("Desculpe! o novo banco de dados não pode ser criado, o arquivo ""DataNew.bak"" não existe", MsgBoxStyle.Information)
                Else
                    MsgBox("Sorry! The new database cannot be created the file ""DataNew.bak"" is missing", MsgBoxStyle.Information)
                End If
            End If

        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Shows a file picker and accepts a database only when it has all eleven listed tables, then
    ''' points the application at it by rewriting the saved connection string and restarting.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click
        Dim dlg As New OpenFileDialog
        dlg.InitialDirectory = vAppPath & "\Data"
        dlg.Filter = "MDB Files (*.mdb)|*.mdb|All Files (*.*)|*.*"

        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim FileName As String
            FileName = dlg.FileName
            If File.Exists(FileName) Then
                Cursor = Cursors.WaitCursor
                ' Because these are joined with And rather than AndAlso, all eleven
                ' ValidateDataBase calls run even after one returns False; the file is accepted
                ' only if every call returns True.
                If ValidateDataBase(FileName, "Category") And _
                ValidateDataBase(FileName, "CatExt") And _
                ValidateDataBase(FileName, "ExPages") And _
                ValidateDataBase(FileName, "General") And _
                ValidateDataBase(FileName, "Images") And _
                ValidateDataBase(FileName, "Locations") And _
                ValidateDataBase(FileName, "Options") And _
                ValidateDataBase(FileName, "Orders") And _
                ValidateDataBase(FileName, "Products") And _
                ValidateDataBase(FileName, "Related") And _
                ValidateDataBase(FileName, "Shipping") Then
                    ' Picking the database that vDataPath already names changes nothing and does
                    ' not restart; only the cursor is reset.
                    If FileName <> vDataPath Then
                        Dim ConnString As String
                        ConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FileName
                        ' The connection string is stored in the executable's configuration file,
                        ' so it must be saved before Application.Restart for the new process to
                        ' read the chosen path at startup.
                        Dim config As System.Configuration.Configuration = ConfigurationManager.OpenExeConfiguration(Application.ExecutablePath)
                        config.ConnectionStrings.ConnectionStrings("VALVOFEN.My.MySettings.DemoStore6ConnectionString").ConnectionString = ConnString
                        config.Save()
                        Application.Restart()
                    End If
                Else
                    If vLanguage = "Portuguese" Then
                        MsgBox("Por favor selecione um site SCSv6 válido para abrir", MsgBoxStyle.MsgBoxHelp)
                    Else
                        MsgBox("Please select a valid SCSv6 site to open", MsgBoxStyle.MsgBoxHelp)
                    End If
                    ' On a failed check the dialog is shown again by calling this method
                    ' recursively, and cancelling that dialog ends the chain.
                    OpenFile(sender, e)
                End If

                Cursor = Cursors.Default
            End If
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CutToolStripMenuItem.Click
        ' With no active child form there is nothing to act on, so the handler returns before any
        ' clipboard access.
        Dim ActiveChildForm As Form = Me.ActiveMdiChild
        If ActiveChildForm Is Nothing Then Exit Sub
        Dim FormName As String = ActiveChildForm.Name
        ' The active child's Name decides which editor form gets GoCut; for any other name none of
        ' these four calls is made.
        If FormName = "CategoryDescription" Then CategoryDescription.GoCut()
        If FormName = "ProductDescription" Then ProductDescription.GoCut()
        If FormName = "PageEditor" Then PageEditor.GoCut()
        If FormName = "TemplateEditor" Then TemplateEditor.GoCut()
        ' Each Try casts ActiveControl to one control type; a mismatched type or a missing control
        ' throws and is swallowed, so at most the matching type's block cuts text to the
        ' clipboard.
        Try
            Clipboard.SetDataObject(CType(ActiveChildForm.ActiveControl, TextBox).SelectedText)
            CType(ActiveChildForm.ActiveControl, TextBox).SelectedText = String.Empty
        Catch ex As Exception
        End Try
        Try
            Clipboard.SetDataObject(CType(ActiveChildForm.ActiveControl, ComboBox).SelectedText)
            CType(ActiveChildForm.ActiveControl, ComboBox).SelectedText = String.Empty
        Catch ex As Exception
        End Try
        Try
            Clipboard.SetDataObject(CType(ActiveChildForm.ActiveControl, RichTextBox).SelectedText)
            CType(ActiveChildForm.ActiveControl, RichTextBox).SelectedText = String.Empty
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click
        Dim ActiveChildForm As Form = Me.ActiveMdiChild
        If ActiveChildForm Is Nothing Then Exit Sub
        Dim FormName As String = ActiveChildForm.Name
        If FormName = "CategoryDescription" Then CategoryDescription.GoCopy()
        If FormName = "ProductDescription" Then ProductDescription.GoCopy()
        If FormName = "PageEditor" Then PageEditor.GoCopy()
        If FormName = "TemplateEditor" Then TemplateEditor.GoCopy()
        ' Copy follows the same cast-and-swallow pattern as cut but leaves the selected text in
        ' place.
        Try
            Clipboard.SetDataObject(CType(ActiveChildForm.ActiveControl, TextBox).SelectedText)
        Catch ex As Exception
        End Try
        Try
            Clipboard.SetDataObject(CType(ActiveChildForm.ActiveControl, ComboBox).SelectedText)
        Catch ex As Exception
        End Try
        Try
            Clipboard.SetDataObject(CType(ActiveChildForm.ActiveControl, RichTextBox).SelectedText)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasteToolStripMenuItem.Click
        Dim ActiveChildForm As Form = Me.ActiveMdiChild
        If ActiveChildForm Is Nothing Then Exit Sub
        Dim iData As IDataObject
        Dim FormName As String = ActiveChildForm.Name
        If FormName = "CategoryDescription" Then CategoryDescription.GoPaste()
        If FormName = "ProductDescription" Then ProductDescription.GoPaste()
        If FormName = "PageEditor" Then PageEditor.GoPaste()
        If FormName = "TemplateEditor" Then TemplateEditor.GoPaste()
        ' The clipboard is read once and reused by all three Try blocks below.
        iData = Clipboard.GetDataObject
        Try
            ' Only text-format clipboard data is pasted; for other formats all three blocks skip
            ' the assignment.
            If iData.GetDataPresent(DataFormats.Text) Then
                ' Setting SelectedText replaces the current selection, or inserts at the caret
                ' when nothing is selected.
                CType(ActiveChildForm.ActiveControl, TextBox).SelectedText = CType(iData.GetData(DataFormats.Text), String)
            End If
        Catch ex As Exception
        End Try
        Try
            If iData.GetDataPresent(DataFormats.Text) Then
                CType(ActiveChildForm.ActiveControl, ComboBox).SelectedText = CType(iData.GetData(DataFormats.Text), String)
            End If
        Catch ex As Exception
        End Try
        Try
            If iData.GetDataPresent(DataFormats.Text) Then
                CType(ActiveChildForm.ActiveControl, RichTextBox).SelectedText = CType(iData.GetData(DataFormats.Text), String)
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        Dim ChildForm As Form
        ' Each child's Close runs its own closing logic, so a child that cancels closing stays
        ' open while the loop continues.
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' These forms are used through their default instances, so repeated clicks show and bring
        ' forward the same form instead of creating a new one.
        About.MdiParent = Me
        About.Show()
        About.BringToFront()
    End Sub

    Private Sub GeneralInformationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GeneralInformationToolStripMenuItem.Click
        ' The wait cursor plus DoEvents lets the cursor change paint before the form is shown, and
        ' the second DoEvents lets the shown form paint before the cursor is reset.
        Cursor = Cursors.WaitCursor
        Application.DoEvents()
        GeneralInformation.MdiParent = Me
        GeneralInformation.Show()
        GeneralInformation.BringToFront()
        Application.DoEvents()
        Cursor = Cursors.Default
    End Sub

    Private Sub ToolStrip_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub Toolbar1_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles Toolbar1.ItemClicked

    End Sub

    ''' <summary>
    ''' Toolbar buttons forward to the same handlers as their menu items, so both routes behave the
    ''' same.
    ''' </summary>
    Private Sub _Toolbar1_Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _Toolbar1_Button2.Click
        ShowNewForm(sender, e)
    End Sub

    Private Sub _Toolbar1_Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _Toolbar1_Button3.Click
        OpenFile(sender, e)
    End Sub

    Private Sub WebBrowserToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WebBrowserToolStripMenuItem.Click
        Browser.MdiParent = Me
        Browser.Show()
        Browser.BringToFront()
    End Sub

    Private Sub _Toolbar1_Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _Toolbar1_Button7.Click
        GeneralInformationToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub WebSitePageManagerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WebSitePageManagerToolStripMenuItem.Click
        SitePages.MdiParent = Me
        SitePages.Show()
        SitePages.BringToFront()
    End Sub

    Private Sub _Toolbar1_Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _Toolbar1_Button8.Click
        WebSitePageManagerToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub _Toolbar1_Button18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _Toolbar1_Button18.Click
        ProductsCategoriesToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ProductsCategoriesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ProductsCategoriesToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        Application.DoEvents()
        ProductBrowser.MdiParent = Me
        ProductBrowser.Show()
        ProductBrowser.BringToFront()
        Application.DoEvents()
        Cursor = Cursors.Default
    End Sub
    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        ' Every open child window is asked to close before the Backup form is shown.
        CloseAllToolStripMenuItem_Click(sender, e)
        Backup.MdiParent = Me
        Backup.Show()
        Backup.BringToFront()
    End Sub

End Class
