' Keeps the six Sh amount boxes in step with their plain companions, and limits typing in the Min,
' Max, Free and handling-fee boxes. Each Sh…P box drops its "$" and "%" marks on focus so the bare
' number can be edited. On leave, the bare text is copied to the same-numbered box without the P
' and, if numeric, the P box is redrawn as currency or percent according to RangeCostLabel.
' ShRange1_Click sets that label and reruns all six leave handlers after a mode switch. Every
' KeyPress handler uses one filter that lets through only digits, comma, period and backspace.
Imports System
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class GeneralInformation

    ''' <summary>
    ''' Removing the marks on entry lets the user edit "1,234.50" rather than "$1,234.50" under
    ''' en-US. The grouping comma added by FormatCurrency stays.
    ''' </summary>
    Private Sub Sh0TableBoxTextBoxP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh0TableBoxTextBoxP.GotFocus
        Sh0TableBoxTextBoxP.Text = Replace(Sh0TableBoxTextBoxP.Text, "$", "")
        Sh0TableBoxTextBoxP.Text = Replace(Sh0TableBoxTextBoxP.Text, "%", "")
    End Sub

    ''' <summary>
    ''' ShRange1_Click also calls this directly, so the box may never have had focus. Stripping
    ''' again here removes marks the GotFocus step never saw.
    ''' </summary>
    Private Sub Sh0TableBoxTextBoxP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh0TableBoxTextBoxP.LostFocus
        Sh0TableBoxTextBoxP.Text = Replace(Sh0TableBoxTextBoxP.Text, "$", "")
        Sh0TableBoxTextBoxP.Text = Replace(Sh0TableBoxTextBoxP.Text, "%", "")
        ' The companion box gets the text before the numeric check. Empty or non-numeric input
        ' therefore still reaches it, untrimmed and with any grouping commas.
        Sh0TableBoxTextBox.Text = Sh0TableBoxTextBoxP.Text
        ' Only this Sh0 handler pumps pending window messages before formatting. The other five go
        ' straight to the numeric check.
        Application.DoEvents()
        ' Empty or non-numeric text is left bare.
        If Not IsNumeric(Trim(Sh0TableBoxTextBoxP.Text)) Then Exit Sub
        ' Any label wording other than these two exact strings leaves the bare text in place.
        If RangeCostLabel.Text = "Cost $" Then
            ' FormatCurrency uses the current culture's symbol and grouping, e.g. "1234.5" shows
            ' as "$1,234.50" under en-US, while only "$" is stripped on the way back.
            Sh0TableBoxTextBoxP.Text = FormatCurrency(Trim(Sh0TableBoxTextBoxP.Text), 2)
        ElseIf RangeCostLabel.Text = "Cost %" Then
            ' Example: "12.5" becomes "12.50%". Under en-US, "1500" becomes "1,500.00%", because
            ' FormatNumber groups digits by default.
            Sh0TableBoxTextBoxP.Text = FormatNumber(Trim(Sh0TableBoxTextBoxP.Text), 2) & "%"
        End If
    End Sub

    ''' <summary>
    ''' This is the same entry step as the Sh0 box: both marks go, so the value is edited as a plain
    ''' number.
    ''' </summary>
    Private Sub Sh1TableBoxTextBoxP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh1TableBoxTextBoxP.GotFocus
        Sh1TableBoxTextBoxP.Text = Replace(Sh1TableBoxTextBoxP.Text, "$", "")
        Sh1TableBoxTextBoxP.Text = Replace(Sh1TableBoxTextBoxP.Text, "%", "")
    End Sub

    Private Sub Sh1TableBoxTextBoxP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh1TableBoxTextBoxP.LostFocus
        Sh1TableBoxTextBoxP.Text = Replace(Sh1TableBoxTextBoxP.Text, "$", "")
        Sh1TableBoxTextBoxP.Text = Replace(Sh1TableBoxTextBoxP.Text, "%", "")
        ' The text is copied before validation, as in the Sh0 handler, but no DoEvents call comes
        ' first.
        Sh1TableBoxTextBox.Text = Sh1TableBoxTextBoxP.Text
        If Not IsNumeric(Trim(Sh1TableBoxTextBoxP.Text)) Then Exit Sub
        If RangeCostLabel.Text = "Cost $" Then
            ' Example: "7" shows as "$7.00" under en-US. A later switch to percent strips the "$"
            ' and redraws the value as "7.00%".
            Sh1TableBoxTextBoxP.Text = FormatCurrency(Trim(Sh1TableBoxTextBoxP.Text), 2)
        ElseIf RangeCostLabel.Text = "Cost %" Then
            Sh1TableBoxTextBoxP.Text = FormatNumber(Trim(Sh1TableBoxTextBoxP.Text), 2) & "%"
        End If
    End Sub

    Private Sub Sh2TableBoxTextBoxP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh2TableBoxTextBoxP.GotFocus
        Sh2TableBoxTextBoxP.Text = Replace(Sh2TableBoxTextBoxP.Text, "$", "")
        Sh2TableBoxTextBoxP.Text = Replace(Sh2TableBoxTextBoxP.Text, "%", "")
    End Sub

    ''' <summary>
    ''' A mode switch can reach here through ShRange1_Click while another control holds focus, so
    ''' both marks are stripped before copying.
    ''' </summary>
    Private Sub Sh2TableBoxTextBoxP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh2TableBoxTextBoxP.LostFocus
        Sh2TableBoxTextBoxP.Text = Replace(Sh2TableBoxTextBoxP.Text, "$", "")
        Sh2TableBoxTextBoxP.Text = Replace(Sh2TableBoxTextBoxP.Text, "%", "")
        Sh2TableBoxTextBox.Text = Sh2TableBoxTextBoxP.Text
        ' Trim applies only to the check and the formatting; the companion box already holds the
        ' untrimmed text.
        If Not IsNumeric(Trim(Sh2TableBoxTextBoxP.Text)) Then Exit Sub
        If RangeCostLabel.Text = "Cost $" Then
            Sh2TableBoxTextBoxP.Text = FormatCurrency(Trim(Sh2TableBoxTextBoxP.Text), 2)
        ElseIf RangeCostLabel.Text = "Cost %" Then
            Sh2TableBoxTextBoxP.Text = FormatNumber(Trim(Sh2TableBoxTextBoxP.Text), 2) & "%"
        End If
    End Sub

    Private Sub Sh3TableBoxTextBoxP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh3TableBoxTextBoxP.GotFocus
        Sh3TableBoxTextBoxP.Text = Replace(Sh3TableBoxTextBoxP.Text, "$", "")
        Sh3TableBoxTextBoxP.Text = Replace(Sh3TableBoxTextBoxP.Text, "%", "")
    End Sub

    ''' <summary>
    ''' Leaving this box both feeds Sh3TableBoxTextBox and redraws the P box, so the companion never
    ''' sees the "$" or "%" added below.
    ''' </summary>
    Private Sub Sh3TableBoxTextBoxP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh3TableBoxTextBoxP.LostFocus
        Sh3TableBoxTextBoxP.Text = Replace(Sh3TableBoxTextBoxP.Text, "$", "")
        Sh3TableBoxTextBoxP.Text = Replace(Sh3TableBoxTextBoxP.Text, "%", "")
        Sh3TableBoxTextBox.Text = Sh3TableBoxTextBoxP.Text
        If Not IsNumeric(Trim(Sh3TableBoxTextBoxP.Text)) Then Exit Sub
        ' The label reads "Cost $" whenever ShRangeType's text is 0 or anything Val reads as 0,
        ' because ShRangeType_TextChanged sets the label from it.
        If RangeCostLabel.Text = "Cost $" Then
            Sh3TableBoxTextBoxP.Text = FormatCurrency(Trim(Sh3TableBoxTextBoxP.Text), 2)
        ElseIf RangeCostLabel.Text = "Cost %" Then
            Sh3TableBoxTextBoxP.Text = FormatNumber(Trim(Sh3TableBoxTextBoxP.Text), 2) & "%"
        End If
    End Sub

    Private Sub Sh4TableBoxTextBoxP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh4TableBoxTextBoxP.GotFocus
        Sh4TableBoxTextBoxP.Text = Replace(Sh4TableBoxTextBoxP.Text, "$", "")
        Sh4TableBoxTextBoxP.Text = Replace(Sh4TableBoxTextBoxP.Text, "%", "")
    End Sub

    ''' <summary>
    ''' Stripping both marks first means a value shown in the other mode, e.g. "$3.00", is reread as
    ''' "3.00" before being redrawn.
    ''' </summary>
    Private Sub Sh4TableBoxTextBoxP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh4TableBoxTextBoxP.LostFocus
        Sh4TableBoxTextBoxP.Text = Replace(Sh4TableBoxTextBoxP.Text, "$", "")
        Sh4TableBoxTextBoxP.Text = Replace(Sh4TableBoxTextBoxP.Text, "%", "")
        Sh4TableBoxTextBox.Text = Sh4TableBoxTextBoxP.Text
        If Not IsNumeric(Trim(Sh4TableBoxTextBoxP.Text)) Then Exit Sub
        If RangeCostLabel.Text = "Cost $" Then
            Sh4TableBoxTextBoxP.Text = FormatCurrency(Trim(Sh4TableBoxTextBoxP.Text), 2)
        ElseIf RangeCostLabel.Text = "Cost %" Then
            ' In percent mode the number keeps two decimals and gains a trailing "%". Example:
            ' "0.5" becomes "0.50%".
            Sh4TableBoxTextBoxP.Text = FormatNumber(Trim(Sh4TableBoxTextBoxP.Text), 2) & "%"
        End If
    End Sub

    Private Sub Sh5TableBoxTextBoxP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh5TableBoxTextBoxP.GotFocus
        Sh5TableBoxTextBoxP.Text = Replace(Sh5TableBoxTextBoxP.Text, "$", "")
        Sh5TableBoxTextBoxP.Text = Replace(Sh5TableBoxTextBoxP.Text, "%", "")
    End Sub

    ''' <summary>
    ''' This is the last of the six Sh handlers that ShRange1_Click reruns in sequence after a mode
    ''' change.
    ''' </summary>
    Private Sub Sh5TableBoxTextBoxP_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sh5TableBoxTextBoxP.LostFocus
        Sh5TableBoxTextBoxP.Text = Replace(Sh5TableBoxTextBoxP.Text, "$", "")
        Sh5TableBoxTextBoxP.Text = Replace(Sh5TableBoxTextBoxP.Text, "%", "")
        Sh5TableBoxTextBox.Text = Sh5TableBoxTextBoxP.Text
        ' Non-numeric text such as "abc" exits here, so the P box and its companion both keep
        ' "abc".
        If Not IsNumeric(Trim(Sh5TableBoxTextBoxP.Text)) Then Exit Sub
        If RangeCostLabel.Text = "Cost $" Then
            Sh5TableBoxTextBoxP.Text = FormatCurrency(Trim(Sh5TableBoxTextBoxP.Text), 2)
        ElseIf RangeCostLabel.Text = "Cost %" Then
            Sh5TableBoxTextBoxP.Text = FormatNumber(Trim(Sh5TableBoxTextBoxP.Text), 2) & "%"
        End If
    End Sub

    ''' <summary>
    ''' This filter is shared by all the Min, Max, Free and handling-fee boxes below. The first pair
    ''' of tests just means "not a comma", so a key passes only if it is a comma, a digit, a period
    ''' or backspace (code 8).
    ''' </summary>
    Private Sub Min0MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Min0MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        ' Example: "a" (97) is not the comma's 44, lies outside "0"–"9" (48–57), is not "." (46)
        ' and is not 8, so it is cleared. "5" (53) passes.
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            ' Assigning an empty string to the Char property converts to a null character in place
            ' of the typed one.
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' The minus sign is rejected, so negative values cannot be typed. Repeated separators are not
    ''' rejected, so "1..2" can be entered.
    ''' </summary>
    Private Sub Min1MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Min1MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Delete and the arrow keys raise no KeyPress, so they keep working although they are not in
    ''' the allowed list.
    ''' </summary>
    Private Sub Min2MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Min2MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' A space (32) falls below the comma and outside the digits, so it is cleared too.
    ''' </summary>
    Private Sub Min3MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Min3MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Only keystrokes are checked. Text set from code or pasted through the context menu does not
    ''' pass through this filter.
    ''' </summary>
    Private Sub Min4MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Min4MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the six Min boxes and is filtered exactly like Min0 through Min4.
    ''' </summary>
    Private Sub Min5MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Min5MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' The Max boxes accept the same characters as the Min boxes.
    ''' </summary>
    Private Sub Max0MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Max0MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Control characters other than backspace, such as Enter (13) or Tab (9), are cleared here as
    ''' well.
    ''' </summary>
    Private Sub Max1MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Max1MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Grouping commas are allowed on input, so "1,000" can be typed as well as "1000".
    ''' </summary>
    Private Sub Max2MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Max2MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Whatever code-page value Asc returns for a non-digit outside comma, period and backspace,
    ''' the key is rejected.
    ''' </summary>
    Private Sub Max3MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Max3MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' The filter allows no currency or percent sign in this box.
    ''' </summary>
    Private Sub Max4MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Max4MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the six Max boxes, filtered the same way as the others.
    ''' </summary>
    Private Sub Max5MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Max5MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' The Free boxes use the same filter, so only digits and the two separators can be typed.
    ''' </summary>
    Private Sub Free0MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Free0MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' No length or range limit is applied here, only the allowed characters.
    ''' </summary>
    Private Sub Free1MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Free1MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' The filter checks one key at a time and never the text already in the box.
    ''' </summary>
    Private Sub Free2MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Free2MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Backspace passes so typed digits can be removed.
    ''' </summary>
    Private Sub Free3MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Free3MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' A period is accepted wherever it is typed, even as the first character.
    ''' </summary>
    Private Sub Free4MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Free4MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the six Free boxes.
    ''' </summary>
    Private Sub Free5MethodTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Free5MethodTextBox.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' The handling-fee boxes run from 0 to 4, five in all, one fewer than the Min, Max and Free
    ''' sets.
    ''' </summary>
    Private Sub HandlingFeeTextBox0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HandlingFeeTextBox0.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' The handling-fee boxes use the same filter as the other amount boxes.
    ''' </summary>
    Private Sub HandlingFeeTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HandlingFeeTextBox1.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Letters and symbols are cleared here just as in the Min boxes.
    ''' </summary>
    Private Sub HandlingFeeTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HandlingFeeTextBox2.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' This box accepts digits, comma, period and backspace only.
    ''' </summary>
    Private Sub HandlingFeeTextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HandlingFeeTextBox3.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' This is the last handling-fee box, filtered like the other four.
    ''' </summary>
    Private Sub HandlingFeeTextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HandlingFeeTextBox4.KeyPress
        Dim nWrd As Int16
        nWrd = Asc(e.KeyChar)
        If ((nWrd < Asc(",")) Or _
              (nWrd > Asc(","))) And _
              ((nWrd < Asc("0")) Or (nWrd > Asc("9"))) And _
              (nWrd <> Asc(".")) And (nWrd <> 8) Then
            e.KeyChar = ""
        End If
    End Sub

End Class
