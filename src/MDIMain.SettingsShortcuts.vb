' Menu shortcuts that jump straight to one part of the GeneralInformation settings. Each handler
' first runs the General Information menu handler with the same sender and arguments. It then
' selects a tab on GeneralInformation and either focuses a field or loads the gateway.
Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

#Region " Declarations "

    Public WithEvents _Toolbar1_Button22 As System.Windows.Forms.ToolStripButton
    Public WithEvents _Toolbar1_Button23 As System.Windows.Forms.ToolStripButton
    Public WithEvents _Toolbar1_Button24 As System.Windows.Forms.ToolStripButton
#End Region

    Private Sub MetaTagsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MetaTagsToolStripMenuItem.Click
        ' Runs before any tab change, so that handler's own work cannot undo the tab selected
        ' next.
        GeneralInformationToolStripMenuItem_Click(sender, e)
        GeneralInformation.TabControl1.SelectedTab = GeneralInformation.TabPage7
        GeneralInformation.KeywordsTextBox.Focus()
    End Sub

    Private Sub EmailReceiptMessageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EmailReceiptMessageToolStripMenuItem.Click
        GeneralInformationToolStripMenuItem_Click(sender, e)
        ' TabPage7 holds both this field and KeywordsTextBox, so only the focused control differs
        ' from the meta tags shortcut.
        GeneralInformation.TabControl1.SelectedTab = GeneralInformation.TabPage7
        GeneralInformation.ConfirmationEmailTextBox.Focus()
    End Sub

    Private Sub SendFormConfigCreditCardGatewayToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SendFormConfigCreditCardGatewayToolStripMenuItem.Click
        GeneralInformationToolStripMenuItem_Click(sender, e)
        ' Selecting the tab in code raises no Click, so the gateway is loaded here as the tab does.
        GeneralInformation.TabControl1.SelectedTab = GeneralInformation.TabPage6
        GeneralInformation.LoadGateway()
    End Sub

End Class
