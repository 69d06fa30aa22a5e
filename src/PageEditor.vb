' Edits one site page in an HTML editor control, together with its link, web-form and chat
' settings, and writes the results back into the SitePages form's bound controls. Load fills the
' local dataset tables, points the editor at the application's Images folder, and creates the
' undo/redo manager whose events drive MDIMain's menu and toolbar. OK runs ValField, then Apply,
' and stops if Apply set vApplyFailed; otherwise it saves the price-list settings and closes.
' Apply copies the edited HTML and fields into SitePages and saves them through SitePages.GoSave.
' It then saves this form's own dataset through UpdateAll. On closing, a row that SitePages still
' flags as new is deleted.
#Region "IMPORTS"
Imports AxrmpHTML.HTMLTemplates
Imports AxrmpHTML
Imports rmpXML
Imports System.Drawing.Printing
Imports System
Imports System.IO
Imports System.Data.OleDb
Imports rmpHTML.strFunct
#End Region

Partial Public Class PageEditor
    Inherits System.Windows.Forms.Form

    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip

#Region "CUSTOM UNDO/REDO"
    ''' <summary>
    ''' Created at the end of Load with this form and the txtRedo/txtUndo boxes, so it is Nothing
    ''' until Load has run.
    ''' </summary>
    Private WithEvents frmUndoRedoManager As UndoRedoManager

    ''' <summary>
    ''' Keeps the redo menu item and its toolbar button in step, both enabled only while the manager
    ''' reports something to redo.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanRedoChanged(ByVal Sender As Object, ByVal CanRedo As Boolean) Handles frmUndoRedoManager.CanRedoChanged
        MDIMain.RedoToolStripMenuItem.Enabled = CanRedo
        MDIMain.ToolStripButton2.Enabled = CanRedo
    End Sub

#End Region

#Region "VALIDATE FIELDS"
    ''' <summary>
    ''' Re-runs each messenger checkbox handler on every activation, so the controls they govern
    ''' match the current check states when the user returns to this form.
    ''' </summary>
    Private Sub PageEditor_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MsnEnableCheckBox_CheckedChanged(sender, e)
        AolEnableCheckBox_CheckedChanged(sender, e)
        GooEnableCheckBox_CheckedChanged(sender, e)
        SkyEnableCheckBox_CheckedChanged(sender, e)
        YahEnableCheckBox_CheckedChanged(sender, e)

        If GetConfirmationPage.Visible = True Then
            GetConfirmationPage.Close()
        End If

    End Sub
#End Region

#Region "UPDATE SITEPAGES ON CLOSING"
    ''' <summary>
    ''' Restoring the normal window state and pumping messages lets the form settle before SitePages
    ''' is changed. A row still flagged "True" as new is taken to be the last row of
    ''' ExPagesBindingSource. That row is removed with the navigator's own Delete button, and the
    ''' flag is reset so the deletion happens only once.
    ''' </summary>
    Private Sub PageEditor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WindowState = FormWindowState.Normal
        System.Windows.Forms.Application.DoEvents()
        If SitePages.TextBoxNew.Text = "True" Then
            SitePages.ExPagesBindingSource.MoveLast()
            SitePages.ExPagesBindingNavigator.DeleteItem.PerformClick()
            SitePages.TextBoxNew.Text = "False"
        End If
    End Sub
#End Region

#Region "FORM LOAD"
    Private Sub PageEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table fills must come before the editor setup, so the bound lists and the Images
        ' table that Apply searches are populated.
        Product.BindCheckStates(Me)
        Me.AddOnTableAdapter.Fill(Me.DemoStore6DataSet.AddOn)
        Me.ChatsTableAdapter.Fill(Me.DemoStore6DataSet.Chats)
        Me.ChatsTableAdapter.Fill(Me.DemoStore6DataSet.Chats)
        Me.ImagesTableAdapter.Fill(Me.DemoStore6DataSet.Images)

        Dim xLicencekey As String
        xLicencekey = "XXXX-XXXX-XXXX"
        AxHTMLed1.setLicenceKey(xLicencekey)

        TextBoxNew.Text = "False"

        ' Only "Portuguese" switches the editor's localization file; any other language keeps the
        ' control's default.
        If vLanguage = "Portuguese" Then
            AxHTMLed1.LocalizationFile = vAppPath & "\pt-BR\nBitHTML-Portuguese.xml"
        End If
        AxHTMLed1.AlwaysConvertUnicodeCharacters = False


        AxHTMLed1.LocalImageStore = vAppPath & "\Images\"

        Dim xImagePath As String
        xImagePath = Replace(vAppPath & "\Images\", "\", "/")
        xImagePath = "file:///" & Replace(xImagePath, " ", "%20")
        AxHTMLed1.BaseURL = xImagePath

        ToolTip1.ShowAlways = True
        ToolTip1.ReshowDelay = 10
        ToolTip1.AutomaticDelay = 400
        System.Windows.Forms.Application.DoEvents()

        'UNDO
        frmUndoRedoManager = New UndoRedoManager(Me, txtRedo, txtUndo)
    End Sub
#End Region

#Region "BUTTON CANCEL"
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
#End Region

#Region "BUTTON OK"
    ''' <summary>
    ''' ButtonApply_Click is a Sub and returns nothing, so vApplyFailed is the only way OK learns
    ''' that the dataset update failed and that the form must stay open.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If ValField() = False Then Exit Sub
        'Save and Close
        ButtonApply_Click(sender, e)
        If vApplyFailed Then Exit Sub
        SavingSettings()

        Me.Close()

    End Sub
