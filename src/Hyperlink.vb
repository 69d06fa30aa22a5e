' A dialog for editing one link record that lives on the SitePages form. Apply and OK check the
' fields, copy them onto SitePages' bound controls and call its GoSave. Closing the dialog deletes
' a new row that SitePages has flagged as not yet saved. The first button opens the typed address
' in the Browser child of MDIMain. An UndoRedoManager is attached at load: its events switch
' MDIMain's undo and redo items on and off and fill txtUndo and txtRedo.
Option Strict Off
Option Explicit On
Public Class Hyperlink
    Private WithEvents frmUndoRedoManager As UndoRedoManager

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A blank or whitespace-only address opens nothing.
        If Trim(Me.URLTextBox.Text) = "" Then Exit Sub
        Browser.MdiParent = MDIMain
        Browser.Show()
        Browser.BringToFront()
        Browser.ComboBoxAddress.Text = Me.URLTextBox.Text
        Browser.Go()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub


    Private Sub TextBoxURL_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles URLTextBox.LostFocus
        If InStr(LCase(Me.URLTextBox.Text), "http://") = 0 And InStr(LCase(Me.URLTextBox.Text), "https://") = 0 Then
            Me.URLTextBox.Text = Trim("http://" & Me.URLTextBox.Text)
        End If
    End Sub

    Private Sub TextBoxURL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URLTextBox.TextChanged

    End Sub


    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click

        If Not ValField() Then Exit Sub

        ' "False" means an existing record: the binding source is first moved to the row whose ID
        ' matches IDTextBox. Otherwise the values go to SitePages' current (new) row, and the flag
        ' is reset so any later Apply takes the Find path.
        If Me.TextBoxNew.Text = "False" Then
            SitePages.ExPagesBindingSource.Position = SitePages.ExPagesBindingSource.Find("ID", Me.IDTextBox.Text)

        Else
            Me.TextBoxNew.Text = "False"
        End If
        SitePages.LinkTypeTextBox.Text = Trim(Me.LinkTypeTextBox.Text)
        SitePages.NameTextBox.Text = Trim(Me.NameTextBox.Text)

        SitePages.URLTextBox.Text = Trim(Me.URLTextBox.Text)
        SitePages.TopLinkCheckBox.Checked = Me.TopLinkCheckBox.Checked
        SitePages.DisableLinkCheckBox.Checked = Me.DisableLinkCheckBox.Checked

        ' Saving happens only after every field has been copied, so the stored row carries the
        ' dialog's values.
        SitePages.GoSave()
        Sound.PlayWaveFile(vAppPath & "\Sounds\Save.wav")
    End Sub
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If Not ValField() Then Exit Sub
        ' Returning early on invalid input keeps the dialog open; Apply then validates a second
        ' time.
        Call ButtonApply_Click(sender, e)
        Me.Close()

    End Sub
    Private Sub Hyperlink_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' SitePages marks a freshly added row with "True"; closing this dialog before Apply
        ' or OK has saved it deletes the last row and clears that mark.
        If SitePages.TextBoxNew.Text = "True" Then
            ' The navigator's delete button removes the current row, so the last row is made
            ' current first.
            SitePages.ExPagesBindingSource.MoveLast()
            SitePages.ExPagesBindingNavigator.DeleteItem.PerformClick()
            SitePages.TextBoxNew.Text = "False"
        End If
    End Sub

    Private Sub Hyperlink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This is the dialog's own flag, separate from SitePages.TextBoxNew, which FormClosing
        ' checks.
        TextBoxNew.Text = "False"
        Application.DoEvents()
        frmUndoRedoManager = New UndoRedoManager(Me, txtRedo, txtUndo)
    End Sub

    Public Sub GoRedo()
        ' The manager is created only in Load, so a call made before then meets Nothing, and the
        ' empty Catch swallows the error.
        Try : frmUndoRedoManager.Redo() : Catch ex As Exception : End Try
    End Sub

    Public Sub GoUndo()
        Try : frmUndoRedoManager.Undo() : Catch ex As Exception : End Try
    End Sub


    ''' <summary>
    ''' Fires when redo availability changes; the menu item and toolbar button follow the same
    ''' state.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanRedoChanged(ByVal Sender As Object, ByVal CanRedo As Boolean) Handles frmUndoRedoManager.CanRedoChanged

        MDIMain.RedoToolStripMenuItem.Enabled = CanRedo

        MDIMain.ToolStripButton2.Enabled = CanRedo
    End Sub
    Private Sub frmUndoRedoManager_CanUndoChanged(ByVal Sender As Object, ByVal CanUndo As Boolean) Handles frmUndoRedoManager.CanUndoChanged

        MDIMain.UndoToolStripMenuItem.Enabled = CanUndo
        MDIMain.ToolStripButton1.Enabled = CanUndo
    End Sub
    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged

        ' The leading line break makes each stack listing start on the box's second line.
        txtRedo.Text = vbCrLf & frmUndoRedoManager.GetRedoStack
        txtUndo.Text = vbCrLf & frmUndoRedoManager.GetUndoStack

    End Sub

    Private Sub LinkTypeTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LinkTypeTextBox.KeyPress
        e.KeyChar = ""
    End Sub


    Private Sub LinkTypeTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkTypeTextBox.SelectedIndexChanged

    End Sub

    Public Function ValField() As Boolean

        ValField = True
        ' Messages are in Portuguese only for that exact value; any other language gets English.
        If vLanguage = "Portuguese" Then
            If Trim(Me.LinkTypeTextBox.Text) = "" Then
                MsgBox("Você deve selecionar um tipo.")
                ValField = False
                Exit Function
            ElseIf Trim(Me.NameTextBox.Text) = "" Then
                MsgBox("O Link deve ter um nome.")
                ValField = False
                Exit Function
            ElseIf Trim(Me.URLTextBox.Text) = "" Or Trim(Me.URLTextBox.Text) = "http://" Then
                MsgBox("O Link deve ter um URL.")
                ValField = False
                Exit Function

            End If
        Else
            If Trim(Me.LinkTypeTextBox.Text) = "" Then
                MsgBox("You must select a type.")
                ValField = False
                Exit Function
            ElseIf Trim(Me.NameTextBox.Text) = "" Then
                MsgBox("The link must have a name.")
                ValField = False
                Exit Function
            ElseIf Trim(Me.URLTextBox.Text) = "" Or Trim(Me.URLTextBox.Text) = "http://" Then
                MsgBox("The link must have a URL.")
                ValField = False
                Exit Function

            End If
        End If
    End Function

    Private Sub Hyperlink_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Width and height are capped at 494 by 202; the form can still be shrunk.
        If Me.Width > 494 Then Me.Width = 494
        If Me.Height > 202 Then Me.Height = 202
    End Sub

    Private Sub txtUndo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUndo.TextChanged

    End Sub

    Private Sub txtRedo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRedo.TextChanged

    End Sub
End Class
