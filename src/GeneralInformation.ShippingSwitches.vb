' Holds the form's shipping switches: which extra method tabs and name boxes can be used, and
' whether the Sh range amounts count as dollars or percent. ShRangeType's text, the two ShRange
' options and RangeCostLabel drive one another. The amount handlers read that label when redrawing
' the six Sh boxes.
Imports System
Imports System.Data.SqlClient
Imports System.Math
Imports System.io

Partial Public Class GeneralInformation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checkboxes 2 to 5 map in order to TabPage9 through TabPage12. Each tab and its method name
    ''' box are switched on or off together.
    ''' </summary>
    Sub EnableMethodsCheckBox()
        If Enable2MethodCheckBox.Checked = True Then
            TabPage9.Enabled = True
            Method2NameTextBox.Enabled = True
        Else
            TabPage9.Enabled = False
            Method2NameTextBox.Enabled = False
        End If
        If Enable3MethodCheckBox.Checked = True Then
            TabPage10.Enabled = True
            Method3NameTextBox.Enabled = True
        Else
            TabPage10.Enabled = False
            Method3NameTextBox.Enabled = False
        End If
        If Enable4MethodCheckBox.Checked = True Then
            TabPage11.Enabled = True
            Method4NameTextBox.Enabled = True
        Else
            TabPage11.Enabled = False
            Method4NameTextBox.Enabled = False
        End If
        If Enable5MethodCheckBox.Checked = True Then
            TabPage12.Enabled = True
            Method5NameTextBox.Enabled = True
        Else
            TabPage12.Enabled = False
            Method5NameTextBox.Enabled = False
        End If
    End Sub

    Private Sub ShRangeType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShRangeType.TextChanged
        ' Val returns 0 for empty or non-numeric text, so "", "0" and "abc" all select dollars,
        ' while "1" or "2" select percent.
        If Val(ShRangeType.Text) = 0 Then
            ShRange1.Checked = True
            RangeCostLabel.Text = "Cost $"
        Else
            ShRange2.Checked = True
            RangeCostLabel.Text = "Cost %"
        End If
    End Sub

    Private Sub ShRange1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShRange1.Click
        If ShRange1.Checked = True Then
            RangeCostLabel.Text = "Cost $"
            ' Writing ShRangeType raises its TextChanged handler only when the text actually
            ' changes. That handler then sets the same option and label again.
            ShRangeType.Text = "0"
        Else
            RangeCostLabel.Text = "Cost %"
            ShRangeType.Text = "1"
        End If
        ' Until vFormLoaded is True the six boxes keep their text. After that, each leave handler
        ' runs to strip and redraw its value in the new mode.
        If vFormLoaded = True Then
            Sh0TableBoxTextBoxP_LostFocus(sender, e)
            Sh1TableBoxTextBoxP_LostFocus(sender, e)
            Sh2TableBoxTextBoxP_LostFocus(sender, e)
            Sh3TableBoxTextBoxP_LostFocus(sender, e)
            Sh4TableBoxTextBoxP_LostFocus(sender, e)
            Sh5TableBoxTextBoxP_LostFocus(sender, e)
        End If
    End Sub

    Private Sub ShRange2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShRange2.Click
        ' ShRange2 delegates to ShRange1_Click, which depends on ShRange1.Checked already being
        ' False so that the percent branch is taken.
        ShRange1_Click(sender, e)
    End Sub

End Class
