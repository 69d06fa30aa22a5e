' Event handlers for the page editor form that restrict input, toggle a tab and insert form markup
' into the AxHTMLed1 HTML editor. The template and script combo boxes drop every typed character,
' so their values change only through the list. Choosing "PHP Script" disables TabPage2, and any
' other choice enables it. Each form-element button builds a fixed HTML snippet and inserts it at
' the editor's cursor. The clipboard wrappers act only while the editor has focus, and the
' settings region opens the confirmation page as an MDI child.
Partial Public Class PageEditor
    Inherits System.Windows.Forms.Form

    Private Sub FormTemplate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FormTemplate.KeyPress
        ' Setting KeyChar to Chr(0) discards the typed character, so free text cannot be typed
        ' into the box.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub ScriptComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ScriptComboBox.KeyPress
        ' Discards typed characters here too, so the script type can only be picked from the list.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub ScriptComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScriptComboBox.SelectedIndexChanged

        ' The match is on the displayed text and must equal "PHP Script" exactly. Any other value,
        ' including an empty one, falls to Case Else and enables the tab.
        Select Case ScriptComboBox.Text

            Case "PHP Script"
                TabPage2.Enabled = False

            Case Else
                TabPage2.Enabled = True
                ' After the tab is enabled again, focus moves to its SMTP text box so the user can
                ' fill it in straight away.
                SmtpFormTextBox.Focus()
        End Select
    End Sub

