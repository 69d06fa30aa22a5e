''' <summary>The store settings (Tools > General Information) and the forms opened from them: locations, discounts, coupons; and the social network settings.</summary>
Public Class GeneralInformationTests

    ''' <summary>
    ''' Read through My.Forms each time, so after a form is closed and opened again the tests reach
    ''' the instance now shown, not one kept from before.
    ''' </summary>
    Private Shared ReadOnly Property Main As MDIMain
        Get
            Return VALVOFEN.My.MyProject.Forms.MDIMain
        End Get
    End Property

    Private Shared ReadOnly Property Settings As GeneralInformation
        Get
            Return VALVOFEN.My.MyProject.Forms.GeneralInformation
        End Get
    End Property

    ''' <summary>A new program folder, the main window shown and the settings opened from Tools with the store details they require.</summary>
    Private Shared Sub OpenSettings()
        ' Each settings test starts from a new program folder, so values never saved read as that
        ' folder's own, such as CompanyName "" and MenuWidth 150 in the last test.
        NewAppFolder()
        OpenMain()
        OnUi(Sub()
                 Main.GeneralInformationToolStripMenuItem.PerformClick()
                 Settings.CompanyNameTextBox.Text = "Acme Tools"
                 Settings.CountryTextBox.Text = "Canada"
                 ' The mixed-case address is stored in lower case, as the first test's assertion
                 ' on Email shows.
                 Settings.EmailTextBox.Text = "Shop@Acme.example"
             End Sub)
    End Sub

    ''' <summary>Raises a control's event as the user's action does (a tab's Click, a box's LostFocus).</summary>
    Private Shared Sub Raise(ByVal vControl As Control, ByVal vEvent As String)
        ' The method name is "On" plus the event, so "LostFocus" gives Control.OnLostFocus; the
        ' protected method is called through reflection with EventArgs.Empty, which suits On
        ' methods that take a plain EventArgs.
        GetType(Control).GetMethod("On" & vEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(vControl, {EventArgs.Empty})
    End Sub

    Private Shared Sub ClickTab(ByVal vPage As TabPage)
        ' The page is selected before Click is raised, so the form's Click handling sees the new
        ' tab; setting SelectedTab alone raises no Click.
        Settings.TabControl1.SelectedTab = vPage
        Raise(Settings.TabControl1, "Click")
    End Sub

    ''' <summary>
    ''' Only the first row is read. In VB CInt(True) is -1, so a True column becomes "1" and False
    ''' becomes "0"; any other value goes through CStr.
    ''' </summary>
    Private Shared Function Values(ByVal vSql As String) As String()
        ' Yes/no columns as 1/0, however the database hands them back.
        Return Query(vSql).Rows(0).ItemArray.Select(Function(v) If(TypeOf v Is Boolean, CStr(-CInt(v)), CStr(v))).ToArray()
    End Function

    <Fact>
    Public Sub CompanyDetailsAndLayoutAreAppliedAndCancelDiscards()
        OpenSettings()
        Dim vShown As String = ""
        ' AnswerFileDialog is called before the click that shows the dialog.
        AnswerFileDialog(Picture("logo.gif"))
        OnUi(Sub()
                 Settings.ButtonGetImageS.PerformClick()
                 ' Captured before the box is emptied, so the last part of vShown holds the picked
                 ' name, logo.gif.
                 Dim vPicked As String = Settings.LogoImageTextBox.Text
                 Settings.ItemsPerScreenTextBox.Text = "20"
                 Settings.ItemsRowTextBox.Text = "4"
                 Settings.MenuWidthTextBox.Text = "180"
                 Settings.DomainNameTextBox.Text = "www.acme.example"
                 ' The logo box emptied and left is refilled by the checks, and saved so.
                 Settings.LogoImageTextBox.Focus()
                 Settings.LogoImageTextBox.Text = ""
                 ' Focus moves to another box so the logo box's leave checks run before Apply
                 ' reads it.
                 Settings.CompanyNameTextBox.Focus()
                 Settings.ButtonApply.PerformClick()
                 Settings.CompanyNameTextBox.Text = "Other Name"
                 ' Cancel after Apply discards only the later change: the reopened form still
                 ' shows Acme Tools and the applied width 180.
                 Settings.ButtonCancel.PerformClick()
                 Main.GeneralInformationToolStripMenuItem.PerformClick()
                 vShown = Settings.CompanyNameTextBox.Text & "|" & Settings.MenuWidthTextBox.Text & "|" & Settings.LogoImageTextBox.Text & "|" & vPicked
             End Sub)
        Assert.Equal("Acme Tools|180|blank.gif|logo.gif", vShown)
        Assert.True(File.Exists(Path.Combine(vAppPath, "Images", "logo.gif")))
        Assert.Equal({"Acme Tools", "Canada", "shop@acme.example", "http://www.acme.example/", "20", "4", "180", "blank.gif"},
                     Values("SELECT CompanyName, Country, Email, DomainName, ItemsPerScreen, ItemsRow, MenuWidth, LogoImage FROM General"))
        ' An https address is kept as typed, and a PNG logo wider than 600 pixels is stored 600 wide.
        Dim vWide As String = Path.Combine(vAppPath, "pictures", "wide.png")
        ' 1200 by 300 scaled to 600 wide keeps the ratio: 300 × 600 / 1200 = 150, the height
        ' asserted below.
        Using vBitmap As New Drawing.Bitmap(1200, 300)
            vBitmap.Save(vWide, Drawing.Imaging.ImageFormat.Png)
        End Using
        AnswerFileDialog(vWide)
        OnUi(Sub()
                 Settings.ButtonGetImageS.PerformClick()
                 Settings.DomainNameTextBox.Focus()
                 Settings.DomainNameTextBox.Text = "https://www.acme.example"
                 Settings.CompanyNameTextBox.Focus()
                 Settings.ButtonApply.PerformClick()
             End Sub)
        ' The Using block disposes the image, releasing the file Image.FromFile keeps open.
        Using vLogo As Drawing.Image = Drawing.Image.FromFile(Path.Combine(vAppPath, "Images", "wide.png"))
            Assert.Equal(New Drawing.Size(600, 150), vLogo.Size)
        End Using
        Assert.Equal({"https://www.acme.example/", "wide.png"}, Values("SELECT DomainName, LogoImage FROM General"))
        ' A logo or PayPal picture that cannot be copied into Images (the folder is gone) is reported and not named.
        Directory.Delete(Path.Combine(vAppPath, "Images"), True)
        ' Two answers, in the order the two dialogs open: first the logo button, then Button3 on
        ' TabPage2 for the PayPal picture.
        AnswerFileDialog(Picture("new.gif"), Picture("pay.gif"))
        Dim vBefore As String = "", vAfter As String = ""
        OnUi(Sub()
                 ' GroupName1TextBox holds the PayPal picture's name, as the next test's saved
                 ' GroupName1 shows.
                 vBefore = Settings.LogoImageTextBox.Text & "|" & Settings.GroupName1TextBox.Text
                 Settings.ButtonGetImageS.PerformClick()
                 ClickTab(Settings.TabPage2)
                 Settings.Button3.PerformClick()
                 vAfter = Settings.LogoImageTextBox.Text & "|" & Settings.GroupName1TextBox.Text
             End Sub)
        Assert.Equal(vBefore, vAfter)
        ' Each failed copy gives one message naming Images, so exactly two are expected.
        Assert.Equal(2, Messages.Where(Function(m) m.Contains("Images")).Count())
    End Sub

    <Fact>
    Public Sub BasketPaymentListAndPayPalAreSaved()
        OpenSettings()
        Dim vList As String = ""
        AnswerFileDialog(Picture("paypal.gif"))
        OnUi(Sub()
                 ClickTab(Settings.TabPage2)
                 Settings.EnablePayPalCheckBox.Checked = True
                 ' With PayPal enabled and its checkout option chosen, BasketType is saved as 3.
                 Settings.optPayPalCheckout.Checked = True
                 Settings.PayPalTextBox.Text = "pay@acme.example"
                 Settings.PayPalCurrencyTextBox.Text = "Euros"
                 ' Button3 picks the PayPal picture; it is copied into Images and its name saved
                 ' in GroupName1.
                 Settings.Button3.PerformClick()
                 For Each vOption As String In {"Cash", "Check"}
                     Settings.txtAddOption.Text = vOption
                     Settings.ButtonAdd.PerformClick()
                 Next
                 Settings.OptionsList.SelectedIndex = 0
                 Settings.ButtonDown.PerformClick()
                 vList = String.Join(",", Settings.OptionsList.Items.Cast(Of String)) & "|" & Settings.GroupName1TextBox.Enabled
                 Settings.ButtonOK.PerformClick()
             End Sub)
        Assert.Equal("Cash,Check|True", vList)
        Assert.True(File.Exists(Path.Combine(vAppPath, "Images", "paypal.gif")))
        ' Payment puts a "^" after each option, so Cash and Check give "Cash^Check^"; EnablePayPal
        ' comes back as 1 through Values.
        Assert.Equal({"3", "1", "pay@acme.example", "Euros", "Cash^Check^", "paypal.gif"},
                     Values("SELECT BasketType, EnablePayPal, PayPal, PayPalCurrency, Payment, GroupName1 FROM General"))
    End Sub

    <Fact>
    Public Sub OrderFormAndGatewayAreSetFromTheToolsMenu()
        OpenSettings()
        Dim vShown As String = ""
        OnUi(Sub()
                 ' This menu item opens the settings on TabPage6 with txtMerchant already holding
                 ' a merchant, which vShown records before another is chosen.
                 Main.SendFormConfigCreditCardGatewayToolStripMenuItem.PerformClick()
                 vShown = Settings.TabControl1.SelectedTab.Name & " " & Settings.txtMerchant.Text
                 ' Choosing this gateway relabels FieldOrderLabel as "Login ID:" and disables the
                 ' pay type box, both read right after.
                 Settings.txtMerchant.SelectedItem = "AuthorizeNet"
                 vShown &= " " & Settings.FieldOrderLabel.Text & " " & Settings.FieldPayTypeTextBox.Enabled
                 Settings.FieldOrderTextBox.Text = "login-id"
                 Settings.FieldConfirmationTextBox.Text = "tx-key"
                 Settings.EncryptedCheckBox.Checked = True
                 Settings.ButtonApply.PerformClick()
             End Sub)
        Assert.Equal("TabPage6 FenmeRia, Inc. Login ID: False", vShown)
        Dim vRow As String() = Values("SELECT SendType, FieldOrder, FieldConfirmation, Encrypted, FieldSendInfo FROM General")
        ' Only the first four columns are compared exactly; FieldSendInfo holds generated form
        ' text and is checked only for its login field name.
        Assert.Equal({"6", "login-id", "tx-key", "1"}, vRow.Take(4).ToArray())
        Assert.Contains("name='xloginid'", vRow(4))
    End Sub

    <Fact>
    Public Sub TaxesAreSaved()
        OpenSettings()
        OnUi(Sub()
                 ClickTab(Settings.TabPage3)
                 Settings.TaxName1TextBox.Text = "GST"
                 ' Only tax 1 applies to shipping; the untouched Tax2Shipping is saved as 0.
                 Settings.Tax1ShippingCheckBox.Checked = True
                 Settings.TaxName2TextBox.Text = "PST"
                 Settings.ButtonOK.PerformClick()
             End Sub)
        Assert.Equal({"GST", "PST", "1", "0"}, Values("SELECT TaxName1, TaxName2, Tax1Shipping, Tax2Shipping FROM General"))
    End Sub

    <Fact>
    Public Sub ShippingByCarrierWeightAndRangeTable()
        OpenSettings()
        Dim vModes As New List(Of String)
        Dim vRanges As String = ""
        OnUi(Sub()
                 ' A shop whose currency is the dollar, as the range table's "$" handling expects.
                 Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("en-US")
                 ClickTab(Settings.TabPage4)
                 ' Each combo index sets a type code and shows a group: C for the carrier box, R
                 ' for the range table, W for weight. Index 0 gives "0C", 1 "3R", 2 "1W", 3 "2W".
                 For i As Integer = 0 To 3
                     Settings.ComboBoxShipping.SelectedIndex = i
                     vModes.Add(Settings.TypeShippingTextBox.Text & If(Settings.GroupBoxUPS.Visible, "C", "") & If(Settings.GroupBoxRange.Visible, "R", "") & If(Settings.GroupBoxPound.Visible, "W", ""))
                 Next
                 ' By weight: a second method with its limits and handling fee.
                 Settings.ComboBoxShipping.SelectedIndex = 2
                 ' Ticking the second method enables TabPage9 but leaves TabPage10 disabled,
                 ' recorded as "True False".
                 Settings.Enable2MethodCheckBox.Checked = True
                 vModes.Add(Settings.TabPage9.Enabled & " " & Settings.TabPage10.Enabled)
                 Settings.Method2NameTextBox.Text = "Express"
                 Settings.Min1MethodTextBox.Text = "5"
                 Settings.Free1MethodTextBox.Text = "100"
                 Settings.HandlingFeeTextBox1.Text = "2.5"
                 ' Apply saves the weight settings now; the later switch to the range table leaves
                 ' TypeShipping at 3 when OK saves.
                 Settings.ButtonApply.PerformClick()
                 ' By range table: each range starts a cent above the end of the one before.
                 Settings.ComboBoxShipping.SelectedIndex = 1
                 Settings.Sh6TableBoxTextBox.Text = "1000"
                 ' ValidateChildren runs the boxes' validation without moving focus. With 1000 as
                 ' Sh6's end, by the time vRanges is read the next range starts at $1000.01 and
                 ' Sh7 shows $1001.00.
                 Settings.ValidateChildren()
                 Settings.Sh0TableBoxTextBoxP.Text = "7"
                 ' LostFocus is raised directly, since no real focus change happens here; 7 is
                 ' then shown as $7.00.
                 Raise(Settings.Sh0TableBoxTextBoxP, "LostFocus")
                 ' An emptied cost is left empty.
                 Settings.Sh1TableBoxTextBoxP.Text = ""
                 Raise(Settings.Sh1TableBoxTextBoxP, "LostFocus")
                 vRanges = Settings.ShTableStart1.Text & " " & Settings.Sh7TableBoxTextBox.Text & " " & Settings.Sh0TableBoxTextBoxP.Text & " [" & Settings.Sh1TableBoxTextBoxP.Text & "]"
                 ' OK saves the range values read back below, 1000, 1001 and 7, without the dollar
                 ' sign or cents.
                 Settings.ButtonOK.PerformClick()
             End Sub)
        Assert.Equal({"0C", "3R", "1W", "2W", "True False"}, vModes.ToArray())
        Assert.Equal("$1000.01 $1001.00 $7.00 []", vRanges)
        Assert.Equal({"3", "1", "Express", "5", "100", "2.5", "1000", "1001", "7"},
                     Values("SELECT TypeShipping, Enable2Method, Method2Name, Min1Method, Free1Method, HandlingFee, Sh6TableBox, Sh7TableBox, Sh0TableBox FROM Shipping"))
    End Sub

    <Fact>
    Public Sub CheckoutExtraFieldsAreSaved()
        OpenSettings()
        Dim vEnabled As String = ""
        OnUi(Sub()
                 ClickTab(Settings.TabPage6)
                 ' Field 3 sits on TabPage17 of the inner tab control, selected directly without
                 ' raising Click.
                 Settings.TabControl4.SelectedTab = Settings.TabPage17
                 vEnabled = Settings.FieldName3TextBox.Enabled.ToString()
                 Settings.FieldEnable3CheckBox.Checked = True
                 ' Ticking FieldEnable3 enables the name box, so vEnabled goes from False to True.
                 vEnabled &= " " & Settings.FieldName3TextBox.Enabled
                 Settings.FieldName3TextBox.Text = "Gift note"
                 Settings.FieldSize3TextBox.Text = "40"
                 Settings.ButtonOK.PerformClick()
             End Sub)
        Assert.Equal("False True", vEnabled)
        Assert.Equal({"1", "Gift note", "40"}, Values("SELECT FieldEnable3, FieldName3, FieldSize3 FROM FormFields"))
    End Sub

    <Fact>
    Public Sub EmailReceiptMessageIsEditedFromTheToolsMenu()
        OpenSettings()
        Dim vTab As String = ""
        OnUi(Sub()
                 Main.EmailReceiptMessageToolStripMenuItem.PerformClick()
                 ' The receipt text and, in the next test, the meta keywords are both edited on
                 ' TabPage7, which each menu item opens.
                 vTab = Settings.TabControl1.SelectedTab.Name
                 Settings.ConfirmationEmailTextBox.Text = "Thank you for your order."
                 Settings.ButtonOK.PerformClick()
             End Sub)
        Assert.Equal("TabPage7", vTab)
        Assert.Equal({"Thank you for your order."}, Values("SELECT ConfirmationEmail FROM General"))
    End Sub

    <Fact>
    Public Sub MetaTagsAreEditedFromTheToolsMenu()
        OpenSettings()
        Dim vTab As String = ""
        OnUi(Sub()
                 Main.MetaTagsToolStripMenuItem.PerformClick()
                 vTab = Settings.TabControl1.SelectedTab.Name
                 Settings.KeywordsTextBox.Text = "tools, hammers"
                 Settings.ButtonOK.PerformClick()
             End Sub)
        Assert.Equal("TabPage7", vTab)
        Assert.Equal({"tools, hammers"}, Values("SELECT Keywords FROM General"))
    End Sub

    <Fact>
    Public Sub LocationsWithTaxRatesAreAddedEditedReorderedAndDeleted()
        OpenSettings()
        Dim vPositions As String = "", vInk As Boolean
        OnUi(Sub()
                 ClickTab(Settings.TabPage3)
                 ' LocationsButton0 on the taxes tab opens the Locations form.
                 Settings.LocationsButton0.PerformClick()
                 Dim vLocations = VALVOFEN.My.MyProject.Forms.Locations
                 For Each vPair In {({"Ontario", "13"}), ({"Quebec", "15"})}
                     vLocations.AddButton.PerformClick()
                     Dim vEditor = VALVOFEN.My.MyProject.Forms.LocationEditor
                     ' The first OK, with no name, is refused with "You must enter a Location
                     ' Name." and the editor stays open for the second OK.
                     vEditor.OK_Button.PerformClick()
                     vEditor.LocationTextBox.Text = vPair(0)
                     vEditor.Tax_1TextBox.Text = vPair(1)
                     vEditor.OK_Button.PerformClick()
                 Next
                 ' Find gives Quebec's row index, made current so UpButton moves that row.
                 vLocations.LocationsBindingSource.Position = vLocations.LocationsBindingSource.Find("Location", "Quebec")
                 ' The first row, not selected, shows its name.
                 vInk = ShowsText(vLocations.LocationsDataGridView, 0, 1)
                 ' Quebec, added second, moves above Ontario: its Position becomes 1 and Ontario's
                 ' 2.
                 vLocations.UpButton.PerformClick()
                 ' Column 8 of the current row, Quebec, is the one saved as Tax 2, which reads 5
                 ' below.
                 vLocations.LocationsDataGridView.CurrentRow.Cells(8).Value = 5
                 vLocations.ButtonSave.PerformClick()
                 ' Rows are listed by ID, Ontario (1) then Quebec (2), each name joined to its
                 ' Position with the SQL || operator.
                 vPositions = String.Join(",", Query("SELECT Location || Position FROM Locations ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                 vLocations.LocationsBindingSource.Position = vLocations.LocationsBindingSource.Find("Location", "Ontario")
                 ' The delete confirmation names the location; afterwards only Quebec, ID 2,
                 ' remains.
                 vLocations.ButtonDelete.PerformClick()
             End Sub)
        Assert.True(vInk)
        Assert.Equal("Ontario2,Quebec1", vPositions)
        Assert.Contains("You must enter a Location Name.", Messages)
        Assert.Contains("Are you sure you want to delete the Location (Ontario) ?", Messages)
        Assert.Equal({"2", "Quebec", "15", "5", "1"}, Values("SELECT ID, Location, [Tax 1], [Tax 2], Position FROM Locations"))
    End Sub

    ''' <summary>New > Coupon: "Five off", code SAVE5, 5, left unticked, saved with OK.</summary>
    Private Shared Sub AddCoupon()
        ' AddNewPageToolStripMenuItem1 is the New > Coupon item; the form is read from My.Forms
        ' once the click has opened it.
        Settings.AddNewPageToolStripMenuItem1.PerformClick()
        Dim vCoupon = VALVOFEN.My.MyProject.Forms.Coupon
        vCoupon.CodeTextBox.Text = "SAVE5"
        vCoupon.CouponTextBox.Text = "5"
        vCoupon.NameTextBox.Text = "Five off"
        vCoupon.ButtonOK.PerformClick()
    End Sub

    <Fact>
    Public Sub DiscountsAreAddedEditedAndDeleted()
        OpenSettings()
        OnUi(Sub()
                 ClickTab(Settings.TabPage5)
                 Settings.AddNewPageToolStripMenuItem.PerformClick()
                 Dim vDiscount = VALVOFEN.My.MyProject.Forms.Discount
                 vDiscount.QtyTextBox.Text = "3"
                 vDiscount.DiscountTextBox.Text = "10"
                 vDiscount.NameTextBox.Text = "Buy three"
                 ' The new discount is stored as D5; the assertions find it with DiscountID 8,
                 ' rate 10 and quantity 3.
                 vDiscount.ButtonOK.PerformClick()
                 ' New > Coupon right after the new discount, in the same opening.
                 AddCoupon()
                 ' The list's sort is set to "Discounts" before D5 is looked up and edited.
                 Settings.ComboBoxSort.Text = "Discounts"
                 Settings.DiscountsBindingSource.Position = Settings.DiscountsBindingSource.Find("ID", "D5")
                 ' ToolStripButton4 opens the current row for editing; the Discount form is read
                 ' again to reach the instance that click opened.
                 Settings.ToolStripButton4.PerformClick()
                 vDiscount = VALVOFEN.My.MyProject.Forms.Discount
                 vDiscount.NameTextBox.Text = "Buy three, save"
                 vDiscount.ButtonOK.PerformClick()
                 Settings.DiscountsBindingSource.Position = Settings.DiscountsBindingSource.Find("ID", "D1")
                 ' Deleting D1 asks for confirmation naming it "Discount 1"; the row is then gone.
                 Settings.DeleteToolStripButton.PerformClick()
             End Sub)
        Assert.Contains("Are you sure you want to delete (Discount 1) ?", Messages)
        Assert.Equal({"8", "Discount", "Buy three, save", "10", "3"}, Values("SELECT DiscountID, Type, Name, Discount, Qty FROM Discounts WHERE ID = 'D5'"))
        Assert.Equal({"Coupon", "Five off", "SAVE5"}, Values("SELECT Type, Name, Code FROM Discounts WHERE ID = 'C4'"))
        Assert.Equal(0, Query("SELECT * FROM Discounts WHERE ID = 'D1'").Rows.Count)
    End Sub

    <Fact>
    Public Sub CouponsAreAddedEditedAndDeleted()
        OpenSettings()
        Dim vCount As Integer
        OnUi(Sub()
                 ClickTab(Settings.TabPage5)
                 AddCoupon()
             End Sub)
        ' Left unticked, the new coupon is stored as not for checkout.
        Assert.Equal({"0"}, Values("SELECT IFNULL(CheckOut, 'NULL') FROM Discounts WHERE ID = 'C4'"))
        OnUi(Sub()
                 Settings.DiscountsBindingSource.Position = Settings.DiscountsBindingSource.Find("ID", "C4")
                 Settings.ToolStripButton4.PerformClick()
                 Dim vCoupon = VALVOFEN.My.MyProject.Forms.Coupon
                 vCoupon.CodeTextBox.Text = "SAVE6"
                 vCoupon.CheckOutCheckBox.Checked = True
                 vCoupon.ButtonOK.PerformClick()
                 ' Counted before the delete below: the binding source lists four rows with the
                 ' new coupon.
                 vCount = Settings.DiscountsBindingSource.Count
                 Settings.DiscountsBindingSource.Position = Settings.DiscountsBindingSource.Find("ID", "C1")
                 Settings.DeleteToolStripButton.PerformClick()
             End Sub)
        Assert.Equal(4, vCount)
        ' Editing keeps the name and rate, saves the new code, and stores the ticked checkout as
        ' 1.
        Assert.Equal({"8", "Coupon", "Five off", "5", "SAVE6", "1"}, Values("SELECT DiscountID, Type, Name, Discount, Code, CheckOut FROM Discounts WHERE ID = 'C4'"))
        Assert.Equal(0, Query("SELECT * FROM Discounts WHERE ID = 'C1'").Rows.Count)
    End Sub

    <Fact>
    Public Sub SocialNetworkSettingsAreSavedAndReadBack()
        NewAppFolder()
        OpenMain()
        Dim vShown As String = ""
        OnUi(Sub()
                 ' ToolStripMenuItem3 opens the SocialNetwork form; Save stores the values, Cancel
                 ' closes it, and the menu opens it again to read the saved value back.
                 Main.ToolStripMenuItem3.PerformClick()
                 Dim vSocial = VALVOFEN.My.MyProject.Forms.SocialNetwork
                 vSocial.TabControl1.SelectedTab = vSocial.TabPage2
                 vSocial.TW_viaTextBox.Text = "acmetools"
                 vSocial.FB_EnableCheckBox.Checked = False
                 vSocial.Save.PerformClick()
                 vSocial.ButtonCancel.PerformClick()
                 Main.ToolStripMenuItem3.PerformClick()
                 vShown = VALVOFEN.My.MyProject.Forms.SocialNetwork.TW_viaTextBox.Text
             End Sub)
        Assert.Equal("acmetools", vShown)
        ' TW_count, never set here, is saved as "Horizontal Count"; the unticked FB_Enable saves
        ' as 0.
        Assert.Equal({"1", "0", "acmetools", "Horizontal Count"}, Values("SELECT SocialNetworkID, FB_Enable, TW_via, TW_count FROM SocialNetwork"))
    End Sub

    <Fact>
    Public Sub AnEmptyCompanyNameIsRefusedAndNothingIsSaved()
        OpenSettings()
        OnUi(Sub()
                 ' Blanks count as empty, so a name of two spaces is refused and OK saves nothing,
                 ' not even the width 300.
                 Settings.CompanyNameTextBox.Text = "  "
                 Settings.MenuWidthTextBox.Text = "300"
                 Settings.ButtonOK.PerformClick()
             End Sub)
        Assert.Equal({"You must enter a Company Name."}, Messages.ToArray())
        ' Visible is read on the UI thread; the form stays open after the refusal.
        Assert.True(OnUiValue(Function() Settings.Visible))
        Assert.Equal({"", "150"}, Values("SELECT CompanyName, MenuWidth FROM General"))
    End Sub

    Private Shared Function OnUiValue(Of T)(ByVal vGet As Func(Of T)) As T
        ' OnUi runs the getter, and vValue is returned after OnUi comes back, the same way the
        ' tests here read their captured variables.
        Dim vValue As T
        OnUi(Sub() vValue = vGet())
        Return vValue
    End Function

End Class
