' Configures this settings form for one payment gateway at a time and handles its smaller editing
' controls. Each Set…Gateway preset compares the numeric code in SendTypeTextBox with its own
' code. When they differ, it calls SetDefault, clears the credential boxes and writes new HTML
' form markup into FieldSendInfoTextBox. Each preset ends by storing its own code, so that text
' box is the shared state that tells the next preset call whether it is switching gateways or
' re-selecting the current one. The other handlers pass undo and redo to frmUndoRedoManager and
' mirror its state into MDIMain, set up the Locations grid, keep the eight extra-field rows
' consistent, and toggle the inventory controls on the Product form.
Partial Public Class GeneralInformation
    Inherits System.Windows.Forms.Form

    Public Sub SetFirstData()
        ' Val returns 0 for blank or non-numeric text, so an empty SendTypeTextBox counts as code
        ' 0 here and is treated as a switch. Only code 13 means this preset is already active, in
        ' which case the user's entries and markup are kept.
        If Val(SendTypeTextBox.Text) <> 13 Then
            SetDefault()
        End If

        ' Relabelled on every call, even a re-selection, because SetDefault may have reset the
        ' labels during a switch away and back.
        FieldOrderLabel.Text = "Store Name"
        If Val(SendTypeTextBox.Text) <> 13 Then
            FieldOrderTextBox.Text = ""
        End If
        ' These boxes hold the field names the gateway form expects. They are overwritten on every
        ' call, whether or not the preset was already active.
        FieldFreightTextBox.Text = "store name"
        FieldItemsTextBox.Text = "comments"
        FieldTotalTextBox.Text = "subtotal"
        FieldSalesTaxTextBox.Text = "tax"
        FieldFreightTextBox.Text = "shipping"
        FieldTotalOrderTextBox.Text = "chargetotal"

        If Val(SendTypeTextBox.Text) <> 13 Then
            ' DomainNameTextBox is read only at this moment. Because the markup is skipped when
            ' code 13 is already active, a later domain change reaches the markup only after
            ' switching to another preset and back.
            FieldSendInfoTextBox.Text = "<form name='Send' OnSubmit='if (CheckField()) return true; else return false;' target='_blank' method='post' action='https://www.linkpointcentral.com/lpc/servlet/lppay'>" & vbCrLf & _
                                       "<input type='hidden' name='storename' value='VARI=OrderGateway'>" & vbCrLf & _
                                       "<input type='hidden' name='mode' value='Fullpay'>" & vbCrLf & _
                                       "<input type='hidden' name='txnorg' value='eci'>" & vbCrLf & _
                                       "<input type='hidden' name='txntype' value='sale'>" & vbCrLf & _
                                       "<input type='hidden' name='oid' value=''>" & vbCrLf & _
                                       "<input type='hidden' name='responseSuccessURL' value='" & DomainNameTextBox.Text & "'>" & vbCrLf & _
                                       "<input type='hidden' name='SendType' value='13'>" & vbCrLf
        End If
        ' Must stay after every guard above, since each guard reads the previous code. Storing it
        ' earlier would make a switch look like a re-selection and skip the reset.
        SendTypeTextBox.Text = 13
        MsgBox("Be sure to login into your accont then go to 'Connect Settings' and set the 'Submission Form URL' to " & DomainNameTextBox.Text & "checkout.html", MsgBoxStyle.Information)
    End Sub


    ''' <summary>
    ''' Uses code 10 and relabels all three gateway fields. The markup below has three placeholder
    ''' tokens: VARI=OrderGateway, VARI=ConfGateway and VARI=TypeGateway.
    ''' </summary>
    Public Sub SetRedFinGateway()
        If Val(SendTypeTextBox.Text) <> 10 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "Username:"
        If Val(SendTypeTextBox.Text) <> 10 Then
            FieldOrderTextBox.Text = ""
        End If
        FieldConfirmationLabel.Text = "Password:"
        If Val(SendTypeTextBox.Text) <> 10 Then
            FieldConfirmationTextBox.Text = ""
        End If
        FieldPayTypeLabel.Text = "Trans. Type:"
        If Val(SendTypeTextBox.Text) <> 10 Then
            FieldPayTypeTextBox.Text = ""
        End If
        If Val(SendTypeTextBox.Text) <> 10 Then
            ' The VARI= tokens are written into the markup literally; nothing in this method
            ' replaces them with the entered values. Submission goes ahead only when the page's
            ' CheckField() returns true, and it opens in a new window through target='_blank'.
            FieldSendInfoTextBox.Text = "<form action='https://orders.example/order_form/sslorder.asp' target='_blank' method='post' name='Send' OnSubmit='if (CheckField()) return true; else return false;'>" & vbCrLf & _
                                        "<input type='hidden' name='x_username' value='VARI=OrderGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='x_password' value='VARI=ConfGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='x_transtype' value='VARI=TypeGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='SendType' value='10'>"
        End If
        SendTypeTextBox.Text = 10
    End Sub

    Public Sub SetGoogleCheckoutGateway()
        ' Code 0 is also what Val returns for an empty or non-numeric SendTypeTextBox. On a form
        ' with no code yet, this preset therefore counts as already active: SetDefault is skipped,
        ' the order field is kept and no markup is written.
        If Val(SendTypeTextBox.Text) <> 0 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "Merchant ID:"
        If Val(SendTypeTextBox.Text) <> 0 Then
            FieldOrderTextBox.Text = ""
        End If
        ' Runs whatever the guard decides, so the freight field name is reset on every call.
        FieldFreightTextBox.Text = "Shipamount"
        If Val(SendTypeTextBox.Text) <> 0 Then
            ' Here the VARI=OrderGateway token sits inside the action URL's path rather than in a
            ' hidden input. The empty _charset_ input is paired with accept-charset='utf-8' on the
            ' form.
            FieldSendInfoTextBox.Text = "<form name='Send' OnSubmit='if (CheckField()) return true; else return false;' target='_blank' method='POST' action='https://checkout.google.com/api/checkout/v2/checkoutForm/Merchant/VARI=OrderGateway' accept-charset='utf-8'>" & vbCrLf & _
                                        "<input type='hidden' name='_charset_'/>" & vbCrLf & _
                                        "<input type='hidden' name='SendType' value='0'>" & vbCrLf
        End If
        SendTypeTextBox.Text = 0
    End Sub

    Public Sub SetPagSeguroGateway()
        ' Uses code 11. Only the order field is relabelled, so the other labels keep whatever
        ' SetDefault or an earlier preset left.
        If Val(SendTypeTextBox.Text) <> 11 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "E-Mail:"
        If Val(SendTypeTextBox.Text) <> 11 Then
            FieldOrderTextBox.Text = ""
        End If
        If Val(SendTypeTextBox.Text) <> 11 Then
            FieldSendInfoTextBox.Text = "<form name='Send' OnSubmit='if (CheckField()) return true; else return false;' target='_blank' method='POST' action='https://pagseguro.uol.com.br/checkout/checkout.jhtml' accept-charset='utf-8'>" & vbCrLf & _
                                        "<input type='hidden' name='_charset_'/>" & vbCrLf & _
                                        "<input type='hidden' name='SendType' value='0'>" & vbCrLf
        End If
        ' Code 11 is stored here, whatever value the markup's hidden SendType input carries.
        SendTypeTextBox.Text = 11
    End Sub

    Public Sub SetPagamentoDigitalGateway()
        ' Uses code 12 and follows the same switch-or-reselect guard as the other
        ' single-credential presets.
        If Val(SendTypeTextBox.Text) <> 12 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "E-Mail:"
        If Val(SendTypeTextBox.Text) <> 12 Then
            FieldOrderTextBox.Text = ""
        End If
        If Val(SendTypeTextBox.Text) <> 12 Then
            ' The markup has only the form tag and one hidden input; no VARI= token is written
            ' into it.
            FieldSendInfoTextBox.Text = "<form name='Send' OnSubmit='if (CheckField()) return true; else return false;' target='_blank' method='POST' action='https://www.pagamentodigital.com.br/checkout/pay/' accept-charset='utf-8'>" & vbCrLf & _
                                        "<input type='hidden' name='SendType' value='0'>" & vbCrLf
        End If
        SendTypeTextBox.Text = 12
    End Sub

    Public Sub Set2CheckoutGateway()
        ' Uses code 3, which selects the seller-ID preset.
        If Val(SendTypeTextBox.Text) <> 3 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "Seller ID:"
        If Val(SendTypeTextBox.Text) <> 3 Then
            FieldOrderTextBox.Text = ""
        End If
        ' Sets the description and amount field names to the x_-prefixed names this form posts.
        ' Like the other field-name lines, this runs even on re-selection.
        FieldItemsTextBox.Text = "x_Description"
        FieldTotalOrderTextBox.Text = "x_Amount"
        If Val(SendTypeTextBox.Text) <> 3 Then
            ' Includes a fixed x_version value of 3.1 and requests the payment form through
            ' x_show_form. The seller ID reaches the markup only as the VARI=OrderGateway token.
            FieldSendInfoTextBox.Text = "<form name='Send' OnSubmit='if (CheckField()) return true; else return false;' target='_blank' method=post action='https://www.2checkout.com/2co/buyer/purchase'>" & vbCrLf & _
                                        "<input type='hidden' name='x_version' value='3.1'>" & vbCrLf & _
                                        "<input type='hidden' name='x_login' value='VARI=OrderGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='x_show_form' value='payment_form'>" & vbCrLf & _
                                        "<input type='hidden' name='SendType' value='3'>" & vbCrLf
        End If
        SendTypeTextBox.Text = 3
    End Sub

    Public Sub SetAuthorizeNetGateway()
        ' Uses code 6, which is a two-credential preset: the login ID goes in the order field and
        ' the transaction key in the confirmation field.
        If Val(SendTypeTextBox.Text) <> 6 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "Login ID:"
        If Val(SendTypeTextBox.Text) <> 6 Then
            FieldOrderTextBox.Text = ""
        End If
        ' The confirmation field is relabelled here because this preset's markup carries the
        ' VARI=ConfGateway token as well as VARI=OrderGateway.
        FieldConfirmationLabel.Text = "Transaction Key:"
        If Val(SendTypeTextBox.Text) <> 6 Then
            FieldConfirmationTextBox.Text = ""
        End If
        If Val(SendTypeTextBox.Text) <> 6 Then
            ' The token values in these hidden inputs are written exactly as shown and are not
            ' altered by this method.
            FieldSendInfoTextBox.Text = "<form action='https://orders.example/order_form/sslorder.asp' target='_blank' method='post' name='Send' OnSubmit='if (CheckField()) return true; else return false;'>" & vbCrLf & _
                                        "<input type='hidden' name='xloginid' value='sE7VARI=OrderGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='xtxnkey' value='z2DVARI=ConfGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='SendType' value='6'>"
        End If
        SendTypeTextBox.Text = 6
    End Sub

    Public Sub SetNochexGateway()
        ' Uses code 8. Three field names are reset below on every call, but the markup is written
        ' only on a switch.
        If Val(SendTypeTextBox.Text) <> 8 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "Merchant ID:"
        If Val(SendTypeTextBox.Text) <> 8 Then
            FieldOrderTextBox.Text = ""
        End If
        FieldFreightTextBox.Text = "Shipamount"
        FieldItemsTextBox.Text = "description"
        FieldTotalOrderTextBox.Text = "amount"
        If Val(SendTypeTextBox.Text) <> 8 Then
            FieldSendInfoTextBox.Text = "<form name='Send' OnSubmit='if (CheckField()) return true; else return false;' target='_blank' method='post' action='https://secure.nochex.com/'>" & vbCrLf & _
                                        "<input type='hidden' name='merchant_id' value='VARI=OrderGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='logo' value='" + DomainNameTextBox.Text + LogoImageTextBox.Text + "'>" & vbCrLf & _
                                        "<input type='hidden' name='returnurl' value='" & DomainNameTextBox.Text & "'>" & vbCrLf & _
                                        "<input type='hidden' name='SendType' value='8'>" & vbCrLf & _
                                        "<script language=""JavaScript"">" & vbCrLf & _
                                        "   document.writeln(""<input type='hidden' name='order_id' Value='""+AutoNumber+""'>"");" & vbCrLf & _
                                        "</script>" & vbCrLf
        End If
        SendTypeTextBox.Text = 8
    End Sub


    Public Sub SetPayPalGateway()
        ' Uses code 9. It relabels the order and confirmation fields as vendor and partner IDs.
        If Val(SendTypeTextBox.Text) <> 9 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "Vendor ID:"
        If Val(SendTypeTextBox.Text) <> 9 Then
            FieldOrderTextBox.Text = ""
        End If
        FieldConfirmationLabel.Text = "Partner ID:"
        If Val(SendTypeTextBox.Text) <> 9 Then
            FieldConfirmationTextBox.Text = ""
        End If
        If Val(SendTypeTextBox.Text) <> 9 Then
            ' The form posts to a fixed order page and passes POSTURL as a hidden value next to
            ' the LOGIN and PARTNER tokens.
            FieldSendInfoTextBox.Text = "<form name='Send' OnSubmit='if (CheckField()) return true; else return false;' target='_blank' method='post' action='https://orders.example/order_form/sslorder.asp'>" & vbCrLf & _
                                        "<input type='hidden' name='LOGIN' value='VARI=OrderGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='PARTNER' value='VARI=ConfGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='POSTURL' value='https://payflowlink.paypal.com'>" & vbCrLf & _
                                        "<input type='hidden' name='SendType' value='9'>" & vbCrLf
        End If
        SendTypeTextBox.Text = 9
    End Sub


    ''' <summary>
    ''' Same labels and markup as the code 9 preset; only the code, 5, and the hidden SendType value
    ''' differ. Because the guard compares codes, switching between these two presets still clears
    ''' the vendor and partner IDs.
    ''' </summary>
    Public Sub SetVeriSignGateway()
        If Val(SendTypeTextBox.Text) <> 5 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "Vendor ID:"
        If Val(SendTypeTextBox.Text) <> 5 Then
            FieldOrderTextBox.Text = ""
        End If
        FieldConfirmationLabel.Text = "Partner ID:"
        If Val(SendTypeTextBox.Text) <> 5 Then
            FieldConfirmationTextBox.Text = ""
        End If
        If Val(SendTypeTextBox.Text) <> 5 Then
            FieldSendInfoTextBox.Text = "<form name='Send' OnSubmit='if (CheckField()) return true; else return false;' target='_blank' method='post' action='https://orders.example/order_form/sslorder.asp'>" & vbCrLf & _
                                        "<input type='hidden' name='LOGIN' value='VARI=OrderGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='PARTNER' value='VARI=ConfGateway'>" & vbCrLf & _
                                        "<input type='hidden' name='POSTURL' value='https://payflowlink.paypal.com'>" & vbCrLf & _
                                        "<input type='hidden' name='SendType' value='5'>" & vbCrLf
        End If
        SendTypeTextBox.Text = 5
    End Sub

    Public Sub SetWorldPayGateway()
        ' Uses code 4 and relabels all three gateway fields to fill the instId, cartId and
        ' currency tokens.
        If Val(SendTypeTextBox.Text) <> 4 Then
            SetDefault()
        End If
        FieldOrderLabel.Text = "Installation ID:"
        If Val(SendTypeTextBox.Text) <> 4 Then
            FieldOrderTextBox.Text = ""
        End If
        FieldConfirmationLabel.Text = "Cart Identify:"
        If Val(SendTypeTextBox.Text) <> 4 Then
            FieldConfirmationTextBox.Text = ""
        End If
        FieldPayTypeLabel.Text = "Currency Code:"
        If Val(SendTypeTextBox.Text) <> 4 Then
            FieldPayTypeTextBox.Text = ""
        End If
        FieldItemsTextBox.Text = "desc"
        FieldTotalTextBox.Text = "amount"

        ' Unlike the other presets, this markup is rewritten on every call, including a
        ' re-selection of code 4, so hand edits to FieldSendInfoTextBox are replaced each time
        ' this runs.
        FieldSendInfoTextBox.Text = "<form name='Send' OnSubmit='if (CheckField()) return true; else return false;' target='_blank' method=post action='https://select.worldpay.com/wcc/purchase'>" & vbCrLf & _
                                       "<input type='hidden' name='instId' value='VARI=OrderGateway'>" & vbCrLf & _
                                       "<input type='hidden' name='cartId' value='VARI=ConfGateway'>" & vbCrLf & _
                                       "<input type='hidden' name='currency' value='VARI=TypeGateway'>" & vbCrLf & _
                                       "<input type='hidden' name='SendType' value='4'>" & vbCrLf
        SendTypeTextBox.Text = 4
    End Sub


    Private Sub LocationsButton0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton0.Click
        ' Parents the Locations form under MDIMain before showing it, so it opens as an MDI child
        ' window.
        Locations.MdiParent = MDIMain
        Locations.Show()
        Locations.BringToFront()
        ' Column indexes 1 through 9 must exist by this point, or the Columns indexer throws. The
        ' grid therefore needs at least ten columns once Show has run. Columns 2–6 are hidden,
        ' columns 7–9 are shown and column 0 is left unchanged.
        Locations.LocationsDataGridView.Columns(1).Width = 300
        Locations.LocationsDataGridView.Columns(2).Visible = False
        Locations.LocationsDataGridView.Columns(3).Visible = False
        Locations.LocationsDataGridView.Columns(4).Visible = False
        Locations.LocationsDataGridView.Columns(5).Visible = False
        Locations.LocationsDataGridView.Columns(6).Visible = False
        Locations.LocationsDataGridView.Columns(7).Visible = True
        Locations.LocationsDataGridView.Columns(8).Visible = True
        Locations.LocationsDataGridView.Columns(9).Visible = True
    End Sub

    Public Sub GoRedo()

        ' Any exception from Redo is caught and discarded, so a failed redo leaves the form
        ' unchanged with no message.
        Try
            frmUndoRedoManager.Redo()
        Catch ex As Exception

        End Try

    End Sub
    Public Sub GoUndo()

        ' As with GoRedo, failures are swallowed silently. The enabled state of the menu items
        ' comes only from the manager's CanUndoChanged event, not from this call.
        Try
            frmUndoRedoManager.Undo()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Keeps the Redo menu item and ToolStripButton2 in step with the manager, so the user can act
    ''' on redo only while the manager reports CanRedo.
    ''' </summary>
    Private Sub frmUndoRedoManager_CanRedoChanged(ByVal Sender As Object, ByVal CanRedo As Boolean) Handles frmUndoRedoManager.CanRedoChanged
        MDIMain.RedoToolStripMenuItem.Enabled = CanRedo
        MDIMain.ToolStripButton2.Enabled = CanRedo

    End Sub

    Private Sub frmUndoRedoManager_CanUndoChanged(ByVal Sender As Object, ByVal CanUndo As Boolean) Handles frmUndoRedoManager.CanUndoChanged
        ' ToolStripButton1 is the toolbar counterpart of the Undo menu item and always gets the
        ' same enabled state.
        MDIMain.UndoToolStripMenuItem.Enabled = CanUndo
        MDIMain.ToolStripButton1.Enabled = CanUndo
    End Sub

    Private Sub frmUndoRedoManager_UndoRedoStacksChanged(ByVal Sender As Object) Handles frmUndoRedoManager.UndoRedoStacksChanged

        ' Each stack is shown starting on a second line because of the leading vbCrLf, and both
        ' boxes are refreshed on every stack change.
        txtRedo.Text = vbCrLf & frmUndoRedoManager.GetRedoStack
        txtUndo.Text = vbCrLf & frmUndoRedoManager.GetUndoStack
    End Sub


    ''' <summary>
    ''' Each of the eight CheckedChanged handlers enables or disables its own name box and size box
    ''' together. Unchecking a row disables both boxes but keeps their contents.
    ''' </summary>
    Private Sub FieldEnable1CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldEnable1CheckBox.CheckedChanged
        If FieldEnable1CheckBox.Checked Then
            FieldName1TextBox.Enabled = True
            FieldSize1TextBox.Enabled = True
        Else
            FieldName1TextBox.Enabled = False
            FieldSize1TextBox.Enabled = False
        End If
    End Sub
    Private Sub FieldEnable2CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldEnable2CheckBox.CheckedChanged
        If FieldEnable2CheckBox.Checked Then
            FieldName2TextBox.Enabled = True
            FieldSize2TextBox.Enabled = True
        Else
            FieldName2TextBox.Enabled = False
            FieldSize2TextBox.Enabled = False
        End If
    End Sub
    Private Sub FieldEnable3CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldEnable3CheckBox.CheckedChanged
        If FieldEnable3CheckBox.Checked Then
            FieldName3TextBox.Enabled = True
            FieldSize3TextBox.Enabled = True
        Else
            FieldName3TextBox.Enabled = False
            FieldSize3TextBox.Enabled = False
        End If
    End Sub
    Private Sub FieldEnable4CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldEnable4CheckBox.CheckedChanged
        If FieldEnable4CheckBox.Checked Then
            FieldName4TextBox.Enabled = True
            FieldSize4TextBox.Enabled = True
        Else
            FieldName4TextBox.Enabled = False
            FieldSize4TextBox.Enabled = False
        End If
    End Sub
    Private Sub FieldEnable5CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldEnable5CheckBox.CheckedChanged
        If FieldEnable5CheckBox.Checked Then
            FieldName5TextBox.Enabled = True
            FieldSize5TextBox.Enabled = True
        Else
            FieldName5TextBox.Enabled = False
            FieldSize5TextBox.Enabled = False
        End If
    End Sub
    Private Sub FieldEnable6CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldEnable6CheckBox.CheckedChanged
        If FieldEnable6CheckBox.Checked Then
            FieldName6TextBox.Enabled = True
            FieldSize6TextBox.Enabled = True
        Else
            FieldName6TextBox.Enabled = False
            FieldSize6TextBox.Enabled = False
        End If
    End Sub
    Private Sub FieldEnable7CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldEnable7CheckBox.CheckedChanged
        If FieldEnable7CheckBox.Checked Then
            FieldName7TextBox.Enabled = True
            FieldSize7TextBox.Enabled = True
        Else
            FieldName7TextBox.Enabled = False
            FieldSize7TextBox.Enabled = False
        End If
    End Sub
    Private Sub FieldEnable8CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldEnable8CheckBox.CheckedChanged
        If FieldEnable8CheckBox.Checked Then
            FieldName8TextBox.Enabled = True
            FieldSize8TextBox.Enabled = True
        Else
            FieldName8TextBox.Enabled = False
            FieldSize8TextBox.Enabled = False
        End If
    End Sub
    Private Sub FieldName1TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldName1TextBox.LostFocus
        ' Trims first so that input made only of spaces counts as empty. For example, "   "
        ' becomes "" and then falls back to "Extra 1".
        FieldName1TextBox.Text = Trim(FieldName1TextBox.Text)
        If FieldName1TextBox.Text = "" Then
            FieldName1TextBox.Text = "Extra 1"
        End If
    End Sub
    Private Sub FieldName2TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldName2TextBox.LostFocus
        ' The same trim-and-default rule as row 1, with the numbered fallback "Extra 2".
        FieldName2TextBox.Text = Trim(FieldName2TextBox.Text)
        If FieldName2TextBox.Text = "" Then
            FieldName2TextBox.Text = "Extra 2"
        End If
    End Sub
    Private Sub FieldName3TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldName3TextBox.LostFocus
        FieldName3TextBox.Text = Trim(FieldName3TextBox.Text)
        If FieldName3TextBox.Text = "" Then
            FieldName3TextBox.Text = "Extra 3"
        End If
    End Sub
    Private Sub FieldName4TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldName4TextBox.LostFocus
        FieldName4TextBox.Text = Trim(FieldName4TextBox.Text)
        If FieldName4TextBox.Text = "" Then
            FieldName4TextBox.Text = "Extra 4"
        End If
    End Sub
    Private Sub FieldName5TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldName5TextBox.LostFocus
        FieldName5TextBox.Text = Trim(FieldName5TextBox.Text)
        If FieldName5TextBox.Text = "" Then
            FieldName5TextBox.Text = "Extra 5"
        End If
    End Sub
    Private Sub FieldName6TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldName6TextBox.LostFocus
        FieldName6TextBox.Text = Trim(FieldName6TextBox.Text)
        If FieldName6TextBox.Text = "" Then
            FieldName6TextBox.Text = "Extra 6"
        End If
    End Sub
    Private Sub FieldName7TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldName7TextBox.LostFocus
        FieldName7TextBox.Text = Trim(FieldName7TextBox.Text)
        If FieldName7TextBox.Text = "" Then
            FieldName7TextBox.Text = "Extra 7"
        End If
    End Sub
    Private Sub FieldName8TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldName8TextBox.LostFocus
        FieldName8TextBox.Text = Trim(FieldName8TextBox.Text)
        If FieldName8TextBox.Text = "" Then
            FieldName8TextBox.Text = "Extra 8"
        End If
    End Sub
    Private Sub FieldSize1TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FieldSize1TextBox.KeyPress
        ' Allows only ASCII 48–57, the digits 0–9, plus Backspace, which is code 8 through
        ' Keys.Back. For example, "a" (97) and "-" (45) are both replaced with Chr(0). This runs
        ' only on typed keys, so it does not check text placed in the box by other means.
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> System.Windows.Forms.Keys.Back Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub FieldSize2TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FieldSize2TextBox.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> System.Windows.Forms.Keys.Back Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub FieldSize3TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FieldSize3TextBox.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> System.Windows.Forms.Keys.Back Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub FieldSize4TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FieldSize4TextBox.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> System.Windows.Forms.Keys.Back Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub FieldSize5TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FieldSize5TextBox.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> System.Windows.Forms.Keys.Back Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub FieldSize6TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FieldSize6TextBox.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> System.Windows.Forms.Keys.Back Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub FieldSize7TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FieldSize7TextBox.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> System.Windows.Forms.Keys.Back Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub FieldSize8TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FieldSize8TextBox.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If (KeyAscii < 48 Or KeyAscii > 57) And KeyAscii <> System.Windows.Forms.Keys.Back Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Val reads the leading number and ignores what follows, so "" and "0" both become 1 while
    ''' "12x" counts as 12 and is kept. The integer 1 is converted to the text "1" on assignment.
    ''' </summary>
    Private Sub FieldSize1TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldSize1TextBox.LostFocus
        If Val(FieldSize1TextBox.Text) <= 0 Then
            FieldSize1TextBox.Text = 1
        End If
    End Sub
    Private Sub FieldSize2TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldSize2TextBox.LostFocus
        ' Same minimum-of-1 rule for size box 2. All eight size boxes share it, so a size is never
        ' left at zero or blank once focus leaves the box.
        If Val(FieldSize2TextBox.Text) <= 0 Then
            FieldSize2TextBox.Text = 1
        End If
    End Sub
    Private Sub FieldSize3TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldSize3TextBox.LostFocus
        If Val(FieldSize3TextBox.Text) <= 0 Then
            FieldSize3TextBox.Text = 1
        End If
    End Sub
    Private Sub FieldSize4TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldSize4TextBox.LostFocus
        If Val(FieldSize4TextBox.Text) <= 0 Then
            FieldSize4TextBox.Text = 1
        End If
    End Sub
    Private Sub FieldSize5TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldSize5TextBox.LostFocus
        If Val(FieldSize5TextBox.Text) <= 0 Then
            FieldSize5TextBox.Text = 1
        End If
    End Sub
    Private Sub FieldSize6TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldSize6TextBox.LostFocus
        If Val(FieldSize6TextBox.Text) <= 0 Then
            FieldSize6TextBox.Text = 1
        End If
    End Sub
    Private Sub FieldSize7TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldSize7TextBox.LostFocus
        If Val(FieldSize7TextBox.Text) <= 0 Then
            FieldSize7TextBox.Text = 1
        End If
    End Sub
    Private Sub FieldSize8TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldSize8TextBox.LostFocus
        If Val(FieldSize8TextBox.Text) <= 0 Then
            FieldSize8TextBox.Text = 1
        End If
    End Sub
    Private Sub EnableInventoryCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableInventoryCheckBox.CheckedChanged
        ' The Product controls change only while that form is visible, so a Product form opened
        ' later gets its state from elsewhere.
        If EnableInventoryCheckBox.Checked = True Then
            If Product.Visible = True Then
                Product.InventoryLabel.Enabled = True
                Product.InventoryTextBox.Enabled = True
                Product.Button1.Enabled = True
            End If
            ' Both branches close a visible Inventory form, so switching the checkbox either way
            ' always dismisses an open inventory window.
            If Inventory.Visible = True Then
                Inventory.Close()
            End If
        Else
            If Product.Visible = True Then
                Product.InventoryLabel.Enabled = False
                Product.InventoryTextBox.Enabled = False
                Product.Button1.Enabled = False
            End If
            If Inventory.Visible = True Then
                Inventory.Close()
            End If
        End If
    End Sub
End Class
