''' <summary>
''' Edits one discount coupon and copies its values into the GeneralInformation form, which saves
''' the discounts and refilters its grid. Apply first runs ValField, then moves GeneralInformation's
''' binding source to the row whose DiscountID matches (or stays on the current row when this form's
''' TextBoxNew says "True"), copies the fields, saves and plays a sound. The amount box loses its
''' currency and percent signs on focus and gets them back on leaving, based on GeneralInformation's
''' coupon type. An undo/redo manager created at load keeps MDIMain's undo and redo menu items and
''' toolbar buttons enabled only while each action is possible.
''' </summary>
Public Class Coupon

    ''' <summary>
    ''' Declared WithEvents so the CanUndoChanged, CanRedoChanged and UndoRedoStacksChanged handlers
    ''' below receive its events.
    ''' </summary>
    Private WithEvents frmUndoRedoManager As UndoRedoManager

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' While GeneralInformation.TextBoxNew reads "True", closing moves to the last discounts row
    ''' and deletes it through the navigator's delete button, then resets that flag to "False".
    ''' </summary>
    Private Sub Coupon_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If GeneralInformation.TextBoxNew.Text = "True" Then
            GeneralInformation.DiscountsBindingSource.MoveLast()
            GeneralInformation.DiscountsBindingNavigator.DeleteItem.PerformClick()
            GeneralInformation.TextBoxNew.Text = "False"
        End If
    End Sub

    ''' <summary>
    ''' Until Load runs the manager is Nothing, so GoUndo and GoRedo would throw, and their Try
    ''' blocks swallow that.
    ''' </summary>
    Private Sub Coupon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Configurando o sistema Desfazer/Refazer
        Me.frmUndoRedoManager = New UndoRedoManager(Me, txtRedo, txtUndo)
    End Sub

    ''' <summary>
    ''' Only upper limits are enforced: the form can shrink freely but never grows past 463 by 192.
    ''' </summary>
    Private Sub Coupon_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.Width > 463 Then
            Me.Width = 463
        End If

        If Me.Height > 192 Then
            Me.Height = 192
        End If
    End Sub

    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        If ValField() = False Then
            Exit Sub
        End If

        ' "False" means an existing record, so Find locates its row by DiscountID before the
        ' values are overwritten.
        If TextBoxNew.Text = "False" Then
            GeneralInformation.DiscountsBindingSource.Position = GeneralInformation.DiscountsBindingSource.Find("DiscountID", DiscountIDTextBox.Text)
        Else
            TextBoxNew.Text = "False"
        End If

        'Switch the Values
        GeneralInformation.NameTextBox.Text = Trim(NameTextBox.Text)
        ' "R$" is removed before "$" so no stray "R" is left, e.g. "R$ 12,50" becomes " 12,50".
        GeneralInformation.DiscountTextBox.Text = Replace(Replace(Replace(CouponTextBox.Text, "R$", ""), "$", ""), "%", "")
        GeneralInformation.CodeTextBox.Text = Trim(CodeTextBox.Text)

        GeneralInformation.CheckOutCheckBox.Checked = CheckOutCheckBox.Checked

        'Save Values
        GeneralInformation.SaveDiscounts()
        ' Lets pending window messages from the save run before the grid is refiltered.
        System.Windows.Forms.Application.DoEvents()

        GeneralInformation.FilterGrid()

        'turn sound
        Sound.PlayWaveFile(vAppPath & "\Sounds\Save.wav")

    End Sub

    ''' <summary>
    ''' Checks code, then amount, then description, and reports only the first blank one, with
    ''' whitespace-only text counting as blank and the message language chosen by vLanguage.
    ''' </summary>
    Public Function ValField() As Boolean
        ValField = True
        If Trim(CodeTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("O cupom precisa possuir um código.")
            Else
                MsgBox("The Coupon must have a Code.")
            End If

            ValField = False
        ElseIf Trim(CouponTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("Você deve digitar um valor.")
            Else
                MsgBox("You must enter an amount.")
            End If

            ValField = False
        ElseIf Trim(NameTextBox.Text) = "" Then
            If vLanguage = "Portuguese" Then
                MsgBox("Você deve digitar uma descrição.")
            Else
                MsgBox("You must enter a Description.")
            End If

            ValField = False
        Else
        End If

    End Function

    ''' <summary>
    ''' Apply runs ValField again, so an invalid form shows one message here and stays open.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If ValField() = False Then
            Exit Sub
        End If

        ButtonApply_Click(sender, e)

        Me.Close()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

#Region " Undo/Redo "

    ''' <summary>
    ''' Any exception from the manager is swallowed, so a failed redo does nothing visible.
    ''' </summary>
    Public Sub GoRedo()
        Try
            frmUndoRedoManager.Redo()
        Catch ex As Exception
            'If the Person Delete the Branch, and clicks redo the system shouldn't detect a problem
            ' since if the item is delete the system will just start over.
        End Try
    End Sub

    Public Sub GoUndo()
        Try
            frmUndoRedoManager.Undo()
        Catch ex As Exception
            'If the Person Delete the Branch, and clicks Undo the system shouldn't detect a problem 
            ' since if the item is delete the system will just start over.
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

    ''' <summary>
    ''' Each box gets a leading newline before the manager's stack text.
    ''' </summary>
    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged
        txtRedo.Text = vbNewLine & frmUndoRedoManager.GetRedoStack()
        txtUndo.Text = vbNewLine & frmUndoRedoManager.GetUndoStack()
    End Sub

#End Region

    ''' <summary>
    ''' Allows digits 48 to 57, comma 44, period 46 and backspace 8; any other key becomes Chr(0)
    ''' and is dropped, e.g. "a" (97) never reaches the box.
    ''' </summary>
    Private Sub DiscountTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CouponTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        If (KeyAscii < 44 Or KeyAscii > 44) And (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> 46 And KeyAscii <> 8 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub CouponTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CouponTextBox.LostFocus
        'Now all paremeteres will just format to currency if the user corrects the mistakes
        CouponTextBox.Text = Replace(CouponTextBox.Text, "R$", "")
        CouponTextBox.Text = Replace(CouponTextBox.Text, "$", "")
        CouponTextBox.Text = Replace(CouponTextBox.Text, "%", "")

        ' Non-numeric text stays stripped of symbols and is not reformatted.
        If Not IsNumeric(Trim(CouponTextBox.Text)) Then
            Exit Sub
        End If

        ' Matches the English and Portuguese labels for each coupon type; FormatCurrency and
        ' FormatNumber follow the current culture, so under en-US "10" becomes "$10.00" or
        ' "10.00%", and any other type leaves the bare number.
        If GeneralInformation.CouponTypeTextBox.Text = "Use $ Coupon" Or GeneralInformation.CouponTypeTextBox.Text = "Use $ Cupom" Then
            CouponTextBox.Text = FormatCurrency(Trim(CouponTextBox.Text))
        ElseIf GeneralInformation.CouponTypeTextBox.Text = "Use % Coupon" Or GeneralInformation.CouponTypeTextBox.Text = "Use % Cupom" Then
            CouponTextBox.Text = FormatNumber(Trim(CouponTextBox.Text)) & "%"
        End If
    End Sub

    Private Sub CouponTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CouponTextBox.GotFocus
        ' Strips the symbols so only the bare number is edited, removing "R$" before "$" for the
        ' same reason as on leaving.
        CouponTextBox.Text = Replace(CouponTextBox.Text, "R$", "")
        CouponTextBox.Text = Replace(CouponTextBox.Text, "$", "")
        CouponTextBox.Text = Replace(CouponTextBox.Text, "%", "")
    End Sub
End Class