#Region "Form buttons"

    Private Sub NewFormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewFormButton.Click
        Dim s As String = ""
        ' The outer frame table wraps the inner form table. The WEB-START-FORM-SCS and
        ' WEB-END-FORM-SCS comments mark where the inner form markup begins and ends. The inner
        ' table holds a title row, name and email inputs, and Submit/Reset buttons.
        s = "<TABLE class=frame border=0 cellSpacing=0 cellPadding=0>" & vbNewLine _
        & "  <TBODY>" & vbNewLine _
        & "  <TR>" & vbNewLine _
        & "     <TD>" & vbNewLine _
        & "       <!--WEB-START-FORM-SCS-->" & vbNewLine _
        & "       <TABLE id=table1 border=0 cellSpacing=5 bgColor=#f7f5f2 align=center>" & vbNewLine _
        & "         <TBODY>" & vbNewLine _
        & "           <TR>" & vbNewLine _
        & "             <TD vAlign=top colspan=""2"">" & vbNewLine _
        & "               <P align=center>" & vbNewLine _
        & "               <FONT size=4 face=Verdana>" & vbNewLine _
        & "                 Title" & vbNewLine _
        & "               </FONT>" & vbNewLine _
        & "               </P>" & vbNewLine _
        & "             </TD>" & vbNewLine _
        & "           </TR>" & vbNewLine _
        & "           <tr>" & vbNewLine _
        & "             <TD vAlign=top>" & vbNewLine _
        & "               <FONT size=2 face=Verdana>" & vbNewLine _
        & "                 Your name:" & vbNewLine _
        & "               </FONT>" & vbNewLine _
        & "             </TD>" & vbNewLine _
        & "             <TD vAlign=top>" & vbNewLine _
        & "               <FONT face=Verdana>" & vbNewLine _
        & "                 <INPUT size=26 name=name></FONT></TD>" & vbNewLine _
        & "           </tr>" & vbNewLine _
        & "           <TR>" & vbNewLine _
        & "             <TD vAlign=top>" & vbNewLine _
        & "               <FONT size=2 face=Verdana>" & vbNewLine _
        & "                 E-mail address:</FONT></TD>" & vbNewLine _
        & "             <TD vAlign=top>" & vbNewLine _
        & "               <FONT face=Verdana>" & vbNewLine _
        & "                 <INPUT size=26 name=email></FONT></TD>" & vbNewLine _
        & "           </TR>" & vbNewLine _
        & "           <TR>" & vbNewLine _
        & "             <TD align=right colspan=""2"">" & vbNewLine _
        & "               <FONT face=Verdana>" & vbNewLine _
        & "                 <INPUT value=Submit type=submit name=B1> <INPUT value=Reset type=reset name=B2>" & vbNewLine _
        & "               </FONT>" & vbNewLine _
        & "             </TD>" & vbNewLine _
        & "           </TR>" & vbNewLine _
        & "         </TBODY>" & vbNewLine _
        & "       </TABLE>" & vbNewLine _
        & "       <!--WEB-END-FORM-SCS-->" & vbNewLine _
        & "     </TD>" & vbNewLine _
        & "   </TR>" & vbNewLine _
        & " </TBODY>" & vbNewLine _
        & "</TABLE>" & vbNewLine
        ' Inserts the markup at the editor's cursor position. Every snippet button in this region
        ' makes this same call with 2 as the second argument.
        AxHTMLed1.InsertAtCursor(s, 2)
    End Sub

    Private Sub TextAreaButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAreaButton.Click
        Dim s As String = ""
        ' Each single-field snippet is a one-row, two-cell table with a Verdana label and one
        ' control. The input name is fixed as text1, so repeated insertions produce inputs with
        ' the same name.
        s = "<table border=""0"">" & vbNewLine _
        & "			<tr>" & vbNewLine _
        & "				<td><font face=""Verdana"" size=""2"">Text1:</font></td>" & vbNewLine _
        & "				<td><font face=""Verdana"">" & vbNewLine _
        & "		        <input name=""text1"" type=""text"" size=""26""></font></td>" & vbNewLine _
        & "			</tr>" & vbNewLine _
        & "</table>" & vbNewLine
        AxHTMLed1.InsertAtCursor(s, 2)
    End Sub

    Private Sub CheckBoxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxButton.Click
        Dim s As String = ""
        ' A checkbox sends its value "ON" only when it is checked.
        s = "<table border=""0"">" & vbNewLine _
        & "   		<tr>" & vbNewLine _
        & "				<td><font face=""Verdana"" size=""2"">Check1:</font></td>" & vbNewLine _
        & "				<td><font face=""Verdana"" size=""2"">" & vbNewLine _
        & "				<input type=""checkbox"" name=""Check1"" value=""ON""></font></td>" & vbNewLine _
        & "			</tr>" & vbNewLine _
        & "</table>" & vbNewLine
        AxHTMLed1.InsertAtCursor(s, 2)
    End Sub

    Private Sub OptionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionButton.Click
        Dim s As String = ""
        ' Every insertion uses the name Option1. Radio buttons sharing a name form one group in
        ' which only one can be selected at a time.
        s = "<table border=""0"">" & vbNewLine _
        & "   		<tr>" & vbNewLine _
        & "				<td><font face=""Verdana"" size=""2"">Option1:</font></td>" & vbNewLine _
        & "				<td><font face=""Verdana"" size=""2"">" & vbNewLine _
        & "				<input type=""radio"" name=""Option1"" value=""V1""></font></td>" & vbNewLine _
        & "			</tr>" & vbNewLine _
        & "</table>" & vbNewLine
        AxHTMLed1.InsertAtCursor(s, 2)
    End Sub

    Private Sub DropDownButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDownButton.Click
        Dim s As String = ""
        ' With size="1" the select renders as a drop-down list, and it starts with a single
        ' option, Select1.
        s = " 		<table border=""0"">" & vbNewLine _
        & "			<tr>" & vbNewLine _
        & "				<td><font face=""Verdana"" size=""2"">Select1:</font></td>" & vbNewLine _
        & "				<td><select size=""1"" name=""Drop1"">" & vbNewLine _
        & "				<option>Select1</option>" & vbNewLine _
        & "				</select></td>" & vbNewLine _
        & "			</tr>" & vbNewLine _
        & "		</table>" & vbNewLine

        AxHTMLed1.InsertAtCursor(s, 2)
    End Sub

    Private Sub GroupBoxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBoxButton.Click
        Dim s As String = ""
        ' The &nbsp; gives the fieldset some body content, so the group box still appears when
        ' nothing has been placed inside it yet.
        s = "<fieldset style=""padding: 2""><legend>Group box</legend>&nbsp;</fieldset>" & vbNewLine
        AxHTMLed1.InsertAtCursor(s, 2)
    End Sub
#End Region

#Region "Menu buttons"
    Public Sub GoCut()
        ' Menu-driven cut does nothing unless the editor has focus, so it cannot act on a document
        ' the user is not working in.
        If AxHTMLed1.Focused Then
            AxHTMLed1.cut_document()
        End If
    End Sub
    Public Sub GoCopy()
        ' Copy is guarded by the same focus check.
        If AxHTMLed1.Focused Then
            AxHTMLed1.copy_document()
        End If
    End Sub
    Public Sub GoPaste()
        ' Paste is guarded by the same focus check, so text never lands in an unfocused editor.
        If AxHTMLed1.Focused Then
            AxHTMLed1.paste_document()
        End If
    End Sub
#End Region

#Region "Setting types"
    Private Sub GetPageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetPageButton.Click
        ' MdiParent is assigned before Show so the default instance opens as a child of MDIMain.
        ' TextBoxType is set after the window is shown and brought to the front.
        GetConfirmationPage.MdiParent = MDIMain
        GetConfirmationPage.Show()
        GetConfirmationPage.BringToFront()
        GetConfirmationPage.TextBoxType.Text = "FORM_CONFIRMATION"
    End Sub
    Public Sub GoExtraButton(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Lets code outside this class run the ExtraButton click handling, passing sender and
        ' event arguments through unchanged.
        Call ExtraButton_Click(sender, e)
    End Sub
#End Region
End Class
