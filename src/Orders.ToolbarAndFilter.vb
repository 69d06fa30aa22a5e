' The Orders form's toolbar actions and order search run against a list bound through
' OrdersBindingSource. Many handlers first call ButtonCancel_Click when TabControl2 is visible,
' then select a TabControl1 tab before acting. Deleting and saving both go through GoSave, which
' writes DemoStore6DataSet back through TableAdapterManager. Printing shares checkPrint between
' BeginPrint and PrintPage, and PrintPage picks NewTextBox1 or Email_OrderRichTextBox by whether
' TabControl2 is visible. The three search boxes each call FilterGrid on every keystroke, and the
' eight extra-field name boxes each call SetFieldVisible.
Imports System.Drawing.Printing

Partial Public Class Orders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the current order after a Yes/No confirmation worded in the language held in
    ''' vLanguage, then saves at once so the removal reaches the database and not only the DataSet;
    ''' any exception is shown in a message box.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles DeleteToolStripButton.Click
        Dim Opt As Object
        Dim ShortTextOptions As String = ""

        Try
            If TabControl2.Visible = True Then
                ButtonCancel_Click(sender, e)
            End If

            If Me.OrdersBindingSource.Count = 0 Then
                Exit Sub
            End If

            ' The order number from the current row only serves to name the order in the prompt.
            ShortTextOptions = Me.OrdersBindingSource.Current("Order Number")
            If vLanguage = "Portuguese" Then
                Opt = MsgBox("Tem certeza de que deseja excluir o pedido (" & ShortTextOptions & ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                ' Any answer other than Yes, including No, leaves the row untouched.
                If Opt <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
            Else
                Opt = MsgBox("Are you sure you want to delete the order (" & ShortTextOptions & ") ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If Opt <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
            End If

            ' Clicking the navigator's delete item removes the current row from the binding
            ' source; GoSave must follow, or the deletion would stay pending in DemoStore6DataSet.
            Me.OrdersBindingNavigator.DeleteItem.PerformClick()
            GoSave()

            ' The count is read after the deletion, so 10 orders become "Display Total: 9".
            If vLanguage = "Portuguese" Then
                Me.TotalNumberToolStrip.Text = " Mostrar Total: " & Me.OrdersBindingSource.Count
            Else
                Me.TotalNumberToolStrip.Text = " Display Total: " & Me.OrdersBindingSource.Count
            End If

            ' Play Delete sound
            PlayWaveFile(vAppPath & "\Sounds\" & "Delete.wav")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub GoSave()
        Try
            ' Validate and EndEdit commit any edit still open in a bound control into the current
            ' row before UpdateAll sends the DataSet's changes to the database.
            Me.Validate()
            Me.OrdersBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
        Catch ex As Exception
            ' Errors are only shown, not rethrown, so a caller such as the delete handler still
            ' carries on and plays its sound when the save fails.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles FindToolStripButton.Click
        If Me.TabControl2.Visible = True Then
            ButtonCancel_Click(sender, e)
        End If
        Me.TabControl1.SelectTab(1)
    End Sub

    ''' <summary>
    ''' With TabControl2 showing, prints the text in NewTextBox, or does nothing when it is empty;
    ''' otherwise it opens the button's dropdown of print choices.
    ''' </summary>
    Private Sub PrintToolStripButton_ButtonClick(sender As Object, e As System.EventArgs) Handles PrintToolStripButton.ButtonClick
        If Me.TabControl2.Visible = True Then
            If Me.NewTextBox.Text = "" Then
                Exit Sub
            End If
            ' PrintPage reads NewTextBox1 while TabControl2 is visible, so the text is copied
            ' there before the preview starts.
            Me.NewTextBox1.Text = Me.NewTextBox.Text

            Me.PrintPreviewDialog1.Document = PrintDocument1
            Me.PrintPreviewDialog1.ShowDialog()
        Else
            Me.PrintToolStripButton.ShowDropDown()
        End If
    End Sub

    Private Sub PrintOrderLiDetailsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintOrderLiDetailsToolStripMenuItem.Click
        If Me.TabControl2.Visible = True Then
            ButtonCancel_Click(sender, e)
        End If
        Me.TabControl1.SelectTab(1)
        PrintDataGridView.Print_DataGridView(Me.OrdersDataGridView)
    End Sub

    Private Sub PrintOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintOToolStripMenuItem.Click
        ' An empty rich text box has nothing to print, so no preview opens.
        If Me.Email_OrderRichTextBox.Text = "" Then
            Exit Sub
        End If
        If Me.TabControl2.Visible = True Then
            ButtonCancel_Click(sender, e)
        End If
        Me.TabControl1.SelectTab(2)
        Me.PrintPreviewDialog1.Document = PrintDocument1
        Me.PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Resets the character offset so each print run, whether preview or printer, starts from
        ' the first character.
        checkPrint = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If Me.TabControl2.Visible = True Then
            ' Print receives the start offset and the text length and returns the offset to resume
            ' from; if a 5000-character text returns 2100, 2100 < 5000 sets HasMorePages and the
            ' next page starts at 2100.
            checkPrint = NewTextBox1.Print(checkPrint, NewTextBox1.TextLength, e)
            If checkPrint < NewTextBox1.TextLength Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
            End If
        Else
            ' Same paging logic as above, applied to the order's rich text when TabControl2 is
            ' hidden.
            checkPrint = Email_OrderRichTextBox.Print(checkPrint, Email_OrderRichTextBox.TextLength, e)
            If checkPrint < Email_OrderRichTextBox.TextLength Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
            End If
        End If
    End Sub

    Private Sub HelpToolStripButton_Click(sender As Object, e As EventArgs) Handles HelpToolStripButton.Click
        Try
            ' The help file path is rebuilt on each click from the application folder and vScsHelp
            ' before the fixed topic is opened.
            Me.HelpProvider1.HelpNamespace = vAppPath & "\" & vScsHelp
            Help.ShowHelp(Me, Me.HelpProvider1.HelpNamespace, HelpNavigator.Topic, "Encrypted Email.htm")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OpenToolStripButton_Click(sender As Object, e As EventArgs) Handles EditToolStripButton.Click
        If Me.TabControl2.Visible = True Then
            ButtonCancel_Click(sender, e)
        End If
        Me.TabControl1.SelectTab(0)
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles SaveToolStripButton.Click
        ' While TabControl2 is visible this click only cancels; nothing is saved until the button
        ' is clicked again.
        If Me.TabControl2.Visible = True Then
            ButtonCancel_Click(sender, e)
        Else
            ' Save Orders
            GoSave()
            ' Play Save sound
            PlayWaveFile(vAppPath & "\Sounds\" & "Save.wav")
        End If
    End Sub

    Private Sub PasteButton_Click(sender As Object, e As EventArgs) Handles PasteButton.Click
        Try
            ' Reads the clipboard as plain text into NewTextBox; any exception is swallowed, so a
            ' failed paste leaves no message.
            Dim myData As IDataObject = Clipboard.GetDataObject()
            Dim sData As String
            sData = CStr(myData.GetData(DataFormats.Text))
            Me.NewTextBox.Text = sData
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles NextToolStripButton.Click
        If TabControl2.Visible = True Then
            ButtonCancel_Click(sender, e)
        End If

        ' Clamps at the end: with Count 5 and Position 4, 4 + 1 < 5 is false, so MoveLast keeps
        ' the last row selected instead of moving past it.
        If Me.OrdersBindingSource.Position + 1 < Me.OrdersBindingSource.Count Then
            Me.OrdersBindingSource.MoveNext()
        Else
            Me.OrdersBindingSource.MoveLast()
        End If
        Me.Invalidate()
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles PreviousToolStripButton.Click
        If TabControl2.Visible = True Then
            ButtonCancel_Click(sender, e)
        End If

        ' Clamps at the start: at Position 0 MoveFirst keeps the first row.
        If Me.OrdersBindingSource.Position > 0 Then
            Me.OrdersBindingSource.MovePrevious()
        Else
            Me.OrdersBindingSource.MoveFirst()
        End If
        Me.Invalidate()
    End Sub

    Private Sub OrderNTextBox_TextChanged(sender As Object, e As EventArgs) Handles OrderNTextBox.TextChanged
        Me.FilterGrid()
    End Sub

    Private Sub NameTextBox_TextChanged(sender As Object, e As EventArgs) Handles NameTextBox.TextChanged
        Me.FilterGrid()
    End Sub

    Private Sub PhoneTextBox_TextChanged(sender As Object, e As EventArgs) Handles PhoneTextBox.TextChanged
        Me.FilterGrid()
    End Sub

    Public Sub FilterGrid()
        Dim filtro_S, filtro As String

        Dim filtro_OrderN As String = ""
        Dim filtro_Name As String = ""
        Dim filtro_Phone As String = ""

        filtro = ""
        ' The old filter is removed first, so when all three boxes are blank every order is shown
        ' again.
        Me.OrdersBindingSource.RemoveFilter()

        If Not Trim(Me.OrderNTextBox.Text) = "" Or Not Trim(Me.NameTextBox.Text) = "" Or Not Trim(Me.PhoneTextBox.Text) = "" Then
            If Not Trim(Me.OrderNTextBox.Text) = "" Then
                ' Order number must match exactly, while name and phone match as prefixes through
                ' Like with %; apostrophes are doubled so typed text stays inside the quoted
                ' literal.
                filtro_OrderN = "[Order Number] = '" & Replace(Trim(Me.OrderNTextBox.Text), "'", "''") & "' " & "AND "
            End If
            If Not Trim(Me.NameTextBox.Text) = "" Then
                filtro_Name = "[Name Billing] Like '" & Replace(Trim(Me.NameTextBox.Text), "'", "''") & "%' " & "AND "
            End If
            If Not Trim(Me.PhoneTextBox.Text) = "" Then
                filtro_Phone = "[Phone Billing] Like '" & Replace(Trim(Me.PhoneTextBox.Text), "'", "''") & "%' " & "AND "
            End If
            filtro_S = filtro_OrderN & filtro_Name & filtro_Phone
            ' Every piece ends in "AND ", so four characters are cut off the end: name "Ann" alone
            ' gives "[Name Billing] Like 'Ann%' AND " and then "[Name Billing] Like 'Ann%' ".
            filtro = Mid(filtro_S, 1, Len(filtro_S) - 4)

            Me.OrdersBindingSource.Filter = filtro
        End If

        ' The count reflects the filtered list and is always labelled in English here.
        Me.TotalNumberToolStrip.Text = " Display Total: " & Me.OrdersBindingSource.Count
    End Sub

    Private Sub DecryptButton_Click(sender As Object, e As EventArgs) Handles DecryptButton.Click
        DecryptNumber()

        ' After DecryptNumber, focus goes to NewTextBox and an End keystroke puts the caret at the
        ' end of its text.
        Me.NewTextBox.Focus()
        System.Windows.Forms.SendKeys.Send("{End}")
    End Sub

    Private Sub ExportToolStripButton_Click(sender As Object, e As EventArgs) Handles ExportToolStripButton.Click
        Try
            If Me.OrdersBindingSource.Count = 0 Then
                Exit Sub
            End If

            If Me.TabControl2.Visible = True Then
                ButtonCancel_Click(sender, e)
            End If

            Me.TabControl1.SelectTab(1)

            'ExportOrder
            ExportOrder.MdiParent = MDIMain
            ExportOrder.Show()
            ExportOrder.BringToFront()

            'Select From to Order export
            Dim row As DataGridViewRow
            Dim xOrder As Long = 0
            Dim LastOrder As Long = 0
            Dim Sel As Integer = 0
            ' Walks the selected rows: xOrder takes the first-column value of the first row whose
            ' value is non-zero, and Sel ends on the index of the last row visited.
            For Each row In Me.OrdersDataGridView.SelectedRows
                Sel = row.Index
                If xOrder = 0 Then
                    xOrder = CLng(Me.OrdersDataGridView.Item(0, Sel).Value)
                End If
            Next

            ' With no selected rows Sel stays 0, so the value comes from the grid's first row.
            LastOrder = CLng(Me.OrdersDataGridView.Item(0, Sel).Value)

            ' Puts the smaller number in From, so visiting 120 and then 105 fills From 105, To
            ' 120.
            If xOrder > LastOrder Then
                ExportOrder.FromOrderTextBox.Text = LastOrder
                ExportOrder.ToOrderTextBox.Text = xOrder
            Else
                ExportOrder.FromOrderTextBox.Text = xOrder
                ExportOrder.ToOrderTextBox.Text = LastOrder
            End If

            ' If no non-zero order was found, From is 0 after the step above, so it is replaced by
            ' LastOrder and both boxes then hold that value.
            If xOrder = 0 Then
                ExportOrder.FromOrderTextBox.Text = LastOrder
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ExitToolStripButton_Click(sender As Object, e As EventArgs) Handles ExitToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub Extra1FieldNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles Extra1FieldNameTextBox.TextChanged
        SetFieldVisible()
    End Sub

    Private Sub Extra2FieldNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles Extra2FieldNameTextBox.TextChanged
        SetFieldVisible()
    End Sub

    Private Sub Extra3FieldNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles Extra3FieldNameTextBox.TextChanged
        SetFieldVisible()
    End Sub

    Private Sub Extra4FieldNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles Extra4FieldNameTextBox.TextChanged
        SetFieldVisible()
    End Sub

    Private Sub Extra5FieldNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles Extra5FieldNameTextBox.TextChanged
        SetFieldVisible()
    End Sub

    Private Sub Extra6FieldNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles Extra6FieldNameTextBox.TextChanged
        SetFieldVisible()
    End Sub

    Private Sub Extra7FieldNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles Extra7FieldNameTextBox.TextChanged
        SetFieldVisible()
    End Sub

    Private Sub Extra8FieldNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles Extra8FieldNameTextBox.TextChanged
        SetFieldVisible()
    End Sub

    ''' <summary>
    ''' Shows each extra value box only while its name box has text; the check is not trimmed, so a
    ''' name made only of spaces still shows the box.
    ''' </summary>
    Public Sub SetFieldVisible()
        If Me.Extra1FieldNameTextBox.Text = "" Then
            Me.Extra1FieldTextBox.Visible = False
        Else
            Me.Extra1FieldTextBox.Visible = True
        End If
        If Me.Extra2FieldNameTextBox.Text = "" Then
            Me.Extra2FieldTextBox.Visible = False
        Else
            Me.Extra2FieldTextBox.Visible = True
        End If
        If Me.Extra3FieldNameTextBox.Text = "" Then
            Me.Extra3FieldTextBox.Visible = False
        Else
            Me.Extra3FieldTextBox.Visible = True
        End If
        If Me.Extra4FieldNameTextBox.Text = "" Then
            Me.Extra4FieldTextBox.Visible = False
        Else
            Me.Extra4FieldTextBox.Visible = True
        End If
        If Me.Extra5FieldNameTextBox.Text = "" Then
            Me.Extra5FieldTextBox.Visible = False
        Else
            Me.Extra5FieldTextBox.Visible = True
        End If
        If Me.Extra6FieldNameTextBox.Text = "" Then
            Me.Extra6FieldTextBox.Visible = False
        Else
            Me.Extra6FieldTextBox.Visible = True
        End If
        If Me.Extra7FieldNameTextBox.Text = "" Then
            Me.Extra7FieldTextBox.Visible = False
        Else
            Me.Extra7FieldTextBox.Visible = True
        End If
        If Me.Extra8FieldNameTextBox.Text = "" Then
            Me.Extra8FieldTextBox.Visible = False
        Else
            Me.Extra8FieldTextBox.Visible = True
        End If
    End Sub
End Class
