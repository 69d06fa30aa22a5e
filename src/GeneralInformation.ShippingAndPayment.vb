' Handles the shipping-rate, PayPal, payment-option and discount controls of the general
' information form. Key-press filters limit the rate boxes to numeric entry. Leaving any of the
' range upper-bound boxes reruns SetShippingRangePrice, which rebuilds the whole chain of range
' starts. Payment options live in txtPayment as one caret-terminated string: add, move up and move
' down rewrite that string and call LoadList to refill OptionsList, while delete edits the list
' first and rebuilds the string from it. On the discount toolbar, TextBoxNew holds "True" while a
' newly added record is unsaved, which blocks delete, print and a second add until SaveDiscounts
' commits it and advances the next-ID counters.
Imports System.Data.OleDb

Imports ICSharpCode.SharpZipLib.Zip

Imports System.Net.Mail
Imports rmpSCS
Imports System.Windows.Forms

Partial Public Class GeneralInformation
    Inherits System.Windows.Forms.Form

#Region "Shipping"

    ''' <summary>
    ''' Lets through only comma (44), digits (48 to 57), period (46) and backspace (8). The first
    ''' test is just "not a comma". Any other key, such as "a" (97) or "$" (36), fails every
    ''' exception, so KeyChar becomes Chr(0) and no character is inserted.
    ''' </summary>
    Private Sub HandlingFeeTextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HandlingFeeTextBox5.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same numeric filter as HandlingFeeTextBox5: comma, digits, period and backspace
    ''' only.
    ''' </summary>
    Private Sub HandlingFeeTextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HandlingFeeTextBox6.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Gives the rate table boxes the same filter. "$" cannot be typed, so the "$" that
    ''' SetShippingRangePrice strips only comes from values that FormatCurrency writes into these
    ''' boxes.
    ''' </summary>
    Private Sub Sh0TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh0TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh1TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh1TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh2TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh2TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh3TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh3TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh4TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh4TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh5TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh5TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' The P-suffixed rate boxes get the same character filter as their unsuffixed partners.
    ''' </summary>
    Private Sub Sh0TableBoxTextBoxP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh0TableBoxTextBoxP.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh1TableBoxTextBoxP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh1TableBoxTextBoxP.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh2TableBoxTextBoxP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh2TableBoxTextBoxP.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh3TableBoxTextBoxP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh3TableBoxTextBoxP.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh4TableBoxTextBoxP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh4TableBoxTextBoxP.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub Sh5TableBoxTextBoxP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh5TableBoxTextBoxP.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Sh6 to Sh10 are the range upper bounds read by SetShippingRangePrice. This filter controls
    ''' what the user can type, but the method may later overwrite the text with a formatted
    ''' currency value.
    ''' </summary>
    Private Sub Sh6TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh6TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If

    End Sub
    Private Sub Sh7TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh7TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If

    End Sub
    Private Sub Sh8TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh8TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If

    End Sub
    Private Sub Sh9TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh9TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If

    End Sub
    Private Sub Sh10TableBoxTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sh10TableBoxTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If

    End Sub
    ''' <summary>
    ''' Drops every typed character, so ShTableStart6 cannot be changed by typing.
    ''' </summary>
    Private Sub ShTableStart6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ShTableStart6.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Blocks typing in the shipping combo box, so a value can only be picked from its list.
    ''' </summary>
    Private Sub ComboBoxShipping_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxShipping.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Each upper-bound box recomputes the entire chain, not just its own range, because changing
    ''' one end moves every later start.
    ''' </summary>
    Private Sub Sh6TableBoxTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Sh6TableBoxTextBox.Validating
        SetShippingRangePrice()
    End Sub
    Private Sub Sh7TableBoxTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Sh7TableBoxTextBox.Validating
        SetShippingRangePrice()
    End Sub
    Private Sub Sh8TableBoxTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Sh8TableBoxTextBox.Validating
        SetShippingRangePrice()
    End Sub
    Private Sub Sh9TableBoxTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Sh9TableBoxTextBox.Validating
        SetShippingRangePrice()
    End Sub
    Private Sub Sh10TableBoxTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Sh10TableBoxTextBox.Validating
        SetShippingRangePrice()
    End Sub
    ''' <summary>
    ''' Builds consecutive shipping ranges: each start is one cent above the previous upper bound,
    ''' and each upper bound is raised when it is not above its start. Example: Sh6 "0" becomes 1,
    ''' Start1 = $1.01; Sh7 "1" (&lt;= 1.01) becomes $2.00, Start2 = $2.01, and so on. Val reads
    ''' only leading digits and a period, and returns 0 for empty text. That is why "$" is stripped
    ''' first and why GroupDigits is False: "$1,234.00" would read back as 1. The "$" stripping
    ''' assumes FormatCurrency produces a "$" symbol.
    ''' </summary>
    Sub SetShippingRangePrice()
        If Val(Replace(Sh6TableBoxTextBox.Text, "$", "")) <= 0 Then
            ' An empty, zero or negative first bound is forced to 1, so the first range always
            ' starts at 1.01 or above.
            Sh6TableBoxTextBox.Text = 1
        End If
        ShTableStart1.Text = FormatCurrency(Val(Replace(Sh6TableBoxTextBox.Text, "$", "")) + 0.01, GroupDigits:=TriState.False)
        ' Equal counts as invalid: an upper bound must be strictly above its start, so it is
        ' pushed to start + 0.99.
        If Val(Replace(Sh7TableBoxTextBox.Text, "$", "")) <= Val(Replace(ShTableStart1.Text, "$", "")) Then
            Sh7TableBoxTextBox.Text = FormatCurrency(Val(Replace(ShTableStart1.Text, "$", "")) + 0.99, GroupDigits:=TriState.False)
        End If
        ShTableStart2.Text = FormatCurrency(Val(Replace(Sh7TableBoxTextBox.Text, "$", "")) + 0.01, GroupDigits:=TriState.False)
        If Val(Replace(Sh8TableBoxTextBox.Text, "$", "")) <= Val(Replace(ShTableStart2.Text, "$", "")) Then
            Sh8TableBoxTextBox.Text = FormatCurrency(Val(Replace(ShTableStart2.Text, "$", "")) + 0.99, GroupDigits:=TriState.False)
        End If
        ShTableStart3.Text = FormatCurrency(Val(Replace(Sh8TableBoxTextBox.Text, "$", "")) + 0.01, GroupDigits:=TriState.False)
        If Val(Replace(Sh9TableBoxTextBox.Text, "$", "")) <= Val(Replace(ShTableStart3.Text, "$", "")) Then
            Sh9TableBoxTextBox.Text = FormatCurrency(Val(Replace(ShTableStart3.Text, "$", "")) + 0.99, GroupDigits:=TriState.False)
        End If
        ShTableStart4.Text = FormatCurrency(Val(Replace(Sh9TableBoxTextBox.Text, "$", "")) + 0.01, GroupDigits:=TriState.False)
        If Val(Replace(Sh10TableBoxTextBox.Text, "$", "")) <= Val(Replace(ShTableStart4.Text, "$", "")) Then
            Sh10TableBoxTextBox.Text = FormatCurrency(Val(Replace(ShTableStart4.Text, "$", "")) + 0.99, GroupDigits:=TriState.False)
        End If
        ' Start5 follows Sh10, the last upper bound handled here, so it is the final start this
        ' method sets.
        ShTableStart5.Text = FormatCurrency(Val(Replace(Sh10TableBoxTextBox.Text, "$", "")) + 0.01, GroupDigits:=TriState.False)

    End Sub
