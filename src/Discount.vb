''' <summary>
''' Edits one discount record held in GeneralInformation's discount binding. Apply validates the
''' quantity, amount and description, copies the cleaned values into GeneralInformation's bound text
''' boxes, saves, refilters its grid and plays a save sound. OK runs the same path and then closes.
''' Closing deletes the last discount row whenever GeneralInformation's TextBoxNew reads "True".
''' Keystrokes are filtered as they are typed. The amount is stripped to a bare number while being
''' edited or saved, and on losing focus it is shown as currency or a percentage depending on
''' GeneralInformation's discount type. An UndoRedoManager created on load mirrors its stacks into
''' two text boxes and toggles MDIMain's undo and redo controls.
''' </summary>
Public Class Discount

    Private WithEvents frmUndoRedoManager As UndoRedoManager

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub Discount_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When GeneralInformation flags a new entry, the row at the end of its discount list is
        ' moved to and removed through the navigator's delete button, and the flag is reset so a
        ' later close does not delete again.
        If GeneralInformation.TextBoxNew.Text = "True" Then
            GeneralInformation.DiscountsBindingSource.MoveLast()
            GeneralInformation.DiscountsBindingNavigator.DeleteItem.PerformClick()
            GeneralInformation.TextBoxNew.Text = "False"
        End If
    End Sub

    Private Sub Discount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.frmUndoRedoManager = New UndoRedoManager(Me, Me.txtRedo, Me.txtUndo)
    End Sub

    Private Sub Discount_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Only the upper bound is enforced, so the form can shrink but never grow past 381 by 174.
        If Me.Width > 381 Then
            Me.Width = 381
        End If
        If Me.Height > 174 Then
            Me.Height = 174
        End If
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If ValField() = False Then
            Exit Sub
        End If

        ButtonApply_Click(sender, e)
        Me.Close()

    End Sub

    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        If ValField() = False Then
            Exit Sub
        End If
        If TextBoxNew.Text = "False" Then
            ' For an existing discount, the binding source is repositioned to the row whose
            ' DiscountID matches this form's. This makes the writes below land in that row.
            GeneralInformation.DiscountsBindingSource.Position = GeneralInformation.DiscountsBindingSource.Find("DiscountID", DiscountIDTextBox.Text)
        Else
            TextBoxNew.Text = "False"
        End If

        GeneralInformation.NameTextBox.Text = Trim(NameTextBox.Text)
        ' "R$" is removed before "$". Otherwise "R$5.00" would become "R5.00" instead of "5.00".
        GeneralInformation.DiscountTextBox.Text = Replace(Replace(Replace(DiscountTextBox.Text, "R$", ""), "$", ""), "%", "")
        ' Val reads leading digits only, so "12abc" becomes 12 and an empty box becomes 0.
        GeneralInformation.QtyTextBox.Text = Val(Trim(QtyTextBox.Text))
        GeneralInformation.SaveDiscounts()
        ' Pending window messages are processed after the save and before the grid is refiltered.
        Application.DoEvents()
        GeneralInformation.FilterGrid()
        PlayWaveFile(vAppPath & "\Sounds\Save.wav")
    End Sub

    ''' <summary>
    ''' Checks quantity, then amount, then description. It stops at the first empty field with a
    ''' message in Portuguese when vLanguage is "Portuguese" and in English otherwise. It returns
    ''' True only if all three fields hold non-blank text.
    ''' </summary>
    Function ValField() As Boolean
        ValField = True
        If vLanguage = "Portuguese" Then
            If Trim(QtyTextBox.Text) = "" Then
                MsgBox("O desconto deve ter Qtd.")
                ValField = False
                Exit Function
            End If
            If Trim(DiscountTextBox.Text) = "" Then
                MsgBox("Você deve digitar um valor.")
                ValField = False
                Exit Function
            End If
            If Trim(NameTextBox.Text) = "" Then
                MsgBox("Você deve digitar uma descrição.")
                ValField = False
                Exit Function
            End If
        Else
            If Trim(QtyTextBox.Text) = "" Then
                MsgBox("The Discount must have a Qty.")
                ValField = False
                Exit Function
            End If
            If Trim(DiscountTextBox.Text) = "" Then
                MsgBox("You must enter an Amount.")
                ValField = False
                Exit Function
            End If
            If Trim(NameTextBox.Text) = "" Then
                MsgBox("You must enter a Description.")
                ValField = False
                Exit Function
            End If
        End If
    End Function

    Public Sub GoRedo()
        Try
            frmUndoRedoManager.Redo()
        Catch ex As System.Exception
        End Try
    End Sub

    Public Sub GoUndo()
        Try
            frmUndoRedoManager.Undo()
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub frmUndoRedoManager_CanRedoChanged(ByVal Sender As Object, ByVal CanRedo As Boolean) Handles frmUndoRedoManager.CanRedoChanged

        MDIMain.RedoToolStripMenuItem.Enabled = CanRedo
        MDIMain.ToolStripButton2.Enabled = CanRedo

    End Sub

    Private Sub frmUndoRedoManager_CanUndoChanged(ByVal Sender As Object, ByVal CanUndo As Boolean) Handles frmUndoRedoManager.CanUndoChanged

        MDIMain.UndoToolStripMenuItem.Enabled = CanUndo
        MDIMain.ToolStripButton1.Enabled = CanUndo

    End Sub

    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged

        ' Each stack's text is shown below a leading blank line.
        Me.txtRedo.Text = vbNewLine & frmUndoRedoManager.GetRedoStack
        Me.txtUndo.Text = vbNewLine & frmUndoRedoManager.GetUndoStack

    End Sub

    Private Sub DiscountTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DiscountTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Allows only comma (44), period (46), digits (48 to 57) and backspace (8). Setting
        ' KeyChar to Chr(0) drops any other key, so "-" (45) never reaches the box.
        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub QtyTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QtyTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Only digits and backspace are let through, so a minus sign or decimal point cannot be
        ' typed.
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub DiscountTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountTextBox.GotFocus
        ' The currency and percent markers added on leaving the box are removed, so the user edits
        ' a plain number.
        DiscountTextBox.Text = Replace(DiscountTextBox.Text, "R$", "")
        DiscountTextBox.Text = Replace(DiscountTextBox.Text, "$", "")
        DiscountTextBox.Text = Replace(DiscountTextBox.Text, "%", "")
    End Sub

    Private Sub DiscountTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountTextBox.LostFocus
        DiscountTextBox.Text = Replace(DiscountTextBox.Text, "R$", "")
        DiscountTextBox.Text = Replace(DiscountTextBox.Text, "$", "")
        DiscountTextBox.Text = Replace(DiscountTextBox.Text, "%", "")
        ' Non-numeric text is left stripped and unformatted.
        If Not IsNumeric(Trim(DiscountTextBox.Text)) Then Exit Sub
        If GeneralInformation.DiscountTypeTextBox.Text = "Use $ Discount" Or GeneralInformation.DiscountTypeTextBox.Text = "Use $ Desconto" Then
            ' The $ type, named in English or Portuguese, produces a currency string with two
            ' decimals in the current culture. The % type produces a two-decimal number with "%"
            ' appended, for example "15" becomes "15.00%" under a culture that uses a period. Any
            ' other type leaves the bare number.
            DiscountTextBox.Text = FormatCurrency(Trim(DiscountTextBox.Text), 2)
        ElseIf GeneralInformation.DiscountTypeTextBox.Text = "Use % Discount" Or GeneralInformation.DiscountTypeTextBox.Text = "Use % Desconto" Then
            DiscountTextBox.Text = FormatNumber(Trim(DiscountTextBox.Text), 2) & "%"
        End If
    End Sub

End Class
