' Drives the discount and coupon list and the payment gateway settings of the general information
' form. Typing in the name or ID boxes or changing the sort choice rebuilds a filter on
' DiscountsBindingSource, and SetGridTemplate then sets the grid's columns and amount format for
' that list. Adding a row or opening one passes its fields to the Coupon or Discount form, and
' TextBoxNew marks whether a new row is pending. On the gateway side, SendTypeTextBox holds the
' chosen gateway number: LoadGateway turns it into a merchant choice, the Set*Gateway methods
' write it back, and SetEnableDisable enables the matching field boxes from it. The vFormLoaded
' checks keep the handlers from running while the form is still loading.
Partial Public Class GeneralInformation
    Inherits System.Windows.Forms.Form

    Private Sub AddNewPageToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewPageToolStripMenuItem1.Click
        ' TextBoxNew is "True" while a new row is pending, so a second click cannot add another
        ' row before the first is saved.
        If TextBoxNew.Text = "True" Then Exit Sub

        ' The sort is switched to coupons before TextBoxNew is set, because FilterGrid does
        ' nothing once TextBoxNew is "True".
        ComboBoxSort.Text = "Coupons"
        TextBoxNew.Text = "True"
        DiscountsBindingNavigator.AddNewItem.PerformClick()

        Coupon.MdiParent = MDIMain
        Coupon.Show()
        Coupon.BringToFront()
        ' Lets pending window messages run so the Coupon form is shown and ready before the new
        ' row's fields are filled in.
        Application.DoEvents()

        TypeTextBox.Text = "Coupon"
        DiscountIDTextBox.Text = vNextDiscountID
        ' The ID is the letter C followed by vNextCoupon, so a value of 17 gives C17, and the
        ' coupon form's caption repeats it.
        IDTextBox.Text = "C" & vNextCoupon
        Coupon.Text = "Coupon - C" & vNextCoupon
        CheckOutCheckBox.Checked = False

        ' Passing "True" on tells the coupon form that it is editing a new row rather than an
        ' existing one.
        Coupon.TextBoxNew.Text = TextBoxNew.Text
        Coupon.CouponTextBox.Focus()
    End Sub
    Sub FilterGrid()
        ' No filter is applied while a new row is pending, so the unsaved row cannot be filtered
        ' out of view.
        If TextBoxNew.Text = "True" Then Exit Sub

        Dim Ender As String = ""
        Dim Sort As String = ""
        Dim SortName As String = ""
        Dim SortID As String = ""

        DiscountsBindingSource.RemoveFilter()
            If Trim(ComboBoxSort.Text) = "Coupons" Then
                SortName = "Type = 'Coupon' AND "
            End If
            If Trim(ComboBoxSort.Text) = "Discounts" Then
                SortName = "Type = 'Discount' AND "
            End If

            If Trim(TextBoxName.Text) <> "" Or Trim(TextBoxID.Text) <> "" Then
                If Trim(TextBoxName.Text) <> "" Then
                    ' Single quotes are doubled so a name such as Bob's stays one literal inside
                    ' the filter text, and the trailing % matches any name that starts with the
                    ' typed text.
                    Sort = "Name Like '" & Replace(Trim(TextBoxName.Text), "'", "''") & "%' AND "
                End If

                If Trim(TextBoxID.Text) <> "" Then
                    SortID = "ID = '" & Replace(Trim(TextBoxID.Text), "'", "''") & "' AND "
                End If
            End If

            ' Each part ends in " AND ", so in any combination they join into one condition with a
            ' dangling AND at the end.
            Ender = Sort & SortID & SortName

            ' Cuts the last four characters, "AND ". Name Bob with sort Coupons gives "Name Like
            ' 'Bob%' AND Type = 'Coupon' ". With nothing set, Ender stays empty and the filter
            ' shows every row.
            If Len(Ender) >= 4 Then Ender = Mid(Ender, 1, Len(Ender) - 4)

        ' Mono keeps the position when a filter shortens the list: the slice is entered from its first row.
        DiscountsBindingSource.MoveFirst()
        DiscountsBindingSource.Filter = Ender
    End Sub
    Private Sub ComboBoxSort_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSort.SelectedValueChanged
        FilterGrid()
        ' The grid layout is redone only when the sort changes, because typing in the name or ID
        ' boxes changes which rows show but not which columns they need.
        SetGridTemplate()
    End Sub
    Private Sub TextBoxID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxID.TextChanged
        FilterGrid()
    End Sub
    Private Sub TextBoxName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxName.TextChanged
        FilterGrid()
    End Sub
    Sub SetGridTemplate()
        ' The amount column's format is set first, so it is ready before the columns change.
        ChangeDiscountType()
        ' The English and Portuguese labels both match. Column 1 is widened for the list shown,
        ' and columns 3 and 4 swap visibility, so each list shows only the column that belongs to
        ' it.
        If Trim(ComboBoxSort.Text) = "Coupons" Or Trim(ComboBoxSort.Text) = "Cupons" Then
            DiscountsDataGridView.Columns(1).Width = 200
            DiscountsDataGridView.Columns(3).Visible = False
            DiscountsDataGridView.Columns(4).Visible = True
        ElseIf Trim(ComboBoxSort.Text) = "Discounts" Or Trim(ComboBoxSort.Text) = "Descontos" Then
            DiscountsDataGridView.Columns(1).Width = 250
            DiscountsDataGridView.Columns(3).Visible = True
            DiscountsDataGridView.Columns(4).Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Sets column 2 to currency format when the type box for the shown list reads a dollar type,
    ''' in either language, and to the other format in every other case.
    ''' </summary>
    Sub ChangeDiscountType()
        If ComboBoxSort.Text = "Discounts" Or ComboBoxSort.Text = "Descontos" Then
            If DiscountTypeTextBox.Text = "Use $ Discount" Or DiscountTypeTextBox.Text = "Use $ Desconto" Then
                DiscountsDataGridView.Columns(2).DefaultCellStyle.Format = "C2"
            Else
                DiscountsDataGridView.Columns(2).DefaultCellStyle.Format = "0:00%"
            End If
        Else
            If CouponTypeTextBox.Text = "Use $ Coupon" Or CouponTypeTextBox.Text = "Use $ Cupom" Then
                DiscountsDataGridView.Columns(2).DefaultCellStyle.Format = "C2"
            Else
                DiscountsDataGridView.Columns(2).DefaultCellStyle.Format = "0:00%"
            End If
        End If
    End Sub
    Private Sub DiscountTypeTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountTypeTextBox.SelectedIndexChanged
        ' Skipped during loading, while the grid and the combo box are still being filled.
        If vFormLoaded Then ChangeDiscountType()
    End Sub
    Private Sub CouponTypeTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouponTypeTextBox.SelectedIndexChanged
        If vFormLoaded Then ChangeDiscountType()
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripButton.Click
        ' Setting these boxes can set off their own change handlers. The explicit FilterGrid call
        ' still applies the cleared filter when none of the values actually changed.
        ComboBoxSort.Text = "Discounts"
        TextBoxID.Text = ""
        TextBoxName.Text = ""
        FilterGrid()
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Nothing opens on an empty list or on a row whose DiscountID is blank.
        If DiscountsBindingSource.Count = 0 Then Exit Sub

        If Trim(DiscountsBindingSource.Current("DiscountID")) = "" Then Exit Sub

        ' Any Type other than "Discount" opens the coupon form.
        If Trim(DiscountsBindingSource.Current("Type")) = "Discount" Then
            Discount.MdiParent = MDIMain
            Discount.Show()
            Discount.BringToFront()

            ' Marks the form being opened as editing an existing row, which also lets FilterGrid
            ' work again.
            TextBoxNew.Text = "False"
            Discount.TextBoxNew.Text = TextBoxNew.Text

            Discount.NameTextBox.Text = Trim(NameTextBox.Text)

            If DiscountTypeTextBox.Text = "Use $ Discount" Or DiscountTypeTextBox.Text = "Use $ Desconto" Then
                ' A dollar type shows the amount as currency with two decimals, a percent type as
                ' a number with two decimals and a % sign, for example 15 becomes 15.00%. Any
                ' other type text leaves the box as it was.
                Discount.DiscountTextBox.Text = FormatCurrency(Trim(DiscountTextBox.Text), 2)
            ElseIf DiscountTypeTextBox.Text = "Use % Discount" Or DiscountTypeTextBox.Text = "Use % Desconto" Then
                Discount.DiscountTextBox.Text = FormatNumber(Trim(DiscountTextBox.Text), 2) & "%"
            End If

            Discount.QtyTextBox.Text = Trim(QtyTextBox.Text)
            Discount.DiscountIDTextBox.Text = Trim(DiscountIDTextBox.Text)
            Discount.Text = "Discount - " & IDTextBox.Text

        Else
            Coupon.MdiParent = MDIMain
            Coupon.Show()
            Coupon.BringToFront()

            TextBoxNew.Text = "False"
            Coupon.TextBoxNew.Text = TextBoxNew.Text
            Coupon.NameTextBox.Text = Trim(NameTextBox.Text)

            If CouponTypeTextBox.Text = "Use $ Coupon" Or CouponTypeTextBox.Text = "Use $ Cupom" Then
                ' The coupon amount is read from the same DiscountTextBox that discount rows use.
                Coupon.CouponTextBox.Text = FormatCurrency(Trim(DiscountTextBox.Text), 2)
            ElseIf CouponTypeTextBox.Text = "Use % Coupon" Or CouponTypeTextBox.Text = "Use % Cupom" Then
                Coupon.CouponTextBox.Text = FormatNumber(Trim(DiscountTextBox.Text), 2) & "%"
            End If

            Coupon.CodeTextBox.Text = Trim(CodeTextBox.Text)
            Coupon.DiscountIDTextBox.Text = Trim(DiscountIDTextBox.Text)
            Coupon.CheckOutCheckBox.Checked = CheckOutCheckBox.Checked
            Coupon.Text = "Coupon - " & IDTextBox.Text
        End If
    End Sub
    Private Sub DiscountsDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountsDataGridView.DoubleClick
        ' A double click does the same as the open button.
        ToolStripButton5_Click(sender, e)
    End Sub
    Private Sub DiscountTypeTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DiscountTypeTextBox.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub CouponTypeTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CouponTypeTextBox.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub ComboBoxSort_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxSort.KeyPress
        e.KeyChar = ""
    End Sub
    Sub LoadGateway()
        ' Val reads the leading number of the stored text. Each known number picks its merchant
        ' entry, while 2 checks the own-code box instead, and 7 or any unlisted number changes
        ' nothing.
        If Val(SendTypeTextBox.Text) = 0 Then txtMerchant.Text = "Google Checkout"
        If Val(SendTypeTextBox.Text) = 1 Then txtMerchant.Text = "FenmeRia, Inc."
        If Val(SendTypeTextBox.Text) = 2 Then chkOwnCode.Checked = True
        If Val(SendTypeTextBox.Text) = 3 Then txtMerchant.Text = "2Checkout.com"
        If Val(SendTypeTextBox.Text) = 4 Then txtMerchant.Text = "WorldPay Merchant"
        If Val(SendTypeTextBox.Text) = 5 Then txtMerchant.Text = "VeriSign (Payflow Link)"
        If Val(SendTypeTextBox.Text) = 6 Then txtMerchant.Text = "AuthorizeNet"
        If Val(SendTypeTextBox.Text) = 8 Then txtMerchant.Text = "Nochex Merchant"
        If Val(SendTypeTextBox.Text) = 9 Then txtMerchant.Text = "PayPal (Payflow Link)"
        If Val(SendTypeTextBox.Text) = 10 Then txtMerchant.Text = "RedFin Gateway"
        If Val(SendTypeTextBox.Text) = 11 Then txtMerchant.Text = "PagSeguro (Brazil)"
        If Val(SendTypeTextBox.Text) = 12 Then txtMerchant.Text = "Pagamento Digital (Brazil)"
        If Val(SendTypeTextBox.Text) = 13 Then txtMerchant.Text = "First Data (YourPay)"
    End Sub
    Private Sub txtMerchant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMerchant.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub BackupEmailTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackupEmailTextBox.LostFocus
        ' Stored trimmed and in lower case whenever the box loses focus.
        BackupEmailTextBox.Text = LCase(Trim(BackupEmailTextBox.Text))
    End Sub
    Private Sub chkOwnCode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOwnCode.CheckedChanged
        ' LoadGateway may check this box while the form loads, and this guard stops that from
        ' resetting the stored gateway settings.
        If Not vFormLoaded Then Exit Sub

        If chkOwnCode.Checked Then
            SetOwnCodeGateway()
            txtMerchant.Enabled = False
        Else
            txtMerchant.Enabled = True
            ' Unchecking applies again the merchant still selected in the list, which restores its
            ' send type and fields.
            txtMerchant_SelectedIndexChanged(sender, e)
        End If
        ' Must come after the Set* calls, because it reads the send type they have just written.
        SetEnableDisable()
        FieldOrderTextBox.Focus()
    End Sub
    Private Sub txtMerchant_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMerchant.SelectedIndexChanged
        If Not vFormLoaded Then Exit Sub

        ' Each merchant text calls its own setter, which writes the send type number and may reset
        ' the field defaults. Text that matches none of them leaves the send type as it was.
        If txtMerchant.Text = "FenmeRia, Inc." Then
            SetFenmeRiaGateway()
        ElseIf txtMerchant.Text = "RedFin Gateway" Then
            SetRedFinGateway()
        ElseIf txtMerchant.Text = "Google Checkout" Then
            SetGoogleCheckoutGateway()
        ElseIf txtMerchant.Text = "2Checkout.com" Then
            Set2CheckoutGateway()
        ElseIf txtMerchant.Text = "AuthorizeNet" Then
            SetAuthorizeNetGateway()
        ElseIf txtMerchant.Text = "Nochex Merchant" Then
            SetNochexGateway()
        ElseIf txtMerchant.Text = "PayPal (Payflow Link)" Then
            SetPayPalGateway()
        ElseIf txtMerchant.Text = "VeriSign (Payflow Link)" Then
            SetVeriSignGateway()
        ElseIf txtMerchant.Text = "WorldPay Merchant" Then
            SetWorldPayGateway()
        ElseIf txtMerchant.Text = "PagSeguro (Brazil)" Then
            SetPagSeguroGateway()
        ElseIf txtMerchant.Text = "Pagamento Digital (Brazil)" Then
            SetPagamentoDigitalGateway()
        ElseIf txtMerchant.Text = "First Data (YourPay)" Then
            SetFirstData()
        End If
        SetEnableDisable()
        FieldOrderTextBox.Focus()
    End Sub
    Sub SetEnableDisable()
        ' Every field starts out disabled, and each branch below enables only what that send type
        ' uses.
        FieldOrderLabel.Enabled = False
        FieldOrderTextBox.Enabled = False
        FieldConfirmationLabel.Enabled = False
        FieldConfirmationTextBox.Enabled = False
        FieldPayTypeLabel.Enabled = False
        FieldPayTypeTextBox.Enabled = False
        FieldFreightLabel.Enabled = False
        FieldFreightTextBox.Enabled = False
        FieldItemsLabel.Enabled = False
        FieldItemsTextBox.Enabled = False
        FieldTotalLabel.Enabled = False
        FieldTotalTextBox.Enabled = False
        FieldSalesTaxLabel.Enabled = False
        FieldSalesTaxTextBox.Enabled = False
        FieldTotalOrderLabel.Enabled = False
        FieldTotalOrderTextBox.Enabled = False

        ' The box's text is compared as a number. Types 0, 3, 8, 11, 12 and 13 use only the order
        ' field, 5, 6 and 9 add confirmation, and 4 and 10 add payment type as well.
        If SendTypeTextBox.Text = 0 Then                           'Google Checkout
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 3 Then                           '2Checkout.com
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 11 Then                           'PagSeguro (Brasil)
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 12 Then                           'Pagamento Digital (Brazil)
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 13 Then                           'First Data (YourPay)
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 6 Then                           'Authorize.net
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True
            FieldConfirmationLabel.Enabled = True
            FieldConfirmationTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 8 Then                           'Nochex
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 9 Then                           'PayPal
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True
            FieldConfirmationLabel.Enabled = True
            FieldConfirmationTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 10 Then                          'RedFin
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True
            FieldConfirmationLabel.Enabled = True
            FieldConfirmationTextBox.Enabled = True
            FieldPayTypeLabel.Enabled = True
            FieldPayTypeTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 5 Then                           'VeriSign
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True
            FieldConfirmationLabel.Enabled = True
            FieldConfirmationTextBox.Enabled = True

        ElseIf SendTypeTextBox.Text = 4 Then                           'World Pay
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True
            FieldConfirmationLabel.Enabled = True
            FieldConfirmationTextBox.Enabled = True
            FieldPayTypeLabel.Enabled = True
            FieldPayTypeTextBox.Enabled = True
        Else
            ' Types 1, 2, 7 and any other value enable all eight fields.
            FieldOrderLabel.Enabled = True
            FieldOrderTextBox.Enabled = True
            FieldConfirmationLabel.Enabled = True
            FieldConfirmationTextBox.Enabled = True
            FieldPayTypeLabel.Enabled = True
            FieldPayTypeTextBox.Enabled = True
            FieldFreightLabel.Enabled = True
            FieldFreightTextBox.Enabled = True
            FieldItemsLabel.Enabled = True
            FieldItemsTextBox.Enabled = True
            FieldTotalLabel.Enabled = True
            FieldTotalTextBox.Enabled = True
            FieldSalesTaxLabel.Enabled = True
            FieldSalesTaxTextBox.Enabled = True
            FieldTotalOrderLabel.Enabled = True
            FieldTotalOrderTextBox.Enabled = True

        End If

        ' Types 1 and 2 label the tab "Field Names", and every other type labels it "Parameters".
        If SendTypeTextBox.Text = 1 Or SendTypeTextBox.Text = 2 Then
            TabPage16.Text = " Field Names  "
        Else
            TabPage16.Text = " Parameters  "
        End If
    End Sub
    Sub SetDefault()
        ' Resets each label and its field name to the defaults used by send type 1.
        FieldOrderLabel.Text = "Order Number:"
        FieldOrderTextBox.Text = "Order"
        FieldConfirmationLabel.Text = "Confirmation:"
        FieldConfirmationTextBox.Text = "Confirmation"
        FieldPayTypeLabel.Text = "Payment Type:"
        FieldPayTypeTextBox.Text = "Type"
        FieldFreightLabel.Text = "Freight Amount:"
        FieldFreightTextBox.Text = "Freight"
        FieldItemsLabel.Text = "Items Order:"
        FieldItemsTextBox.Text = "Description"
        FieldTotalLabel.Text = "Sub Total:"
        FieldTotalTextBox.Text = "SubTotal"
        FieldSalesTaxLabel.Text = "Sales Tax:"
        FieldSalesTaxTextBox.Text = "Tax"
        FieldTotalOrderLabel.Text = "Total Order:"
        FieldTotalOrderTextBox.Text = "Amount"
        ' The send-info text is set to a form header that posts with a hidden SendType field of 1.
        FieldSendInfoTextBox.Text = "<form action='https://www.fenmeria.biz/scspro/order_form/sslorder.asp' target='_blank' method='post' name='Send' OnSubmit='if (CheckField()) return true; else return false;'>" & vbCrLf & _
                                    "<input type='hidden' name='SendType' value='1'>" & vbCrLf

    End Sub

    Private Sub PassEncryptTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PassEncryptTextBox.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Only the digit codes 48 to 57 and backspace (8) are kept. Any other key is replaced with
        ' Chr(0).
        If (KeyAscii < 48 Or KeyAscii > 57) And Not KeyAscii = 8 Then e.KeyChar = Chr(0)
    End Sub
    Private Sub PassEncryptTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PassEncryptTextBox.LostFocus
        ' A box left empty is set to 0, so the value is always a number.
        If Trim(PassEncryptTextBox.Text) = "" Then PassEncryptTextBox.Text = 0
    End Sub
    Private Sub LinkTypeTextBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkTypeTextBox.SelectedIndexChanged
        ' The link type is stored in the current record's CGIVAL as a number: a new window is 0,
        ' the same page is 1, and anything else is 2. Both English and Portuguese labels are
        ' accepted.
        If LinkTypeTextBox.Text = "New Window" Or LinkTypeTextBox.Text = "Nova Janela" Then
            GeneralBindingSource.Current("CGIVAL") = 0
        ElseIf LinkTypeTextBox.Text = "Same Page" Or LinkTypeTextBox.Text = "Mesma página" Then
            GeneralBindingSource.Current("CGIVAL") = 1
        Else
            GeneralBindingSource.Current("CGIVAL") = 2
        End If
    End Sub

    Sub SetOwnCodeGateway()
        ' The defaults and the placeholder form header are applied only when switching from
        ' another type, so own code already entered under type 2 is kept. This is why the check
        ' has to come before the assignment below.
        If Not Val(SendTypeTextBox.Text) = 2 Then SetDefault()
        If Not Val(SendTypeTextBox.Text) = 2 Then FieldSendInfoTextBox.Text = "<form action='ENTER-SCRIPT-URL-HERE' target='_blank' method='post' name='Send' OnSubmit='if (CheckField()) return true; else return false;'>" & vbCrLf

        SendTypeTextBox.Text = 2
    End Sub
    Sub SetFenmeRiaGateway()
        ' Defaults are reloaded only when switching from another send type, so field names already
        ' set under type 1 are kept.
        If Not Val(SendTypeTextBox.Text) = 1 Then SetDefault()
        SendTypeTextBox.Text = 1
    End Sub

End Class