#End Region
#Region "Shipping and Payment"

#End Region
#Region "PayPal"

    Private Sub PayPalCurrencyTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PayPalCurrencyTextBox.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Enabling PayPal turns on the basket and checkout choices. The group-name fields and page
    ''' buttons are enabled only when checkout is the selected option. Turning PayPal off disables
    ''' the group box and the three options but leaves the name fields and buttons as they were.
    ''' </summary>
    Private Sub EnablePayPalCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnablePayPalCheckBox.CheckedChanged

        If EnablePayPalCheckBox.Checked = True Then
            GroupBox8.Enabled = True
            optScSbasket.Enabled = True
            optPayPalbasket.Enabled = True
            optPayPalCheckout.Enabled = True
            If optPayPalCheckout.Checked = True Then
                GroupName1Label.Enabled = True
                GroupName1TextBox.Enabled = True
                GroupName2Label.Enabled = True
                GroupName2TextBox.Enabled = True
                GetPageButton1.Enabled = True
                GroupName3Label.Enabled = True
                GroupName3TextBox.Enabled = True
                GetPageButton2.Enabled = True
            Else
                GroupName1Label.Enabled = False
                GroupName1TextBox.Enabled = False
                GroupName2Label.Enabled = False
                GroupName2TextBox.Enabled = False
                GetPageButton1.Enabled = False
                GroupName3Label.Enabled = False
                GroupName3TextBox.Enabled = False
                GetPageButton2.Enabled = False
            End If
        Else
            GroupBox8.Enabled = False
            optScSbasket.Enabled = False
            optPayPalbasket.Enabled = False
            optPayPalCheckout.Enabled = False
        End If
    End Sub
    Private Sub GroupName1TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupName1TextBox.LostFocus
        If GroupName1TextBox.Text <> "" And InStr(LCase(GroupName1TextBox.Text), ("https")) = 0 Then
            MsgBox("Invalid URL!" & vbCrLf & vbCrLf & _
                "You must use https address to display the logo on a secure server" & vbCrLf & "Leave blank, if you do not have that option on your server")
            GroupName1TextBox.Focus()
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Puts the new option in front of the stored string, e.g. "Visa" with "Cash^" gives
    ''' "Visa^Cash^". Blank or whitespace-only input is ignored, and LoadList refreshes the list box
    ''' from the new string.
    ''' </summary>
    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        'add option

        Try
            Dim mString As String = ""
            If Trim(txtAddOption.Text) = "" Then Exit Sub
            mString = Trim(txtAddOption.Text) & "^" & txtPayment.Text
            txtPayment.Text = mString
            LoadList()
            txtAddOption.Text = ""

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Refills OptionsList from txtPayment, treating each "^" as the end of one entry. "Visa^Cash^"
    ''' yields Visa and Cash, but in "Visa^Cash" the trailing "Cash" has no caret and is never
    ''' listed. Empty text leaves the list cleared.
    ''' </summary>
    Public Sub LoadList()

        Try
            Dim mPos As Integer = 0
            Dim mPosX As Integer = 0
            Dim mString As String = ""
            Dim vValue As String = ""
            OptionsList.Items.Clear()

            If txtPayment.Text <> "" Then
                mString = txtPayment.Text
                ' The loop ends once no caret is left, so the string must keep the
                ' caret-terminated form that every writer in this form produces.
                Do While InStr(1, mString, "^") > 0
                    'get position
                    mPos = InStr(1, mString, "^")
                    If mPos > 0 Then
                        vValue = Mid(mString, 1, mPos - 1)
                        ' All of the remaining text is kept for the next pass.
                        mString = Mid(mString, mPos + 1)
                        mPosX = mPosX + 1
                    End If

                    'listbox
                    OptionsList.Items.Add(vValue)

                Loop
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the selected entry, then rebuilds txtPayment from the list with a caret after each
    ''' item. The list is already current, so LoadList is not needed.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        'delete option
        Try
            Dim mString As String = ""
            Dim i As Integer
            ' Captured before removal so selection can move to the item above. When nothing is
            ' selected, c is -2 and no item is removed.
            Dim c As Integer = OptionsList.SelectedIndex - 1

            If OptionsList.Items.Count = 0 Then Exit Sub
            If OptionsList.SelectedIndex <> -1 Then OptionsList.Items.RemoveAt(OptionsList.SelectedIndex)
            mString = ""
            For i = 0 To OptionsList.Items.Count - 1
                mString = mString & OptionsList.Items(i) & "^"
            Next
            txtPayment.Text = mString
            ' Deleting index 3 reselects index 2, but deleting index 0 or 1 gives c < 1, so the
            ' first item is selected when one remains.
            If c < 1 Then
                If OptionsList.Items.Count > 0 Then OptionsList.SelectedIndex = 0
            Else
                OptionsList.SelectedIndex = c
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Swaps the selected option with the one above it by rewriting txtPayment, reloading the list
    ''' and selecting the moved item. Example: A, B, C with B selected gives s1 = A, s2 = B, string
    ''' "B^A^C^", and selection index 0.
    ''' </summary>
    Private Sub ButtonUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUp.Click
        'up option
        Try
            Dim s1, s2, mstring As String
            Dim s3, i As Integer

            If OptionsList.Items.Count = 0 Then Exit Sub
            s2 = ""
            s1 = ""
            mstring = ""

            s3 = OptionsList.SelectedIndex - 1
            txtAddOption.Text = ""
            ' Leaves when the first item is selected (index 0 - 1) or nothing is selected (-1 -
            ' 1). Either way, the index above would be out of range.
            If OptionsList.SelectedIndex - 1 < 0 Then Exit Sub
            s1 = OptionsList.Items(OptionsList.SelectedIndex - 1)
            s2 = OptionsList.Items(OptionsList.SelectedIndex)

            For i = 0 To OptionsList.Items.Count - 1
                ' Items are swapped by comparing values, not positions, so every list entry equal
                ' to s1 or s2 is exchanged.
                If s1 = OptionsList.Items(i) Then
                    mstring = mstring & s2 & "^"
                ElseIf s2 = OptionsList.Items(i) Then
                    mstring = mstring & s1 & "^"
                Else
                    mstring = mstring & OptionsList.Items(i) & "^"
                End If
            Next

            txtPayment.Text = mstring
            mstring = Trim(mstring)
            LoadList()
            ' LoadList cleared and refilled the list, so the selection must be set again after the
            ' reload.
            OptionsList.SelectedIndex = s3

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of ButtonUp: swaps the selected option with the one below. Example: A, B, C with B
    ''' (index 1) selected gives "A^C^B^", and selection moves to index 2.
    ''' </summary>
    Private Sub ButtonDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDown.Click
        'down option
        Try
            Dim s1, s2, mstring As String
            Dim s3, i As Integer

            If OptionsList.Items.Count = 0 Then Exit Sub
            s2 = ""
            s1 = ""
            mstring = ""

            s3 = OptionsList.SelectedIndex + 1
            txtAddOption.Text = ""
            ' Selected index + 2 exceeds Count only for the last item, e.g. index 2 of 3 gives 4 >
            ' 3, so there is nothing below to swap with.
            If OptionsList.SelectedIndex + 2 > OptionsList.Items.Count Then Exit Sub
            s1 = OptionsList.Items(OptionsList.SelectedIndex + 1)
            s2 = OptionsList.Items(OptionsList.SelectedIndex)

            For i = 0 To OptionsList.Items.Count - 1
                If s2 = OptionsList.Items(i) Then
                    mstring = mstring & s1 & "^"
                ElseIf s1 = OptionsList.Items(i) Then
                    mstring = mstring & s2 & "^"
                Else
                    mstring = mstring & OptionsList.Items(i) & "^"
                End If
            Next

            txtPayment.Text = mstring
            mstring = Trim(mstring)
            LoadList()
            OptionsList.SelectedIndex = s3

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Refuses while a new record is unsaved or the table is empty. After a yes answer, the prompt
    ''' language following vLanguage, the row is removed through the navigator and pushed to the
    ''' database.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Dim answer As Object, vDiscount As String = ""
        If TextBoxNew.Text = "True" Or DiscountsBindingSource.Count = 0 Then Exit Sub
        Try
            vDiscount = DiscountsBindingSource.Current("Name")
            If vLanguage = "Portuguese" Then
                answer = MsgBox("Tem certeza de que deseja excluir (" & vDiscount & ") ?", vbQuestion + vbYesNo)
                If answer <> vbYes Then Exit Sub
            Else
                answer = MsgBox("Are you sure you want to delete (" & vDiscount & ") ?", vbQuestion + vbYesNo)
                If answer <> vbYes Then Exit Sub
            End If

            DiscountsBindingNavigator.DeleteItem.PerformClick()
            ' Validate and EndEdit commit pending edits to the binding source before UpdateAll
            ' writes every changed table in DemoStore6DataSet.
            Validate()
            DiscountsBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DemoStore6DataSet)
            ' Processes pending window messages before the delete sound is played.
            Application.DoEvents()
            Sound.PlayWaveFile(vAppPath & "\Sounds\Delete.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The toolbar Save button reuses the ButtonApplyl_Click handler instead of calling
    ''' SaveDiscounts directly.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        ButtonApplyl_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Commits edits and writes the dataset. Only when the record was new are the counters
    ''' advanced: vNextDiscountID every time, plus vNextDiscount or vNextCoupon depending on
    ''' TypeTextBox.
    ''' </summary>
    Sub SaveDiscounts()
        Try
            Validate()
            DiscountsBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DemoStore6DataSet)
            ' If UpdateAll throws, the catch skips this block, so the counters do not move and
            ' TextBoxNew stays "True".
            If TextBoxNew.Text = "True" Then
                vNextDiscountID = vNextDiscountID + 1
                If TypeTextBox.Text = "Discount" Then
                    vNextDiscount = vNextDiscount + 1
                End If
                If TypeTextBox.Text = "Coupon" Then
                    vNextCoupon = vNextCoupon + 1
                End If
                ' Clearing the flag here ensures a second save of the same record does not advance
                ' the counters again.
                TextBoxNew.Text = "False"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub _Toolbar1_Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        ' Printing is skipped while a new record is pending or when there are no discounts.
        If TextBoxNew.Text = "True" Or DiscountsBindingSource.Count = 0 Then Exit Sub
        PrintDataGridView.Print_DataGridView(DiscountsDataGridView)
    End Sub
    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripButton.ButtonClick
        ' Clicking the main part of the split button opens its drop-down, so both parts lead to
        ' the same menu.
        NewToolStripButton.ShowDropDown()
    End Sub
    ''' <summary>
    ''' Starts a new discount. The guard stops a second pending record, and the flag is set before
    ''' AddNew so other handlers see the record as new.
    ''' </summary>
    Private Sub AddNewPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewPageToolStripMenuItem.Click
        If TextBoxNew.Text = "True" Then Exit Sub

        ComboBoxSort.Text = "Discounts"
        TextBoxNew.Text = "True"
        DiscountsBindingNavigator.AddNewItem.PerformClick()

        ' Opens the Discount editor as an MDI child of MDIMain and processes pending messages
        ' before the fields are filled.
        Discount.MdiParent = MDIMain
        Discount.Show()
        Discount.BringToFront()
        Application.DoEvents()
        TypeTextBox.Text = "Discount"
        ' IDs come from counters that SaveDiscounts advances, so they stay unchanged here. With
        ' vNextDiscount = 7, IDTextBox becomes "D7" and the caption "Discount - D7".
        DiscountIDTextBox.Text = vNextDiscountID
        IDTextBox.Text = "D" & vNextDiscount
        Discount.Text = "Discount - D" & vNextDiscount
        CheckOutCheckBox.Checked = False
        ' Passes the new-record flag to the Discount form's TextBoxNew before focusing its
        ' quantity box.
        Discount.TextBoxNew.Text = TextBoxNew.Text
        Discount.QtyTextBox.Focus()

    End Sub


End Class