#End Region

#Region "BUTTON APPLY"
    ''' <summary>
    ''' Set to False just before the dataset update and to True only when that update throws;
    ''' ButtonOK_Click reads it straight after calling Apply.
    ''' </summary>
    Private vApplyFailed As Boolean

    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        If ValField() = False Then Exit Sub

        Dim strDocumentHTML As String
        ' For an existing page, SitePages is moved to the row whose ID matches IDTextBox before
        ' its controls are overwritten. For a new page, the flag is cleared instead, so a second
        ' Apply looks the page up by ID.
        If TextBoxNew.Text = "False" Then
            SitePages.ExPagesBindingSource.Position = SitePages.ExPagesBindingSource.Find("ID", IDTextBox.Text)
        Else
            TextBoxNew.Text = "False"
        End If

        strDocumentHTML = Trim(AxHTMLed1.DocumentHTML)
        ' InStr returns a position, and Or on those integers is non-zero when any extension
        ' occurs. For example, "<img src=Logo.JPG>" matches because the HTML is lower-cased first.
        If InStr(1, LCase(strDocumentHTML), ".gif") Or InStr(1, LCase(strDocumentHTML), ".jpg") Or InStr(1, LCase(strDocumentHTML), ".png") Then
            strDocumentHTML = FixImagePath(strDocumentHTML)
            GetImagesListToSave(strDocumentHTML)
        End If

        AxHTMLed1.LocalImageStore = vAppPath & "\Images\"

        Dim xImagePath As String
        xImagePath = Replace(vAppPath & "\Images\", "\", "/")
        xImagePath = "file:///" & Replace(xImagePath, " ", "%20")
        strDocumentHTML = Replace(strDocumentHTML, xImagePath, "")

        SitePages.PageTextTextBox.Text = strDocumentHTML


        'Updates Settings
        SitePages.NameTextBox.Text = Trim(NameTextBox.Text)
        SitePages.DisableLinkCheckBox.Checked = DisableLinkCheckBox.Checked

        SitePages.EmailTextBox.Text = Trim(EmailTextBox.Text)
        SitePages.SubjectTextBox.Text = Trim(SubjectTextBox.Text)
        SitePages.ConfURLTextBox.Text = Trim(ConfirmationTextBox.Text)


        ' Starts at "4" and lets a matching layout label override it. Both the Portuguese and the
        ' English labels are checked, so either localization maps the same way; for example "2
        ' columns right menu" gives "3", and any unknown label stays "4".
        SitePages.LinkTypeTextBox.Text = "4"

        If Layout.Text = "1 coluna" Then SitePages.LinkTypeTextBox.Text = "1"
        If Layout.Text = "2 colunas menu à esquerda" Then SitePages.LinkTypeTextBox.Text = "2"
        If Layout.Text = "2 colunas menu à direita" Then SitePages.LinkTypeTextBox.Text = "3"
        If Layout.Text = "3 colunas" Then SitePages.LinkTypeTextBox.Text = "4"

        If Layout.Text = "1 column" Then SitePages.LinkTypeTextBox.Text = "1"
        If Layout.Text = "2 columns left menu" Then SitePages.LinkTypeTextBox.Text = "2"
        If Layout.Text = "2 columns right menu" Then SitePages.LinkTypeTextBox.Text = "3"
        If Layout.Text = "3 columns" Then SitePages.LinkTypeTextBox.Text = "4"

        ' The page list is saved first. An error in the dataset update below is shown, and
        ' the sound and focus are then skipped.
        SitePages.GoSave()

        ' Me.Validate here calls the Shadows version below, which writes the bound boxes before
        ' EndEdit commits the Chats and AddOn edits and UpdateAll saves every table, including any
        ' Images rows added above.
        Try
            vApplyFailed = False
            Me.Validate()
            Me.ChatsBindingSource.EndEdit()
            Me.AddOnBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
        Catch ex As Exception
            vApplyFailed = True
            MsgBox(ex.Message)
            Exit Sub
        End Try


        PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        AxHTMLed1.Focus()

    End Sub
#End Region

#Region "FUNCTION VALIDATE"
    ''' <summary>
    ''' Returns False unless every check passes, because ValField is preset to False and every
    ''' failure leaves through Exit Function. Messenger checkboxes whose ID box is blank are
    ''' unchecked first, even when a later check fails.
    ''' </summary>
    Function ValField() As Boolean

        ValField = False

        If Trim(MsnIDTextBox.Text) = "" Then MsnEnableCheckBox.Checked = False
        If Trim(AolIDTextBox.Text) = "" Then AolEnableCheckBox.Checked = False
        If Trim(GooIDTextBox.Text) = "" Then GooEnableCheckBox.Checked = False
        If Trim(SkyIDTextBox.Text) = "" Then SkyEnableCheckBox.Checked = False
        If Trim(YahIDTextBox.Text) = "" Then YahEnableCheckBox.Checked = False

        If Trim(NameTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("O link deve ter um nome.")
            Else
                MsgBox("The link must have a name.")
            End If


            Exit Function
        End If

        Dim strDocumentHTML As String
        strDocumentHTML = Trim(AxHTMLed1.DocumentHTML)

        ' The marker test is case-sensitive. Only pages containing it need the e-mail, subject and
        ' confirmation page. The relay server is also required when the script is "ASP Script",
        ' and the first missing field gets focus; for the relay server, the second tab is selected
        ' first.
        If InStr(1, strDocumentHTML, "<!--WEB-START-FORM-SCS-->") >= 1 Then

            If vLanguage = "Portuguese" Then
                If EmailTextBox.Text.Trim = "" Then
                    MsgBox("Você deve digitar um ""e-mail"" para o formulário web.")
                    EmailTextBox.Focus()
                    Exit Function
                End If
                If SubjectTextBox.Text.Trim = "" Then
                    MsgBox("Você deve digitar um assunto para o formulário web.")
                    SubjectTextBox.Focus()
                    Exit Function
                End If
                If ConfirmationTextBox.Text.Trim = "" Then
                    MsgBox("Você deve inserir uma ""Página de Confirmação"" para o formulário web.")
                    ConfirmationTextBox.Focus()
                    Exit Function
                End If

                If ScriptComboBox.Text = "ASP Script" Then
                    If SmtpFormTextBox.Text.Trim = "" Then
                        MsgBox("Você deve digitar um ""Relay Server"" para o formulário web.")
                        TabControl1.SelectTab(1)
                        SmtpFormTextBox.Focus()
                        Exit Function
                    End If
                End If

            Else

                If EmailTextBox.Text.Trim = "" Then
                    MsgBox("You must enter an 'Email' for the web form.")
                    EmailTextBox.Focus()
                    Exit Function
                End If
                If SubjectTextBox.Text.Trim = "" Then
                    MsgBox("You must enter a Subject for the web form.")
                    SubjectTextBox.Focus()
                    Exit Function
                End If
                If ConfirmationTextBox.Text.Trim = "" Then
                    MsgBox("You must enter a 'Confirmation Page' for the web form.")
                    ConfirmationTextBox.Focus()
                    Exit Function
                End If

                If ScriptComboBox.Text = "ASP Script" Then
                    If SmtpFormTextBox.Text.Trim = "" Then
                        MsgBox("You must enter a 'Relay Server' for the web form.")
                        TabControl1.SelectTab(1)
                        SmtpFormTextBox.Focus()
                        Exit Function
                    End If
                End If
            End If

        End If

        Return True

    End Function
#End Region

#Region "REDO/UNDO"
    ''' <summary>
    ''' Any exception is swallowed, including the NullReferenceException from calling this before
    ''' Load has created the manager, so a failed redo does nothing visible.
    ''' </summary>
    Sub GoRedo()
        Try
            frmUndoRedoManager.Redo()
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Like GoRedo, every exception from Undo is swallowed.
    ''' </summary>
    Sub GoUndo()

        Try
            frmUndoRedoManager.Undo()
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "UNDO STATE, SETTINGS AND IMAGES"
    ''' <summary>
    ''' Mirrors the undo state onto both the menu item and its toolbar button.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanUndoChanged(ByVal Sender As Object, ByVal CanUndo As Boolean) Handles frmUndoRedoManager.CanUndoChanged
        MDIMain.UndoToolStripMenuItem.Enabled = CanUndo
        MDIMain.ToolStripButton1.Enabled = CanUndo
    End Sub

    ''' <summary>
    ''' Each stack text is shown after a leading line break.
    ''' </summary>
    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged
        txtRedo.Text = vbCrLf & frmUndoRedoManager.GetRedoStack()
        txtUndo.Text = vbCrLf & frmUndoRedoManager.GetUndoStack()
    End Sub

    ''' <summary>
    ''' Saves the price list's columns under the keys Create.LoadingSettings reads, so the next
    ''' build of the products page uses them.
    ''' </summary>
    Sub SavingSettings()
        ' Each Boolean is converted to the string "True" or "False" and stored under this
        ' application's title in the "Settings" section.
        SaveSetting(My.Application.Info.Title, "Settings", "chkItem", chkItem.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkName", chkName.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkMsrp", chkMsrp.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkSales", chkSales.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkGeneralTotal", chkGeneralTotal.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkTotal", chkTotal.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkCategory", chkCategory.Checked)
        SaveSetting(My.Application.Info.Title, "Settings", "chkSmallFont", chkSmallFont.Checked)
    End Sub

    ''' <summary>
    ''' Adds each local image the page shows (src of a .gif, .jpg or .png that is not on the web) to
    ''' the Images list, when it is not there yet, so that Create copies it into the site. The rows
    ''' are saved by Apply's UpdateAll.
    ''' </summary>
    Sub GetImagesListToSave(ByVal strDocumentHTML As String)
        ' The next ID is one more than the largest ID of any row not marked deleted, or 1 when
        ' there is none; with IDs 1, 2 and 5 it is 6. Deleted rows are skipped because reading
        ' their fields throws.
        Dim vNextID As Integer = 1
        For Each vRow As DataRow In DemoStore6DataSet.Images.Rows
            If vRow.RowState <> DataRowState.Deleted AndAlso vRow("ID") >= vNextID Then vNextID = vRow("ID") + 1
        Next
        ' Captures the src value with or without quotes, up to a quote, whitespace or ">", ending
        ' in one of the three extensions in any case; src='img/Logo.PNG' yields "img/Logo.PNG".
        For Each vMatch As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(strDocumentHTML, "src\s*=\s*[""']?([^""'\s>]+\.(gif|jpg|png))", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim vName As String = vMatch.Groups(1).Value
            If InStr(LCase(vName), "://") > 0 And InStr(LCase(vName), "file://") = 0 Then Continue For
            ' Keeps only the part after the last slash or backslash, so "C:\pics\a.jpg" and
            ' "img/a.jpg" both become "a.jpg".
            vName = Mid(vName, InStrRev(Replace(vName, "\", "/"), "/") + 1)
            If ImagesBindingSource.Find("Name", vName) = -1 Then
                DemoStore6DataSet.Images.AddImagesRow(vNextID, vName, "EXTRA")
                vNextID += 1
            End If
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
    ''' Validate and EndEdit would (see Product.WriteBoundValues).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' Because this is Shadows rather than Overrides, only calls made through a PageEditor
        ' reference, such as Me.Validate in Apply, reach it. It always reports success.
        Product.WriteBoundValues(Me)
        Return True
    End Function

End Class
