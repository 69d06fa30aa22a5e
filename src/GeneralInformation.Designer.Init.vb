Partial Class GeneralInformation
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only an explicit Dispose (disposing True) releases the components container, which
            ' owns the binding sources, image list and binding navigator.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so the base form still releases its controls even if disposing the
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim DomainNameLabel As System.Windows.Forms.Label
        Dim LogoImageLabel As System.Windows.Forms.Label
        Dim ToolbarPositionLabel As System.Windows.Forms.Label
        Dim ItemsRowLabel As System.Windows.Forms.Label
        Dim ItemsPerScreenLabel As System.Windows.Forms.Label
        Dim HightToolbarLabel As System.Windows.Forms.Label
        Dim MenuWidthLabel As System.Windows.Forms.Label
        Dim CurrencyTypeLabel As System.Windows.Forms.Label
        Dim MiniOrderLabel As System.Windows.Forms.Label
        Dim PayPalLabel As System.Windows.Forms.Label
        Dim PayPalCurrencyLabel As System.Windows.Forms.Label
        Dim PassEncryptLabel As System.Windows.Forms.Label
        Dim BackupEmailLabel As System.Windows.Forms.Label
        Dim Min0MethodLabel As System.Windows.Forms.Label
        Dim Max0MethodLabel As System.Windows.Forms.Label
        Dim Free0MethodLabel As System.Windows.Forms.Label
        Dim HandlingFee0Label As System.Windows.Forms.Label
        Dim HandlingFee6Label As System.Windows.Forms.Label
        Dim Min1MethodLabel As System.Windows.Forms.Label
        Dim Max1MethodLabel As System.Windows.Forms.Label
        Dim Free1MethodLabel As System.Windows.Forms.Label
        Dim Min2MethodLabel As System.Windows.Forms.Label
        Dim Max2MethodLabel As System.Windows.Forms.Label
        Dim Free2MethodLabel As System.Windows.Forms.Label
        Dim Min3MethodLabel As System.Windows.Forms.Label
        Dim Max3MethodLabel As System.Windows.Forms.Label
        Dim Free3MethodLabel As System.Windows.Forms.Label
        Dim Min4MethodLabel As System.Windows.Forms.Label
        Dim Max4MethodLabel As System.Windows.Forms.Label
        Dim Free4MethodLabel As System.Windows.Forms.Label
        Dim Min5MethodLabel As System.Windows.Forms.Label
        Dim Max5MethodLabel As System.Windows.Forms.Label
        Dim Free5MethodLabel As System.Windows.Forms.Label
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
        Me.GeneralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShippingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AddOnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.GeneralTableAdapter
        Me.FormFieldsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.FormFieldsTableAdapter
        Me.DiscountsTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.DiscountsTableAdapter
        Me.ShippingTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.ShippingTableAdapter
        Me.AddOnTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.AddOnTableAdapter
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonApply = New System.Windows.Forms.Button
        Me.txtRedo = New System.Windows.Forms.TextBox
        Me.txtUndo = New System.Windows.Forms.TextBox
        CompanyNameLabel = New System.Windows.Forms.Label
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox
        AddressLabel = New System.Windows.Forms.Label
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        CityLabel = New System.Windows.Forms.Label
        Me.CityTextBox = New System.Windows.Forms.TextBox
        StateLabel = New System.Windows.Forms.Label
        Me.StateTextBox = New System.Windows.Forms.TextBox
        ZipLabel = New System.Windows.Forms.Label
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        CountryLabel = New System.Windows.Forms.Label
        Me.CountryTextBox = New System.Windows.Forms.ComboBox
        PhoneLabel = New System.Windows.Forms.Label
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        FaxLabel = New System.Windows.Forms.Label
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        EmailLabel = New System.Windows.Forms.Label
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        DomainNameLabel = New System.Windows.Forms.Label
        Me.DomainNameTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        LogoImageLabel = New System.Windows.Forms.Label
        Me.LogoImageTextBox = New System.Windows.Forms.TextBox
        Me.ButtonGetImageS = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        ToolbarPositionLabel = New System.Windows.Forms.Label
        Me.ToolbarPositionTextBox = New System.Windows.Forms.ComboBox
        ItemsRowLabel = New System.Windows.Forms.Label
        Me.ItemsRowTextBox = New System.Windows.Forms.ComboBox
        ItemsPerScreenLabel = New System.Windows.Forms.Label
        Me.ItemsPerScreenTextBox = New System.Windows.Forms.TextBox
        HightToolbarLabel = New System.Windows.Forms.Label
        Me.HightToolbarTextBox = New System.Windows.Forms.TextBox
        MenuWidthLabel = New System.Windows.Forms.Label
        Me.MenuWidthTextBox = New System.Windows.Forms.TextBox
        CurrencyTypeLabel = New System.Windows.Forms.Label
        Me.CurrencyTypeTextBox = New System.Windows.Forms.TextBox
        MiniOrderLabel = New System.Windows.Forms.Label
        Me.MiniOrderTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioImageControl1 = New System.Windows.Forms.RadioButton
        Me.RadioImageControl2 = New System.Windows.Forms.RadioButton
        Me.ImagesWidthTextBox = New System.Windows.Forms.TextBox
        Me.SingleLineCheckBox = New System.Windows.Forms.CheckBox
        Me.DisplayTotalOrderCheckBox = New System.Windows.Forms.CheckBox
        Me.DispBlendCheckBox = New System.Windows.Forms.CheckBox
        Me.DispSearchCheckBox = New System.Windows.Forms.CheckBox
        Me.EnableInventoryCheckBox = New System.Windows.Forms.CheckBox
        Me.ButtonExtraLinks = New System.Windows.Forms.Button
        Me.ImageControlTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.EnablePayPalCheckBox = New System.Windows.Forms.CheckBox
        Me.optScSbasket = New System.Windows.Forms.RadioButton
        Me.optPayPalbasket = New System.Windows.Forms.RadioButton
        Me.optPayPalCheckout = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        PayPalLabel = New System.Windows.Forms.Label
        Me.PayPalTextBox = New System.Windows.Forms.TextBox
        PayPalCurrencyLabel = New System.Windows.Forms.Label
        Me.PayPalCurrencyTextBox = New System.Windows.Forms.ComboBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.EnablePayOptionsCheckBox = New System.Windows.Forms.CheckBox
        Me.txtAddOption = New System.Windows.Forms.TextBox
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.OptionsList = New System.Windows.Forms.ListBox
        Me.ButtonUp = New System.Windows.Forms.Button
        Me.ButtonDown = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.txtPayment = New System.Windows.Forms.TextBox
        Me.BasketTypeTextBox = New System.Windows.Forms.TextBox
        Me.GroupName1Label = New System.Windows.Forms.Label
        Me.GroupName1TextBox = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupName2Label = New System.Windows.Forms.Label
        Me.GroupName2TextBox = New System.Windows.Forms.TextBox
        Me.GetPageButton1 = New System.Windows.Forms.Button
        Me.GroupName3Label = New System.Windows.Forms.Label
        Me.GroupName3TextBox = New System.Windows.Forms.TextBox
        Me.GetPageButton2 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkOwnCode = New System.Windows.Forms.CheckBox
        Me.txtMerchant = New System.Windows.Forms.ComboBox
        Me.CreditCardFieldCheckBox = New System.Windows.Forms.CheckBox
        Me.EncryptedCheckBox = New System.Windows.Forms.CheckBox
        PassEncryptLabel = New System.Windows.Forms.Label
        Me.PassEncryptTextBox = New System.Windows.Forms.TextBox
        BackupEmailLabel = New System.Windows.Forms.Label
        Me.BackupEmailTextBox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.LinkTypeTextBox = New System.Windows.Forms.ComboBox
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.FieldSendInfoTextBox = New System.Windows.Forms.TextBox
        Me.SendTypeTextBox = New System.Windows.Forms.TextBox
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.FieldOrderLabel = New System.Windows.Forms.Label
        Me.FieldOrderTextBox = New System.Windows.Forms.TextBox
        Me.FieldConfirmationLabel = New System.Windows.Forms.Label
        Me.FieldConfirmationTextBox = New System.Windows.Forms.TextBox
        Me.FieldPayTypeLabel = New System.Windows.Forms.Label
        Me.FieldPayTypeTextBox = New System.Windows.Forms.TextBox
        Me.FieldFreightLabel = New System.Windows.Forms.Label
        Me.FieldFreightTextBox = New System.Windows.Forms.TextBox
        Me.FieldItemsLabel = New System.Windows.Forms.Label
        Me.FieldItemsTextBox = New System.Windows.Forms.TextBox
        Me.FieldTotalLabel = New System.Windows.Forms.Label
        Me.FieldTotalTextBox = New System.Windows.Forms.TextBox
        Me.FieldSalesTaxLabel = New System.Windows.Forms.Label
        Me.FieldSalesTaxTextBox = New System.Windows.Forms.TextBox
        Me.FieldTotalOrderLabel = New System.Windows.Forms.Label
        Me.FieldTotalOrderTextBox = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.FieldEnable1CheckBox = New System.Windows.Forms.CheckBox
        Me.FieldName1TextBox = New System.Windows.Forms.TextBox
        Me.FieldSize1TextBox = New System.Windows.Forms.TextBox
        Me.FieldEnable2CheckBox = New System.Windows.Forms.CheckBox
        Me.FieldName2TextBox = New System.Windows.Forms.TextBox
        Me.FieldSize2TextBox = New System.Windows.Forms.TextBox
        Me.FieldEnable3CheckBox = New System.Windows.Forms.CheckBox
        Me.FieldName3TextBox = New System.Windows.Forms.TextBox
        Me.FieldSize3TextBox = New System.Windows.Forms.TextBox
        Me.FieldEnable4CheckBox = New System.Windows.Forms.CheckBox
        Me.FieldName4TextBox = New System.Windows.Forms.TextBox
        Me.FieldSize4TextBox = New System.Windows.Forms.TextBox
        Me.FieldEnable5CheckBox = New System.Windows.Forms.CheckBox
        Me.FieldName5TextBox = New System.Windows.Forms.TextBox
        Me.FieldSize5TextBox = New System.Windows.Forms.TextBox
        Me.FieldEnable6CheckBox = New System.Windows.Forms.CheckBox
        Me.FieldName6TextBox = New System.Windows.Forms.TextBox
        Me.FieldSize6TextBox = New System.Windows.Forms.TextBox
        Me.FieldEnable7CheckBox = New System.Windows.Forms.CheckBox
        Me.FieldName7TextBox = New System.Windows.Forms.TextBox
        Me.FieldSize7TextBox = New System.Windows.Forms.TextBox
        Me.FieldEnable8CheckBox = New System.Windows.Forms.CheckBox
        Me.FieldName8TextBox = New System.Windows.Forms.TextBox
        Me.FieldSize8TextBox = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.LabelTaxInfo1 = New System.Windows.Forms.Label
        Me.TaxName1TextBox = New System.Windows.Forms.TextBox
        Me.Tax1ShippingCheckBox = New System.Windows.Forms.CheckBox
        Me.LabelTaxInfo2 = New System.Windows.Forms.Label
        Me.TaxName2TextBox = New System.Windows.Forms.TextBox
        Me.Tax2ShippingCheckBox = New System.Windows.Forms.CheckBox
        Me.LabelTaxInfo3 = New System.Windows.Forms.Label
        Me.TaxName3TextBox = New System.Windows.Forms.TextBox
        Me.Tax3ShippingCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LocationsButton0 = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBoxShipping = New System.Windows.Forms.ComboBox
        Me.TypeShippingTextBox = New System.Windows.Forms.TextBox
        Me.GroupBoxUPS = New System.Windows.Forms.GroupBox
        Me.GroupBoxRange = New System.Windows.Forms.GroupBox
        Me.GroupBoxPound = New System.Windows.Forms.GroupBox
        Min0MethodLabel = New System.Windows.Forms.Label
        Me.Min0MethodTextBox = New System.Windows.Forms.TextBox
        Max0MethodLabel = New System.Windows.Forms.Label
        Me.Max0MethodTextBox = New System.Windows.Forms.TextBox
        Free0MethodLabel = New System.Windows.Forms.Label
        Me.Free0MethodTextBox = New System.Windows.Forms.TextBox
        HandlingFee0Label = New System.Windows.Forms.Label
        Me.HandlingFeeTextBox0 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.LocationsButton03 = New System.Windows.Forms.TabControl
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LocationsButton1 = New System.Windows.Forms.Button
        Me.UPS0CheckBox = New System.Windows.Forms.CheckBox
        Me.UPS1CheckBox = New System.Windows.Forms.CheckBox
        Me.UPS2CheckBox = New System.Windows.Forms.CheckBox
        Me.UPS3CheckBox = New System.Windows.Forms.CheckBox
        Me.UPS4CheckBox = New System.Windows.Forms.CheckBox
        Me.UPS5CheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.LocationsButton2 = New System.Windows.Forms.Button
        Me.USPS0CheckBox = New System.Windows.Forms.CheckBox
        Me.USPS1CheckBox = New System.Windows.Forms.CheckBox
        Me.USPS2CheckBox = New System.Windows.Forms.CheckBox
        Me.USPS3CheckBox = New System.Windows.Forms.CheckBox
        Me.USPS4CheckBox = New System.Windows.Forms.CheckBox
        Me.USPS5CheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.LocationsButton3 = New System.Windows.Forms.Button
        Me.FEDEX0CheckBox = New System.Windows.Forms.CheckBox
        Me.FEDEX1CheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.LocationsButton10 = New System.Windows.Forms.Button
        Me.SEDEXCheckBox = New System.Windows.Forms.CheckBox
        Me.SEDEX10CheckBox = New System.Windows.Forms.CheckBox
        Me.SEDEXCobrarCheckBox = New System.Windows.Forms.CheckBox
        Me.SEDEXHOJECheckBox = New System.Windows.Forms.CheckBox
        Me.ShRange1 = New System.Windows.Forms.RadioButton
        Me.ShRange2 = New System.Windows.Forms.RadioButton
        HandlingFee6Label = New System.Windows.Forms.Label
        Me.HandlingFeeTextBox6 = New System.Windows.Forms.TextBox
        Me.LocationsButton4 = New System.Windows.Forms.Button
        Me.ShRangeType = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.RangeCostLabel = New System.Windows.Forms.Label
        Me.ShTableStart0 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Sh6TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh0TableBoxTextBoxP = New System.Windows.Forms.TextBox
        Me.ShTableStart1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Sh7TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh1TableBoxTextBoxP = New System.Windows.Forms.TextBox
        Me.ShTableStart2 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Sh8TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh2TableBoxTextBoxP = New System.Windows.Forms.TextBox
        Me.ShTableStart3 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Sh9TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh3TableBoxTextBoxP = New System.Windows.Forms.TextBox
        Me.ShTableStart4 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Sh10TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh4TableBoxTextBoxP = New System.Windows.Forms.TextBox
        Me.ShTableStart5 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ShTableStart6 = New System.Windows.Forms.TextBox
        Me.Sh5TableBoxTextBoxP = New System.Windows.Forms.TextBox
        Me.Sh0TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh1TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh2TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh3TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh4TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Sh5TableBoxTextBox = New System.Windows.Forms.TextBox
        Me.Enable1MethodCheckBox = New System.Windows.Forms.CheckBox
        Me.Method1NameTextBox = New System.Windows.Forms.TextBox
        Me.Enable2MethodCheckBox = New System.Windows.Forms.CheckBox
        Me.Method2NameTextBox = New System.Windows.Forms.TextBox
        Me.Enable3MethodCheckBox = New System.Windows.Forms.CheckBox
        Me.Method3NameTextBox = New System.Windows.Forms.TextBox
        Me.Enable4MethodCheckBox = New System.Windows.Forms.CheckBox
        Me.Method4NameTextBox = New System.Windows.Forms.TextBox
        Me.Enable5MethodCheckBox = New System.Windows.Forms.CheckBox
        Me.Method5NameTextBox = New System.Windows.Forms.TextBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Min1MethodLabel = New System.Windows.Forms.Label
        Me.Min1MethodTextBox = New System.Windows.Forms.TextBox
        Max1MethodLabel = New System.Windows.Forms.Label
        Me.Max1MethodTextBox = New System.Windows.Forms.TextBox
        Free1MethodLabel = New System.Windows.Forms.Label
        Me.Free1MethodTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.HandlingFeeTextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.LocationsButton5 = New System.Windows.Forms.Button
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Min2MethodLabel = New System.Windows.Forms.Label
        Me.Min2MethodTextBox = New System.Windows.Forms.TextBox
        Max2MethodLabel = New System.Windows.Forms.Label
        Me.Max2MethodTextBox = New System.Windows.Forms.TextBox
        Free2MethodLabel = New System.Windows.Forms.Label
        Me.Free2MethodTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.HandlingFeeTextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.LocationsButton6 = New System.Windows.Forms.Button
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Min3MethodLabel = New System.Windows.Forms.Label
        Me.Min3MethodTextBox = New System.Windows.Forms.TextBox
        Max3MethodLabel = New System.Windows.Forms.Label
        Me.Max3MethodTextBox = New System.Windows.Forms.TextBox
        Free3MethodLabel = New System.Windows.Forms.Label
        Me.Free3MethodTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.HandlingFeeTextBox3 = New System.Windows.Forms.TextBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.LocationsButton7 = New System.Windows.Forms.Button
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Min4MethodLabel = New System.Windows.Forms.Label
        Me.Min4MethodTextBox = New System.Windows.Forms.TextBox
        Max4MethodLabel = New System.Windows.Forms.Label
        Me.Max4MethodTextBox = New System.Windows.Forms.TextBox
        Free4MethodLabel = New System.Windows.Forms.Label
        Me.Free4MethodTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.HandlingFeeTextBox4 = New System.Windows.Forms.TextBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.LocationsButton8 = New System.Windows.Forms.Button
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Min5MethodLabel = New System.Windows.Forms.Label
        Me.Min5MethodTextBox = New System.Windows.Forms.TextBox
        Max5MethodLabel = New System.Windows.Forms.Label
        Me.Max5MethodTextBox = New System.Windows.Forms.TextBox
        Free5MethodLabel = New System.Windows.Forms.Label
        Me.Free5MethodTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.HandlingFeeTextBox5 = New System.Windows.Forms.TextBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.LocationsButton9 = New System.Windows.Forms.Button
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBoxSort = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBoxID = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBoxName = New System.Windows.Forms.TextBox
        Me.DiscountCheckBox = New System.Windows.Forms.CheckBox
        Me.DiscountTypeTextBox = New System.Windows.Forms.ComboBox
        Me.CouponCheckBox = New System.Windows.Forms.CheckBox
        Me.CouponTypeTextBox = New System.Windows.Forms.ComboBox
        Me.DiscountsDataGridView = New System.Windows.Forms.DataGridView
        Me.DiscountsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DiscountIDTextBox = New System.Windows.Forms.TextBox
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.TypeTextBox = New System.Windows.Forms.TextBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.QtyTextBox = New System.Windows.Forms.TextBox
        Me.CodeTextBox = New System.Windows.Forms.TextBox
        Me.TextBoxNew = New System.Windows.Forms.TextBox
        Me.CheckOutCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.ConfirmationEmailTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.KeywordsTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.MarqueeTextBox = New System.Windows.Forms.TextBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.RefreshToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripSplitButton
        Me.AddNewPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNewPageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ExPagesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormFieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddOnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBoxUPS.SuspendLayout()
        Me.GroupBoxRange.SuspendLayout()
        Me.GroupBoxPound.SuspendLayout()
        Me.LocationsButton03.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.SuspendLayout()
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GeneralBindingSource
        '
        Me.GeneralBindingSource.DataMember = "General"
        Me.GeneralBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'GeneralTableAdapter
        '
        Me.GeneralTableAdapter.ClearBeforeFill = True
        '
        'FormFieldsBindingSource
        '
        Me.FormFieldsBindingSource.DataMember = "FormFields"
        Me.FormFieldsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'FormFieldsTableAdapter
        '
        Me.FormFieldsTableAdapter.ClearBeforeFill = True
        '
        'DiscountsBindingSource
        '
        Me.DiscountsBindingSource.DataMember = "Discounts"
        Me.DiscountsBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DiscountsTableAdapter
        '
        Me.DiscountsTableAdapter.ClearBeforeFill = True
        '
        'ShippingBindingSource
        '
        Me.ShippingBindingSource.DataMember = "Shipping"
        Me.ShippingBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'ShippingTableAdapter
        '
        Me.ShippingTableAdapter.ClearBeforeFill = True
        '
        'AddOnBindingSource
        '
        Me.AddOnBindingSource.DataMember = "AddOn"
        Me.AddOnBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'AddOnTableAdapter
        '
        Me.AddOnTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddOnTableAdapter = Me.AddOnTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Nothing
        Me.TableAdapterManager.CatExtTableAdapter = Nothing
        Me.TableAdapterManager.ChatsTableAdapter = Nothing
        Me.TableAdapterManager.DiscountsTableAdapter = Me.DiscountsTableAdapter
        Me.TableAdapterManager.ExImagesTableAdapter = Nothing
        Me.TableAdapterManager.ExPagesTableAdapter = Nothing
        Me.TableAdapterManager.FormFieldsTableAdapter = Me.FormFieldsTableAdapter
        Me.TableAdapterManager.GeneralTableAdapter = Me.GeneralTableAdapter
        Me.TableAdapterManager.ImagesTableAdapter = Nothing
        Me.TableAdapterManager.LocationsTableAdapter = Nothing
        Me.TableAdapterManager.OptionsTableAdapter = Nothing
        Me.TableAdapterManager.OrdersTableAdapter = Nothing
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Me.ShippingTableAdapter
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(744, 484)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(CompanyNameLabel)
        Me.TabPage1.Controls.Add(Me.CompanyNameTextBox)
        Me.TabPage1.Controls.Add(AddressLabel)
        Me.TabPage1.Controls.Add(Me.AddressTextBox)
        Me.TabPage1.Controls.Add(CityLabel)
        Me.TabPage1.Controls.Add(Me.CityTextBox)
        Me.TabPage1.Controls.Add(StateLabel)
        Me.TabPage1.Controls.Add(Me.StateTextBox)
        Me.TabPage1.Controls.Add(ZipLabel)
        Me.TabPage1.Controls.Add(Me.ZipTextBox)
        Me.TabPage1.Controls.Add(CountryLabel)
        Me.TabPage1.Controls.Add(Me.CountryTextBox)
        Me.TabPage1.Controls.Add(PhoneLabel)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(FaxLabel)
        Me.TabPage1.Controls.Add(Me.FaxTextBox)
        Me.TabPage1.Controls.Add(EmailLabel)
        Me.TabPage1.Controls.Add(Me.EmailTextBox)
        Me.TabPage1.Controls.Add(DomainNameLabel)
        Me.TabPage1.Controls.Add(Me.DomainNameTextBox)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(LogoImageLabel)
        Me.TabPage1.Controls.Add(Me.LogoImageTextBox)
        Me.TabPage1.Controls.Add(Me.ButtonGetImageS)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.PictureBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(736, 458)
        Me.TabPage1.Text = "Company"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupName1Label)
        Me.TabPage2.Controls.Add(Me.GroupName1TextBox)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.GroupName2Label)
        Me.TabPage2.Controls.Add(Me.GroupName2TextBox)
        Me.TabPage2.Controls.Add(Me.GetPageButton1)
        Me.TabPage2.Controls.Add(Me.GroupName3Label)
        Me.TabPage2.Controls.Add(Me.GroupName3TextBox)
        Me.TabPage2.Controls.Add(Me.GetPageButton2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(736, 458)
        Me.TabPage2.Text = "Basket and Payment"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Controls.Add(Me.GroupBox27)
        Me.TabPage6.Controls.Add(Me.TabControl4)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(736, 458)
        Me.TabPage6.Text = "Order Form"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(736, 458)
        Me.TabPage3.Text = "Taxes"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Controls.Add(Me.GroupBoxUPS)
        Me.TabPage4.Controls.Add(Me.GroupBoxRange)
        Me.TabPage4.Controls.Add(Me.GroupBoxPound)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(736, 458)
        Me.TabPage4.Text = "Shipping"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Toolbar1)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.DiscountCheckBox)
        Me.TabPage5.Controls.Add(Me.DiscountTypeTextBox)
        Me.TabPage5.Controls.Add(Me.CouponCheckBox)
        Me.TabPage5.Controls.Add(Me.CouponTypeTextBox)
        Me.TabPage5.Controls.Add(Me.DiscountsDataGridView)
        Me.TabPage5.Controls.Add(Me.DiscountsBindingNavigator)
        Me.TabPage5.Controls.Add(Me.DiscountIDTextBox)
        Me.TabPage5.Controls.Add(Me.IDTextBox)
        Me.TabPage5.Controls.Add(Me.TypeTextBox)
        Me.TabPage5.Controls.Add(Me.NameTextBox)
        Me.TabPage5.Controls.Add(Me.DiscountTextBox)
        Me.TabPage5.Controls.Add(Me.QtyTextBox)
        Me.TabPage5.Controls.Add(Me.CodeTextBox)
        Me.TabPage5.Controls.Add(Me.TextBoxNew)
        Me.TabPage5.Controls.Add(Me.CheckOutCheckBox)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(736, 458)
        Me.TabPage5.Text = "Discounts and Coupons"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox31)
        Me.TabPage7.Controls.Add(Me.GroupBox30)
        Me.TabPage7.Controls.Add(Me.GroupBox28)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(736, 458)
        Me.TabPage7.Text = "E-mail and Meta Tags"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Location = New System.Drawing.Point(8, 500)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(75, 25)
        Me.ButtonHelp.Text = "Help"
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(515, 500)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 25)
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(596, 500)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 25)
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonApply
        '
        Me.ButtonApply.Location = New System.Drawing.Point(677, 500)
        Me.ButtonApply.Name = "ButtonApply"
        Me.ButtonApply.Size = New System.Drawing.Size(75, 25)
        Me.ButtonApply.Text = "Apply"
        Me.ButtonApply.UseVisualStyleBackColor = True
        '
        'txtRedo
        '
        Me.txtRedo.Location = New System.Drawing.Point(200, 500)
        Me.txtRedo.Name = "txtRedo"
        Me.txtRedo.Size = New System.Drawing.Size(20, 20)
        Me.txtRedo.Visible = False
        '
        'txtUndo
        '
        Me.txtUndo.Location = New System.Drawing.Point(224, 500)
        Me.txtUndo.Name = "txtUndo"
        Me.txtUndo.Size = New System.Drawing.Size(20, 20)
        Me.txtUndo.Visible = False
        '
        'CompanyNameLabel
        '
        CompanyNameLabel.AutoSize = True
        CompanyNameLabel.Location = New System.Drawing.Point(8, 13)
        CompanyNameLabel.Name = "CompanyNameLabel"
        CompanyNameLabel.Size = New System.Drawing.Size(96, 13)
        CompanyNameLabel.Text = "Company Name:"
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "CompanyName", True))
        Me.CompanyNameTextBox.Location = New System.Drawing.Point(108, 10)
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.Size = New System.Drawing.Size(230, 20)
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(8, 39)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(96, 13)
        AddressLabel.Text = "Address:"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(108, 36)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(230, 20)
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(8, 65)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(96, 13)
        CityLabel.Text = "City:"
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(108, 62)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(230, 20)
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(8, 91)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(96, 13)
        StateLabel.Text = "State:"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(108, 88)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(230, 20)
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Location = New System.Drawing.Point(8, 117)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(96, 13)
        ZipLabel.Text = "Zip Code:"
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(108, 114)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(230, 20)
        '
        'CountryLabel
        '
        CountryLabel.AutoSize = True
        CountryLabel.Location = New System.Drawing.Point(8, 143)
        CountryLabel.Name = "CountryLabel"
        CountryLabel.Size = New System.Drawing.Size(96, 13)
        CountryLabel.Text = "Country:"
        '
        'CountryTextBox
        '
        Me.CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "Country", True))
        Me.CountryTextBox.FormattingEnabled = True
        Me.CountryTextBox.Items.AddRange(New Object() {"United States", "Canada", "Brazil", "Portugal", "United Kingdom", "Australia", "Germany", "France", "Spain", "Italy", "Mexico"})
        Me.CountryTextBox.Location = New System.Drawing.Point(108, 140)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(230, 20)
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(8, 169)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(96, 13)
        PhoneLabel.Text = "Phone:"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(108, 166)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(230, 20)
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(8, 195)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(96, 13)
        FaxLabel.Text = "Fax:"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(108, 192)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(230, 20)
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(8, 221)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(96, 13)
        EmailLabel.Text = "E-mail:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(108, 218)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(230, 20)
        '
        'DomainNameLabel
        '
        DomainNameLabel.AutoSize = True
        DomainNameLabel.Location = New System.Drawing.Point(8, 247)
        DomainNameLabel.Name = "DomainNameLabel"
        DomainNameLabel.Size = New System.Drawing.Size(96, 13)
        DomainNameLabel.Text = "Domain Name:"
        '
        'DomainNameTextBox
        '
        Me.DomainNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "DomainName", True))
        Me.DomainNameTextBox.Location = New System.Drawing.Point(108, 244)
        Me.DomainNameTextBox.Name = "DomainNameTextBox"
        Me.DomainNameTextBox.Size = New System.Drawing.Size(175, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(284, 243)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 23)
        Me.Button1.Text = "Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LogoImageLabel
        '
        LogoImageLabel.AutoSize = True
        LogoImageLabel.Location = New System.Drawing.Point(8, 273)
        LogoImageLabel.Name = "LogoImageLabel"
        LogoImageLabel.Size = New System.Drawing.Size(96, 13)
        LogoImageLabel.Text = "Logo Image:"
        '
        'LogoImageTextBox
        '
        Me.LogoImageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "LogoImage", True))
        Me.LogoImageTextBox.Location = New System.Drawing.Point(108, 270)
        Me.LogoImageTextBox.Name = "LogoImageTextBox"
        Me.LogoImageTextBox.Size = New System.Drawing.Size(110, 20)
        '
        'ButtonGetImageS
        '
        Me.ButtonGetImageS.Location = New System.Drawing.Point(219, 269)
        Me.ButtonGetImageS.Name = "ButtonGetImageS"
        Me.ButtonGetImageS.Size = New System.Drawing.Size(60, 23)
        Me.ButtonGetImageS.Text = "Browse..."
        Me.ButtonGetImageS.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(284, 269)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 23)
        Me.Button2.Text = "Preview"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(108, 298)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(230, 100)
        Me.PictureBox5.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(ToolbarPositionLabel)
        Me.GroupBox1.Controls.Add(Me.ToolbarPositionTextBox)
        Me.GroupBox1.Controls.Add(ItemsRowLabel)
        Me.GroupBox1.Controls.Add(Me.ItemsRowTextBox)
        Me.GroupBox1.Controls.Add(ItemsPerScreenLabel)
        Me.GroupBox1.Controls.Add(Me.ItemsPerScreenTextBox)
        Me.GroupBox1.Controls.Add(HightToolbarLabel)
        Me.GroupBox1.Controls.Add(Me.HightToolbarTextBox)
        Me.GroupBox1.Controls.Add(MenuWidthLabel)
        Me.GroupBox1.Controls.Add(Me.MenuWidthTextBox)
        Me.GroupBox1.Controls.Add(CurrencyTypeLabel)
        Me.GroupBox1.Controls.Add(Me.CurrencyTypeTextBox)
        Me.GroupBox1.Controls.Add(MiniOrderLabel)
        Me.GroupBox1.Controls.Add(Me.MiniOrderTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(350, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(376, 196)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Layout"
        '
        'ToolbarPositionLabel
        '
        ToolbarPositionLabel.AutoSize = True
        ToolbarPositionLabel.Location = New System.Drawing.Point(10, 23)
        ToolbarPositionLabel.Name = "ToolbarPositionLabel"
        ToolbarPositionLabel.Size = New System.Drawing.Size(116, 13)
        ToolbarPositionLabel.Text = "Toolbar Position:"
        '
        'ToolbarPositionTextBox
        '
        Me.ToolbarPositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "ToolbarPosition", True))
        Me.ToolbarPositionTextBox.FormattingEnabled = True
        Me.ToolbarPositionTextBox.Items.AddRange(New Object() {"Top", "Bottom"})
        Me.ToolbarPositionTextBox.Location = New System.Drawing.Point(130, 20)
        Me.ToolbarPositionTextBox.Name = "ToolbarPositionTextBox"
        Me.ToolbarPositionTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'ItemsRowLabel
        '
        ItemsRowLabel.AutoSize = True
        ItemsRowLabel.Location = New System.Drawing.Point(10, 47)
        ItemsRowLabel.Name = "ItemsRowLabel"
        ItemsRowLabel.Size = New System.Drawing.Size(116, 13)
        ItemsRowLabel.Text = "Items per Row:"
        '
        'ItemsRowTextBox
        '
        Me.ItemsRowTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "ItemsRow", True))
        Me.ItemsRowTextBox.FormattingEnabled = True
        Me.ItemsRowTextBox.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ItemsRowTextBox.Location = New System.Drawing.Point(130, 44)
        Me.ItemsRowTextBox.Name = "ItemsRowTextBox"
        Me.ItemsRowTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'ItemsPerScreenLabel
        '
        ItemsPerScreenLabel.AutoSize = True
        ItemsPerScreenLabel.Location = New System.Drawing.Point(10, 71)
        ItemsPerScreenLabel.Name = "ItemsPerScreenLabel"
        ItemsPerScreenLabel.Size = New System.Drawing.Size(116, 13)
        ItemsPerScreenLabel.Text = "Items per Page:"
        '
        'ItemsPerScreenTextBox
        '
        Me.ItemsPerScreenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "ItemsPerScreen", True))
        Me.ItemsPerScreenTextBox.Location = New System.Drawing.Point(130, 68)
        Me.ItemsPerScreenTextBox.Name = "ItemsPerScreenTextBox"
        Me.ItemsPerScreenTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'HightToolbarLabel
        '
        HightToolbarLabel.AutoSize = True
        HightToolbarLabel.Location = New System.Drawing.Point(10, 95)
        HightToolbarLabel.Name = "HightToolbarLabel"
        HightToolbarLabel.Size = New System.Drawing.Size(116, 13)
        HightToolbarLabel.Text = "Toolbar Height:"
        '
        'HightToolbarTextBox
        '
        Me.HightToolbarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "HightToolbar", True))
        Me.HightToolbarTextBox.Location = New System.Drawing.Point(130, 92)
        Me.HightToolbarTextBox.Name = "HightToolbarTextBox"
        Me.HightToolbarTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'MenuWidthLabel
        '
        MenuWidthLabel.AutoSize = True
        MenuWidthLabel.Location = New System.Drawing.Point(10, 119)
        MenuWidthLabel.Name = "MenuWidthLabel"
        MenuWidthLabel.Size = New System.Drawing.Size(116, 13)
        MenuWidthLabel.Text = "Menu Width:"
        '
        'MenuWidthTextBox
        '
        Me.MenuWidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "MenuWidth", True))
        Me.MenuWidthTextBox.Location = New System.Drawing.Point(130, 116)
        Me.MenuWidthTextBox.Name = "MenuWidthTextBox"
        Me.MenuWidthTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'CurrencyTypeLabel
        '
        CurrencyTypeLabel.AutoSize = True
        CurrencyTypeLabel.Location = New System.Drawing.Point(10, 143)
        CurrencyTypeLabel.Name = "CurrencyTypeLabel"
        CurrencyTypeLabel.Size = New System.Drawing.Size(116, 13)
        CurrencyTypeLabel.Text = "Currency Symbol:"
        '
        'CurrencyTypeTextBox
        '
        Me.CurrencyTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "CurrencyType", True))
        Me.CurrencyTypeTextBox.Location = New System.Drawing.Point(130, 140)
        Me.CurrencyTypeTextBox.Name = "CurrencyTypeTextBox"
        Me.CurrencyTypeTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'MiniOrderLabel
        '
        MiniOrderLabel.AutoSize = True
        MiniOrderLabel.Location = New System.Drawing.Point(10, 167)
        MiniOrderLabel.Name = "MiniOrderLabel"
        MiniOrderLabel.Size = New System.Drawing.Size(116, 13)
        MiniOrderLabel.Text = "Minimum Order:"
        '
        'MiniOrderTextBox
        '
        Me.MiniOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "MiniOrder", True))
        Me.MiniOrderTextBox.Location = New System.Drawing.Point(130, 164)
        Me.MiniOrderTextBox.Name = "MiniOrderTextBox"
        Me.MiniOrderTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioImageControl1)
        Me.GroupBox5.Controls.Add(Me.RadioImageControl2)
        Me.GroupBox5.Controls.Add(Me.ImagesWidthTextBox)
        Me.GroupBox5.Controls.Add(Me.SingleLineCheckBox)
        Me.GroupBox5.Controls.Add(Me.DisplayTotalOrderCheckBox)
        Me.GroupBox5.Controls.Add(Me.DispBlendCheckBox)
        Me.GroupBox5.Controls.Add(Me.DispSearchCheckBox)
        Me.GroupBox5.Controls.Add(Me.EnableInventoryCheckBox)
        Me.GroupBox5.Controls.Add(Me.ButtonExtraLinks)
        Me.GroupBox5.Controls.Add(Me.ImageControlTextBox)
        Me.GroupBox5.Location = New System.Drawing.Point(350, 206)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(376, 196)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Display"
        '
        'RadioImageControl1
        '
        Me.RadioImageControl1.AutoSize = True
        Me.RadioImageControl1.Location = New System.Drawing.Point(10, 20)
        Me.RadioImageControl1.Name = "RadioImageControl1"
        Me.RadioImageControl1.Size = New System.Drawing.Size(200, 17)
        Me.RadioImageControl1.Text = "Keep the images' own size"
        Me.RadioImageControl1.UseVisualStyleBackColor = True
        '
        'RadioImageControl2
        '
        Me.RadioImageControl2.AutoSize = True
        Me.RadioImageControl2.Location = New System.Drawing.Point(10, 43)
        Me.RadioImageControl2.Name = "RadioImageControl2"
        Me.RadioImageControl2.Size = New System.Drawing.Size(180, 17)
        Me.RadioImageControl2.Text = "Resize images to width:"
        Me.RadioImageControl2.UseVisualStyleBackColor = True
        '
        'ImagesWidthTextBox
        '
        Me.ImagesWidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "ImagesWidth", True))
        Me.ImagesWidthTextBox.Location = New System.Drawing.Point(200, 41)
        Me.ImagesWidthTextBox.Name = "ImagesWidthTextBox"
        Me.ImagesWidthTextBox.Size = New System.Drawing.Size(60, 20)
        '
        'SingleLineCheckBox
        '
        Me.SingleLineCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "SingleLine", True))
        Me.SingleLineCheckBox.AutoSize = True
        Me.SingleLineCheckBox.Location = New System.Drawing.Point(10, 68)
        Me.SingleLineCheckBox.Name = "SingleLineCheckBox"
        Me.SingleLineCheckBox.Size = New System.Drawing.Size(220, 17)
        Me.SingleLineCheckBox.Text = "Single line product list"
        Me.SingleLineCheckBox.UseVisualStyleBackColor = True
        '
        'DisplayTotalOrderCheckBox
        '
        Me.DisplayTotalOrderCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "DisplayTotalOrder", True))
        Me.DisplayTotalOrderCheckBox.AutoSize = True
        Me.DisplayTotalOrderCheckBox.Location = New System.Drawing.Point(10, 91)
        Me.DisplayTotalOrderCheckBox.Name = "DisplayTotalOrderCheckBox"
        Me.DisplayTotalOrderCheckBox.Size = New System.Drawing.Size(220, 17)
        Me.DisplayTotalOrderCheckBox.Text = "Display total order"
        Me.DisplayTotalOrderCheckBox.UseVisualStyleBackColor = True
        '
        'DispBlendCheckBox
        '
        Me.DispBlendCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "DispBlend", True))
        Me.DispBlendCheckBox.AutoSize = True
        Me.DispBlendCheckBox.Location = New System.Drawing.Point(10, 114)
        Me.DispBlendCheckBox.Name = "DispBlendCheckBox"
        Me.DispBlendCheckBox.Size = New System.Drawing.Size(220, 17)
        Me.DispBlendCheckBox.Text = "Display blend effect"
        Me.DispBlendCheckBox.UseVisualStyleBackColor = True
        '
        'DispSearchCheckBox
        '
        Me.DispSearchCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "DispSearch", True))
        Me.DispSearchCheckBox.AutoSize = True
        Me.DispSearchCheckBox.Location = New System.Drawing.Point(10, 137)
        Me.DispSearchCheckBox.Name = "DispSearchCheckBox"
        Me.DispSearchCheckBox.Size = New System.Drawing.Size(220, 17)
        Me.DispSearchCheckBox.Text = "Display search box"
        Me.DispSearchCheckBox.UseVisualStyleBackColor = True
        '
        'EnableInventoryCheckBox
        '
        Me.EnableInventoryCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "EnableInventory", True))
        Me.EnableInventoryCheckBox.AutoSize = True
        Me.EnableInventoryCheckBox.Location = New System.Drawing.Point(10, 160)
        Me.EnableInventoryCheckBox.Name = "EnableInventoryCheckBox"
        Me.EnableInventoryCheckBox.Size = New System.Drawing.Size(220, 17)
        Me.EnableInventoryCheckBox.Text = "Enable inventory control"
        Me.EnableInventoryCheckBox.UseVisualStyleBackColor = True
        '
        'ButtonExtraLinks
        '
        Me.ButtonExtraLinks.Location = New System.Drawing.Point(256, 158)
        Me.ButtonExtraLinks.Name = "ButtonExtraLinks"
        Me.ButtonExtraLinks.Size = New System.Drawing.Size(110, 23)
        Me.ButtonExtraLinks.Text = "Extra Links..."
        Me.ButtonExtraLinks.UseVisualStyleBackColor = True
        '
        'ImageControlTextBox
        '
        Me.ImageControlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "ImageControl", True))
        Me.ImageControlTextBox.Location = New System.Drawing.Point(-100, 2)
        Me.ImageControlTextBox.Name = "ImageControlTextBox"
        Me.ImageControlTextBox.Size = New System.Drawing.Size(20, 20)
        Me.ImageControlTextBox.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.EnablePayPalCheckBox)
        Me.GroupBox6.Controls.Add(Me.optScSbasket)
        Me.GroupBox6.Controls.Add(Me.optPayPalbasket)
        Me.GroupBox6.Controls.Add(Me.optPayPalCheckout)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(350, 116)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Basket"
        '
        'EnablePayPalCheckBox
        '
        Me.EnablePayPalCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "EnablePayPal", True))
        Me.EnablePayPalCheckBox.AutoSize = True
        Me.EnablePayPalCheckBox.Location = New System.Drawing.Point(10, 20)
        Me.EnablePayPalCheckBox.Name = "EnablePayPalCheckBox"
        Me.EnablePayPalCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.EnablePayPalCheckBox.Text = "Enable PayPal"
        Me.EnablePayPalCheckBox.UseVisualStyleBackColor = True
        '
        'optScSbasket
        '
        Me.optScSbasket.AutoSize = True
        Me.optScSbasket.Location = New System.Drawing.Point(10, 43)
        Me.optScSbasket.Name = "optScSbasket"
        Me.optScSbasket.Size = New System.Drawing.Size(250, 17)
        Me.optScSbasket.Text = "Own shopping basket"
        Me.optScSbasket.UseVisualStyleBackColor = True
        '
        'optPayPalbasket
        '
        Me.optPayPalbasket.AutoSize = True
        Me.optPayPalbasket.Location = New System.Drawing.Point(10, 66)
        Me.optPayPalbasket.Name = "optPayPalbasket"
        Me.optPayPalbasket.Size = New System.Drawing.Size(250, 17)
        Me.optPayPalbasket.Text = "PayPal shopping basket"
        Me.optPayPalbasket.UseVisualStyleBackColor = True
        '
        'optPayPalCheckout
        '
        Me.optPayPalCheckout.AutoSize = True
        Me.optPayPalCheckout.Location = New System.Drawing.Point(10, 89)
        Me.optPayPalCheckout.Name = "optPayPalCheckout"
        Me.optPayPalCheckout.Size = New System.Drawing.Size(250, 17)
        Me.optPayPalCheckout.Text = "PayPal checkout"
        Me.optPayPalCheckout.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox1)
        Me.GroupBox8.Controls.Add(PayPalLabel)
        Me.GroupBox8.Controls.Add(Me.PayPalTextBox)
        Me.GroupBox8.Controls.Add(PayPalCurrencyLabel)
        Me.GroupBox8.Controls.Add(Me.PayPalCurrencyTextBox)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 126)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(350, 104)
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "PayPal"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(10, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 24)
        Me.PictureBox1.TabStop = False
        '
        'PayPalLabel
        '
        PayPalLabel.AutoSize = True
        PayPalLabel.Location = New System.Drawing.Point(10, 51)
        PayPalLabel.Name = "PayPalLabel"
        PayPalLabel.Size = New System.Drawing.Size(106, 13)
        PayPalLabel.Text = "PayPal E-mail:"
        '
        'PayPalTextBox
        '
        Me.PayPalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "PayPal", True))
        Me.PayPalTextBox.Location = New System.Drawing.Point(120, 48)
        Me.PayPalTextBox.Name = "PayPalTextBox"
        Me.PayPalTextBox.Size = New System.Drawing.Size(220, 20)
        '
        'PayPalCurrencyLabel
        '
        PayPalCurrencyLabel.AutoSize = True
        PayPalCurrencyLabel.Location = New System.Drawing.Point(10, 77)
        PayPalCurrencyLabel.Name = "PayPalCurrencyLabel"
        PayPalCurrencyLabel.Size = New System.Drawing.Size(106, 13)
        PayPalCurrencyLabel.Text = "PayPal Currency:"
        '
        'PayPalCurrencyTextBox
        '
        Me.PayPalCurrencyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "PayPalCurrency", True))
        Me.PayPalCurrencyTextBox.FormattingEnabled = True
        Me.PayPalCurrencyTextBox.Items.AddRange(New Object() {"U.S. Dollars", "Australian Dollars", "Brazilian Real", "British Pounds", "Canadian Dollars", "Czech Koruny", "Danish Kroner", "Euros", "Hong Kong Dollars", "Hungarian Forints", "Israeli New Shekels", "Japanese Yen", "Mexican Pesos", "New Zealand Dollars", "Norwegian Kroner", "Philippine Pesos", "Polish Zlotych", "Singapore Dollars", "Swedish Kronor", "Swiss Francs", "Taiwan New Dollars", "Thai Baht"})
        Me.PayPalCurrencyTextBox.Location = New System.Drawing.Point(120, 74)
        Me.PayPalCurrencyTextBox.Name = "PayPalCurrencyTextBox"
        Me.PayPalCurrencyTextBox.Size = New System.Drawing.Size(220, 20)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.EnablePayOptionsCheckBox)
        Me.GroupBox7.Controls.Add(Me.txtAddOption)
        Me.GroupBox7.Controls.Add(Me.ButtonAdd)
        Me.GroupBox7.Controls.Add(Me.OptionsList)
        Me.GroupBox7.Controls.Add(Me.ButtonUp)
        Me.GroupBox7.Controls.Add(Me.ButtonDown)
        Me.GroupBox7.Controls.Add(Me.ButtonDelete)
        Me.GroupBox7.Controls.Add(Me.txtPayment)
        Me.GroupBox7.Controls.Add(Me.BasketTypeTextBox)
        Me.GroupBox7.Location = New System.Drawing.Point(366, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(360, 224)
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Payment Options"
        '
        'EnablePayOptionsCheckBox
        '
        Me.EnablePayOptionsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "EnablePayOptions", True))
        Me.EnablePayOptionsCheckBox.AutoSize = True
        Me.EnablePayOptionsCheckBox.Location = New System.Drawing.Point(10, 20)
        Me.EnablePayOptionsCheckBox.Name = "EnablePayOptionsCheckBox"
        Me.EnablePayOptionsCheckBox.Size = New System.Drawing.Size(250, 17)
        Me.EnablePayOptionsCheckBox.Text = "Enable payment options"
        Me.EnablePayOptionsCheckBox.UseVisualStyleBackColor = True
        '
        'txtAddOption
        '
        Me.txtAddOption.Location = New System.Drawing.Point(10, 44)
        Me.txtAddOption.Name = "txtAddOption"
        Me.txtAddOption.Size = New System.Drawing.Size(240, 20)
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(258, 42)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(90, 23)
        Me.ButtonAdd.Text = "Add"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'OptionsList
        '
        Me.OptionsList.FormattingEnabled = True
        Me.OptionsList.Location = New System.Drawing.Point(10, 70)
        Me.OptionsList.Name = "OptionsList"
        Me.OptionsList.Size = New System.Drawing.Size(240, 147)
        '
        'ButtonUp
        '
        Me.ButtonUp.Location = New System.Drawing.Point(258, 70)
        Me.ButtonUp.Name = "ButtonUp"
        Me.ButtonUp.Size = New System.Drawing.Size(90, 23)
        Me.ButtonUp.Text = "Up"
        Me.ButtonUp.UseVisualStyleBackColor = True
        '
        'ButtonDown
        '
        Me.ButtonDown.Location = New System.Drawing.Point(258, 98)
        Me.ButtonDown.Name = "ButtonDown"
        Me.ButtonDown.Size = New System.Drawing.Size(90, 23)
        Me.ButtonDown.Text = "Down"
        Me.ButtonDown.UseVisualStyleBackColor = True
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(258, 126)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(90, 23)
        Me.ButtonDelete.Text = "Delete"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'txtPayment
        '
        Me.txtPayment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "Payment", True))
        Me.txtPayment.Location = New System.Drawing.Point(-100, 2)
        Me.txtPayment.Name = "txtPayment"
        Me.txtPayment.Size = New System.Drawing.Size(20, 20)
        Me.txtPayment.TabStop = False
        '
        'BasketTypeTextBox
        '
        Me.BasketTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "BasketType", True))
        Me.BasketTypeTextBox.Location = New System.Drawing.Point(-100, 24)
        Me.BasketTypeTextBox.Name = "BasketTypeTextBox"
        Me.BasketTypeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.BasketTypeTextBox.TabStop = False
        '
        'GroupName1Label
        '
        Me.GroupName1Label.AutoSize = True
        Me.GroupName1Label.Location = New System.Drawing.Point(8, 243)
        Me.GroupName1Label.Name = "GroupName1Label"
        Me.GroupName1Label.Size = New System.Drawing.Size(150, 13)
        Me.GroupName1Label.Text = "PayPal Logo URL (https):"
        '
        'GroupName1TextBox
        '
        Me.GroupName1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "GroupName1", True))
        Me.GroupName1TextBox.Location = New System.Drawing.Point(160, 240)
        Me.GroupName1TextBox.Name = "GroupName1TextBox"
        Me.GroupName1TextBox.Size = New System.Drawing.Size(400, 20)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(566, 239)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.Text = "Browse..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(646, 239)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.Text = "Preview"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupName2Label
        '
        Me.GroupName2Label.AutoSize = True
        Me.GroupName2Label.Location = New System.Drawing.Point(8, 271)
        Me.GroupName2Label.Name = "GroupName2Label"
        Me.GroupName2Label.Size = New System.Drawing.Size(150, 13)
        Me.GroupName2Label.Text = "PayPal Return Page:"
        '
        'GroupName2TextBox
        '
        Me.GroupName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "GroupName2", True))
        Me.GroupName2TextBox.Location = New System.Drawing.Point(160, 268)
        Me.GroupName2TextBox.Name = "GroupName2TextBox"
        Me.GroupName2TextBox.Size = New System.Drawing.Size(400, 20)
        '
        'GetPageButton1
        '
        Me.GetPageButton1.Location = New System.Drawing.Point(566, 267)
        Me.GetPageButton1.Name = "GetPageButton1"
        Me.GetPageButton1.Size = New System.Drawing.Size(75, 23)
        Me.GetPageButton1.Text = "Get Page..."
        Me.GetPageButton1.UseVisualStyleBackColor = True
        '
        'GroupName3Label
        '
        Me.GroupName3Label.AutoSize = True
        Me.GroupName3Label.Location = New System.Drawing.Point(8, 299)
        Me.GroupName3Label.Name = "GroupName3Label"
        Me.GroupName3Label.Size = New System.Drawing.Size(150, 13)
        Me.GroupName3Label.Text = "PayPal Cancel Page:"
        '
        'GroupName3TextBox
        '
        Me.GroupName3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "GroupName3", True))
        Me.GroupName3TextBox.Location = New System.Drawing.Point(160, 296)
        Me.GroupName3TextBox.Name = "GroupName3TextBox"
        Me.GroupName3TextBox.Size = New System.Drawing.Size(400, 20)
        '
        'GetPageButton2
        '
        Me.GetPageButton2.Location = New System.Drawing.Point(566, 295)
        Me.GetPageButton2.Name = "GetPageButton2"
        Me.GetPageButton2.Size = New System.Drawing.Size(75, 23)
        Me.GetPageButton2.Text = "Get Page..."
        Me.GetPageButton2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkOwnCode)
        Me.GroupBox4.Controls.Add(Me.txtMerchant)
        Me.GroupBox4.Controls.Add(Me.CreditCardFieldCheckBox)
        Me.GroupBox4.Controls.Add(Me.EncryptedCheckBox)
        Me.GroupBox4.Controls.Add(PassEncryptLabel)
        Me.GroupBox4.Controls.Add(Me.PassEncryptTextBox)
        Me.GroupBox4.Controls.Add(BackupEmailLabel)
        Me.GroupBox4.Controls.Add(Me.BackupEmailTextBox)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.LinkTypeTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(350, 200)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Credit Card Gateway"
        '
        'chkOwnCode
        '
        Me.chkOwnCode.AutoSize = True
        Me.chkOwnCode.Location = New System.Drawing.Point(10, 20)
        Me.chkOwnCode.Name = "chkOwnCode"
        Me.chkOwnCode.Size = New System.Drawing.Size(250, 17)
        Me.chkOwnCode.Text = "Use my own order form code"
        Me.chkOwnCode.UseVisualStyleBackColor = True
        '
        'txtMerchant
        '
        Me.txtMerchant.FormattingEnabled = True
        Me.txtMerchant.Items.AddRange(New Object() {"Google Checkout", "FenmeRia, Inc.", "2Checkout.com", "WorldPay Merchant", "VeriSign (Payflow Link)", "AuthorizeNet", "Nochex Merchant", "PayPal (Payflow Link)", "RedFin Gateway", "PagSeguro (Brazil)", "Pagamento Digital (Brazil)", "First Data (YourPay)"})
        Me.txtMerchant.Location = New System.Drawing.Point(10, 42)
        Me.txtMerchant.Name = "txtMerchant"
        Me.txtMerchant.Size = New System.Drawing.Size(330, 21)
        '
        'CreditCardFieldCheckBox
        '
        Me.CreditCardFieldCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "CreditCardField", True))
        Me.CreditCardFieldCheckBox.AutoSize = True
        Me.CreditCardFieldCheckBox.Location = New System.Drawing.Point(10, 70)
        Me.CreditCardFieldCheckBox.Name = "CreditCardFieldCheckBox"
        Me.CreditCardFieldCheckBox.Size = New System.Drawing.Size(250, 17)
        Me.CreditCardFieldCheckBox.Text = "Credit card fields"
        Me.CreditCardFieldCheckBox.UseVisualStyleBackColor = True
        '
        'EncryptedCheckBox
        '
        Me.EncryptedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "Encrypted", True))
        Me.EncryptedCheckBox.AutoSize = True
        Me.EncryptedCheckBox.Location = New System.Drawing.Point(10, 93)
        Me.EncryptedCheckBox.Name = "EncryptedCheckBox"
        Me.EncryptedCheckBox.Size = New System.Drawing.Size(250, 17)
        Me.EncryptedCheckBox.Text = "Encrypted e-mail"
        Me.EncryptedCheckBox.UseVisualStyleBackColor = True
        '
        'PassEncryptLabel
        '
        PassEncryptLabel.AutoSize = True
        PassEncryptLabel.Location = New System.Drawing.Point(10, 118)
        PassEncryptLabel.Name = "PassEncryptLabel"
        PassEncryptLabel.Size = New System.Drawing.Size(106, 13)
        PassEncryptLabel.Text = "Password:"
        '
        'PassEncryptTextBox
        '
        Me.PassEncryptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "PassEncrypt", True))
        Me.PassEncryptTextBox.Location = New System.Drawing.Point(120, 115)
        Me.PassEncryptTextBox.Name = "PassEncryptTextBox"
        Me.PassEncryptTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'BackupEmailLabel
        '
        BackupEmailLabel.AutoSize = True
        BackupEmailLabel.Location = New System.Drawing.Point(10, 144)
        BackupEmailLabel.Name = "BackupEmailLabel"
        BackupEmailLabel.Size = New System.Drawing.Size(106, 13)
        BackupEmailLabel.Text = "Backup E-mail:"
        '
        'BackupEmailTextBox
        '
        Me.BackupEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "BackupEmail", True))
        Me.BackupEmailTextBox.Location = New System.Drawing.Point(120, 141)
        Me.BackupEmailTextBox.Name = "BackupEmailTextBox"
        Me.BackupEmailTextBox.Size = New System.Drawing.Size(220, 20)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 13)
        Me.Label10.Text = "Open Order Form:"
        '
        'LinkTypeTextBox
        '
        Me.LinkTypeTextBox.FormattingEnabled = True
        Me.LinkTypeTextBox.Items.AddRange(New Object() {"New Window", "Same Page", "Whole Page"})
        Me.LinkTypeTextBox.Location = New System.Drawing.Point(120, 167)
        Me.LinkTypeTextBox.Name = "LinkTypeTextBox"
        Me.LinkTypeTextBox.Size = New System.Drawing.Size(150, 21)
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.FieldSendInfoTextBox)
        Me.GroupBox27.Controls.Add(Me.SendTypeTextBox)
        Me.GroupBox27.Location = New System.Drawing.Point(366, 6)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(360, 200)
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Order Form Code"
        '
        'FieldSendInfoTextBox
        '
        Me.FieldSendInfoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "FieldSendInfo", True))
        Me.FieldSendInfoTextBox.Multiline = True
        Me.FieldSendInfoTextBox.Location = New System.Drawing.Point(10, 20)
        Me.FieldSendInfoTextBox.Name = "FieldSendInfoTextBox"
        Me.FieldSendInfoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FieldSendInfoTextBox.Size = New System.Drawing.Size(340, 170)
        '
        'SendTypeTextBox
        '
        Me.SendTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "SendType", True))
        Me.SendTypeTextBox.Location = New System.Drawing.Point(-100, 2)
        Me.SendTypeTextBox.Name = "SendTypeTextBox"
        Me.SendTypeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.SendTypeTextBox.TabStop = False
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage16)
        Me.TabControl4.Controls.Add(Me.TabPage17)
        Me.TabControl4.Location = New System.Drawing.Point(8, 212)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.Size = New System.Drawing.Size(718, 240)
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.FieldOrderLabel)
        Me.TabPage16.Controls.Add(Me.FieldOrderTextBox)
        Me.TabPage16.Controls.Add(Me.FieldConfirmationLabel)
        Me.TabPage16.Controls.Add(Me.FieldConfirmationTextBox)
        Me.TabPage16.Controls.Add(Me.FieldPayTypeLabel)
        Me.TabPage16.Controls.Add(Me.FieldPayTypeTextBox)
        Me.TabPage16.Controls.Add(Me.FieldFreightLabel)
        Me.TabPage16.Controls.Add(Me.FieldFreightTextBox)
        Me.TabPage16.Controls.Add(Me.FieldItemsLabel)
        Me.TabPage16.Controls.Add(Me.FieldItemsTextBox)
        Me.TabPage16.Controls.Add(Me.FieldTotalLabel)
        Me.TabPage16.Controls.Add(Me.FieldTotalTextBox)
        Me.TabPage16.Controls.Add(Me.FieldSalesTaxLabel)
        Me.TabPage16.Controls.Add(Me.FieldSalesTaxTextBox)
        Me.TabPage16.Controls.Add(Me.FieldTotalOrderLabel)
        Me.TabPage16.Controls.Add(Me.FieldTotalOrderTextBox)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(710, 214)
        Me.TabPage16.Text = " Field Names  "
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Label22)
        Me.TabPage17.Controls.Add(Me.Label23)
        Me.TabPage17.Controls.Add(Me.Label24)
        Me.TabPage17.Controls.Add(Me.Label25)
        Me.TabPage17.Controls.Add(Me.FieldEnable1CheckBox)
        Me.TabPage17.Controls.Add(Me.FieldName1TextBox)
        Me.TabPage17.Controls.Add(Me.FieldSize1TextBox)
        Me.TabPage17.Controls.Add(Me.FieldEnable2CheckBox)
        Me.TabPage17.Controls.Add(Me.FieldName2TextBox)
        Me.TabPage17.Controls.Add(Me.FieldSize2TextBox)
        Me.TabPage17.Controls.Add(Me.FieldEnable3CheckBox)
        Me.TabPage17.Controls.Add(Me.FieldName3TextBox)
        Me.TabPage17.Controls.Add(Me.FieldSize3TextBox)
        Me.TabPage17.Controls.Add(Me.FieldEnable4CheckBox)
        Me.TabPage17.Controls.Add(Me.FieldName4TextBox)
        Me.TabPage17.Controls.Add(Me.FieldSize4TextBox)
        Me.TabPage17.Controls.Add(Me.FieldEnable5CheckBox)
        Me.TabPage17.Controls.Add(Me.FieldName5TextBox)
        Me.TabPage17.Controls.Add(Me.FieldSize5TextBox)
        Me.TabPage17.Controls.Add(Me.FieldEnable6CheckBox)
        Me.TabPage17.Controls.Add(Me.FieldName6TextBox)
        Me.TabPage17.Controls.Add(Me.FieldSize6TextBox)
        Me.TabPage17.Controls.Add(Me.FieldEnable7CheckBox)
        Me.TabPage17.Controls.Add(Me.FieldName7TextBox)
        Me.TabPage17.Controls.Add(Me.FieldSize7TextBox)
        Me.TabPage17.Controls.Add(Me.FieldEnable8CheckBox)
        Me.TabPage17.Controls.Add(Me.FieldName8TextBox)
        Me.TabPage17.Controls.Add(Me.FieldSize8TextBox)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(710, 214)
        Me.TabPage17.Text = "Extra Fields"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'FieldOrderLabel
        '
        Me.FieldOrderLabel.AutoSize = True
        Me.FieldOrderLabel.Location = New System.Drawing.Point(10, 15)
        Me.FieldOrderLabel.Name = "FieldOrderLabel"
        Me.FieldOrderLabel.Size = New System.Drawing.Size(116, 13)
        Me.FieldOrderLabel.Text = "Order Number:"
        '
        'FieldOrderTextBox
        '
        Me.FieldOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "FieldOrder", True))
        Me.FieldOrderTextBox.Location = New System.Drawing.Point(130, 12)
        Me.FieldOrderTextBox.Name = "FieldOrderTextBox"
        Me.FieldOrderTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'FieldConfirmationLabel
        '
        Me.FieldConfirmationLabel.AutoSize = True
        Me.FieldConfirmationLabel.Location = New System.Drawing.Point(10, 43)
        Me.FieldConfirmationLabel.Name = "FieldConfirmationLabel"
        Me.FieldConfirmationLabel.Size = New System.Drawing.Size(116, 13)
        Me.FieldConfirmationLabel.Text = "Confirmation:"
        '
        'FieldConfirmationTextBox
        '
        Me.FieldConfirmationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "FieldConfirmation", True))
        Me.FieldConfirmationTextBox.Location = New System.Drawing.Point(130, 40)
        Me.FieldConfirmationTextBox.Name = "FieldConfirmationTextBox"
        Me.FieldConfirmationTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'FieldPayTypeLabel
        '
        Me.FieldPayTypeLabel.AutoSize = True
        Me.FieldPayTypeLabel.Location = New System.Drawing.Point(10, 71)
        Me.FieldPayTypeLabel.Name = "FieldPayTypeLabel"
        Me.FieldPayTypeLabel.Size = New System.Drawing.Size(116, 13)
        Me.FieldPayTypeLabel.Text = "Payment Type:"
        '
        'FieldPayTypeTextBox
        '
        Me.FieldPayTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "FieldPayType", True))
        Me.FieldPayTypeTextBox.Location = New System.Drawing.Point(130, 68)
        Me.FieldPayTypeTextBox.Name = "FieldPayTypeTextBox"
        Me.FieldPayTypeTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'FieldFreightLabel
        '
        Me.FieldFreightLabel.AutoSize = True
        Me.FieldFreightLabel.Location = New System.Drawing.Point(10, 99)
        Me.FieldFreightLabel.Name = "FieldFreightLabel"
        Me.FieldFreightLabel.Size = New System.Drawing.Size(116, 13)
        Me.FieldFreightLabel.Text = "Freight Amount:"
        '
        'FieldFreightTextBox
        '
        Me.FieldFreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "FieldFreight", True))
        Me.FieldFreightTextBox.Location = New System.Drawing.Point(130, 96)
        Me.FieldFreightTextBox.Name = "FieldFreightTextBox"
        Me.FieldFreightTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'FieldItemsLabel
        '
        Me.FieldItemsLabel.AutoSize = True
        Me.FieldItemsLabel.Location = New System.Drawing.Point(360, 15)
        Me.FieldItemsLabel.Name = "FieldItemsLabel"
        Me.FieldItemsLabel.Size = New System.Drawing.Size(116, 13)
        Me.FieldItemsLabel.Text = "Items Order:"
        '
        'FieldItemsTextBox
        '
        Me.FieldItemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "FieldItems", True))
        Me.FieldItemsTextBox.Location = New System.Drawing.Point(480, 12)
        Me.FieldItemsTextBox.Name = "FieldItemsTextBox"
        Me.FieldItemsTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'FieldTotalLabel
        '
        Me.FieldTotalLabel.AutoSize = True
        Me.FieldTotalLabel.Location = New System.Drawing.Point(360, 43)
        Me.FieldTotalLabel.Name = "FieldTotalLabel"
        Me.FieldTotalLabel.Size = New System.Drawing.Size(116, 13)
        Me.FieldTotalLabel.Text = "Sub Total:"
        '
        'FieldTotalTextBox
        '
        Me.FieldTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "FieldTotal", True))
        Me.FieldTotalTextBox.Location = New System.Drawing.Point(480, 40)
        Me.FieldTotalTextBox.Name = "FieldTotalTextBox"
        Me.FieldTotalTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'FieldSalesTaxLabel
        '
        Me.FieldSalesTaxLabel.AutoSize = True
        Me.FieldSalesTaxLabel.Location = New System.Drawing.Point(360, 71)
        Me.FieldSalesTaxLabel.Name = "FieldSalesTaxLabel"
        Me.FieldSalesTaxLabel.Size = New System.Drawing.Size(116, 13)
        Me.FieldSalesTaxLabel.Text = "Sales Tax:"
        '
        'FieldSalesTaxTextBox
        '
        Me.FieldSalesTaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "FieldSalesTax", True))
        Me.FieldSalesTaxTextBox.Location = New System.Drawing.Point(480, 68)
        Me.FieldSalesTaxTextBox.Name = "FieldSalesTaxTextBox"
        Me.FieldSalesTaxTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'FieldTotalOrderLabel
        '
        Me.FieldTotalOrderLabel.AutoSize = True
        Me.FieldTotalOrderLabel.Location = New System.Drawing.Point(360, 99)
        Me.FieldTotalOrderLabel.Name = "FieldTotalOrderLabel"
        Me.FieldTotalOrderLabel.Size = New System.Drawing.Size(116, 13)
        Me.FieldTotalOrderLabel.Text = "Total Order:"
        '
        'FieldTotalOrderTextBox
        '
        Me.FieldTotalOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "FieldTotalOrder", True))
        Me.FieldTotalOrderTextBox.Location = New System.Drawing.Point(480, 96)
        Me.FieldTotalOrderTextBox.Name = "FieldTotalOrderTextBox"
        Me.FieldTotalOrderTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.Text = "Enable"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(90, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 13)
        Me.Label23.Text = "Field Name"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(310, 6)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 13)
        Me.Label24.Text = "Size"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(400, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(290, 13)
        Me.Label25.Text = "These fields are added to the checkout form."
        '
        'FieldEnable1CheckBox
        '
        Me.FieldEnable1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FormFieldsBindingSource, "FieldEnable1", True))
        Me.FieldEnable1CheckBox.AutoSize = True
        Me.FieldEnable1CheckBox.Location = New System.Drawing.Point(10, 27)
        Me.FieldEnable1CheckBox.Name = "FieldEnable1CheckBox"
        Me.FieldEnable1CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.FieldEnable1CheckBox.Text = "Extra 1"
        Me.FieldEnable1CheckBox.UseVisualStyleBackColor = True
        '
        'FieldName1TextBox
        '
        Me.FieldName1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldName1", True))
        Me.FieldName1TextBox.Enabled = False
        Me.FieldName1TextBox.Location = New System.Drawing.Point(90, 26)
        Me.FieldName1TextBox.Name = "FieldName1TextBox"
        Me.FieldName1TextBox.Size = New System.Drawing.Size(210, 20)
        '
        'FieldSize1TextBox
        '
        Me.FieldSize1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldSize1", True))
        Me.FieldSize1TextBox.Enabled = False
        Me.FieldSize1TextBox.Location = New System.Drawing.Point(310, 26)
        Me.FieldSize1TextBox.Name = "FieldSize1TextBox"
        Me.FieldSize1TextBox.Size = New System.Drawing.Size(50, 20)
        '
        'FieldEnable2CheckBox
        '
        Me.FieldEnable2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FormFieldsBindingSource, "FieldEnable2", True))
        Me.FieldEnable2CheckBox.AutoSize = True
        Me.FieldEnable2CheckBox.Location = New System.Drawing.Point(10, 49)
        Me.FieldEnable2CheckBox.Name = "FieldEnable2CheckBox"
        Me.FieldEnable2CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.FieldEnable2CheckBox.Text = "Extra 2"
        Me.FieldEnable2CheckBox.UseVisualStyleBackColor = True
        '
        'FieldName2TextBox
        '
        Me.FieldName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldName2", True))
        Me.FieldName2TextBox.Enabled = False
        Me.FieldName2TextBox.Location = New System.Drawing.Point(90, 48)
        Me.FieldName2TextBox.Name = "FieldName2TextBox"
        Me.FieldName2TextBox.Size = New System.Drawing.Size(210, 20)
        '
        'FieldSize2TextBox
        '
        Me.FieldSize2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldSize2", True))
        Me.FieldSize2TextBox.Enabled = False
        Me.FieldSize2TextBox.Location = New System.Drawing.Point(310, 48)
        Me.FieldSize2TextBox.Name = "FieldSize2TextBox"
        Me.FieldSize2TextBox.Size = New System.Drawing.Size(50, 20)
        '
        'FieldEnable3CheckBox
        '
        Me.FieldEnable3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FormFieldsBindingSource, "FieldEnable3", True))
        Me.FieldEnable3CheckBox.AutoSize = True
        Me.FieldEnable3CheckBox.Location = New System.Drawing.Point(10, 71)
        Me.FieldEnable3CheckBox.Name = "FieldEnable3CheckBox"
        Me.FieldEnable3CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.FieldEnable3CheckBox.Text = "Extra 3"
        Me.FieldEnable3CheckBox.UseVisualStyleBackColor = True
        '
        'FieldName3TextBox
        '
        Me.FieldName3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldName3", True))
        Me.FieldName3TextBox.Enabled = False
        Me.FieldName3TextBox.Location = New System.Drawing.Point(90, 70)
        Me.FieldName3TextBox.Name = "FieldName3TextBox"
        Me.FieldName3TextBox.Size = New System.Drawing.Size(210, 20)
        '
        'FieldSize3TextBox
        '
        Me.FieldSize3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldSize3", True))
        Me.FieldSize3TextBox.Enabled = False
        Me.FieldSize3TextBox.Location = New System.Drawing.Point(310, 70)
        Me.FieldSize3TextBox.Name = "FieldSize3TextBox"
        Me.FieldSize3TextBox.Size = New System.Drawing.Size(50, 20)
        '
        'FieldEnable4CheckBox
        '
        Me.FieldEnable4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FormFieldsBindingSource, "FieldEnable4", True))
        Me.FieldEnable4CheckBox.AutoSize = True
        Me.FieldEnable4CheckBox.Location = New System.Drawing.Point(10, 93)
        Me.FieldEnable4CheckBox.Name = "FieldEnable4CheckBox"
        Me.FieldEnable4CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.FieldEnable4CheckBox.Text = "Extra 4"
        Me.FieldEnable4CheckBox.UseVisualStyleBackColor = True
        '
        'FieldName4TextBox
        '
        Me.FieldName4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldName4", True))
        Me.FieldName4TextBox.Enabled = False
        Me.FieldName4TextBox.Location = New System.Drawing.Point(90, 92)
        Me.FieldName4TextBox.Name = "FieldName4TextBox"
        Me.FieldName4TextBox.Size = New System.Drawing.Size(210, 20)
        '
        'FieldSize4TextBox
        '
        Me.FieldSize4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldSize4", True))
        Me.FieldSize4TextBox.Enabled = False
        Me.FieldSize4TextBox.Location = New System.Drawing.Point(310, 92)
        Me.FieldSize4TextBox.Name = "FieldSize4TextBox"
        Me.FieldSize4TextBox.Size = New System.Drawing.Size(50, 20)
        '
        'FieldEnable5CheckBox
        '
        Me.FieldEnable5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FormFieldsBindingSource, "FieldEnable5", True))
        Me.FieldEnable5CheckBox.AutoSize = True
        Me.FieldEnable5CheckBox.Location = New System.Drawing.Point(10, 115)
        Me.FieldEnable5CheckBox.Name = "FieldEnable5CheckBox"
        Me.FieldEnable5CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.FieldEnable5CheckBox.Text = "Extra 5"
        Me.FieldEnable5CheckBox.UseVisualStyleBackColor = True
        '
        'FieldName5TextBox
        '
        Me.FieldName5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldName5", True))
        Me.FieldName5TextBox.Enabled = False
        Me.FieldName5TextBox.Location = New System.Drawing.Point(90, 114)
        Me.FieldName5TextBox.Name = "FieldName5TextBox"
        Me.FieldName5TextBox.Size = New System.Drawing.Size(210, 20)
        '
        'FieldSize5TextBox
        '
        Me.FieldSize5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldSize5", True))
        Me.FieldSize5TextBox.Enabled = False
        Me.FieldSize5TextBox.Location = New System.Drawing.Point(310, 114)
        Me.FieldSize5TextBox.Name = "FieldSize5TextBox"
        Me.FieldSize5TextBox.Size = New System.Drawing.Size(50, 20)
        '
        'FieldEnable6CheckBox
        '
        Me.FieldEnable6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FormFieldsBindingSource, "FieldEnable6", True))
        Me.FieldEnable6CheckBox.AutoSize = True
        Me.FieldEnable6CheckBox.Location = New System.Drawing.Point(10, 137)
        Me.FieldEnable6CheckBox.Name = "FieldEnable6CheckBox"
        Me.FieldEnable6CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.FieldEnable6CheckBox.Text = "Extra 6"
        Me.FieldEnable6CheckBox.UseVisualStyleBackColor = True
        '
        'FieldName6TextBox
        '
        Me.FieldName6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldName6", True))
        Me.FieldName6TextBox.Enabled = False
        Me.FieldName6TextBox.Location = New System.Drawing.Point(90, 136)
        Me.FieldName6TextBox.Name = "FieldName6TextBox"
        Me.FieldName6TextBox.Size = New System.Drawing.Size(210, 20)
        '
        'FieldSize6TextBox
        '
        Me.FieldSize6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldSize6", True))
        Me.FieldSize6TextBox.Enabled = False
        Me.FieldSize6TextBox.Location = New System.Drawing.Point(310, 136)
        Me.FieldSize6TextBox.Name = "FieldSize6TextBox"
        Me.FieldSize6TextBox.Size = New System.Drawing.Size(50, 20)
        '
        'FieldEnable7CheckBox
        '
        Me.FieldEnable7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FormFieldsBindingSource, "FieldEnable7", True))
        Me.FieldEnable7CheckBox.AutoSize = True
        Me.FieldEnable7CheckBox.Location = New System.Drawing.Point(10, 159)
        Me.FieldEnable7CheckBox.Name = "FieldEnable7CheckBox"
        Me.FieldEnable7CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.FieldEnable7CheckBox.Text = "Extra 7"
        Me.FieldEnable7CheckBox.UseVisualStyleBackColor = True
        '
        'FieldName7TextBox
        '
        Me.FieldName7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldName7", True))
        Me.FieldName7TextBox.Enabled = False
        Me.FieldName7TextBox.Location = New System.Drawing.Point(90, 158)
        Me.FieldName7TextBox.Name = "FieldName7TextBox"
        Me.FieldName7TextBox.Size = New System.Drawing.Size(210, 20)
        '
        'FieldSize7TextBox
        '
        Me.FieldSize7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldSize7", True))
        Me.FieldSize7TextBox.Enabled = False
        Me.FieldSize7TextBox.Location = New System.Drawing.Point(310, 158)
        Me.FieldSize7TextBox.Name = "FieldSize7TextBox"
        Me.FieldSize7TextBox.Size = New System.Drawing.Size(50, 20)
        '
        'FieldEnable8CheckBox
        '
        Me.FieldEnable8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FormFieldsBindingSource, "FieldEnable8", True))
        Me.FieldEnable8CheckBox.AutoSize = True
        Me.FieldEnable8CheckBox.Location = New System.Drawing.Point(10, 181)
        Me.FieldEnable8CheckBox.Name = "FieldEnable8CheckBox"
        Me.FieldEnable8CheckBox.Size = New System.Drawing.Size(75, 17)
        Me.FieldEnable8CheckBox.Text = "Extra 8"
        Me.FieldEnable8CheckBox.UseVisualStyleBackColor = True
        '
        'FieldName8TextBox
        '
        Me.FieldName8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldName8", True))
        Me.FieldName8TextBox.Enabled = False
        Me.FieldName8TextBox.Location = New System.Drawing.Point(90, 180)
        Me.FieldName8TextBox.Name = "FieldName8TextBox"
        Me.FieldName8TextBox.Size = New System.Drawing.Size(210, 20)
        '
        'FieldSize8TextBox
        '
        Me.FieldSize8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormFieldsBindingSource, "FieldSize8", True))
        Me.FieldSize8TextBox.Enabled = False
        Me.FieldSize8TextBox.Location = New System.Drawing.Point(310, 180)
        Me.FieldSize8TextBox.Name = "FieldSize8TextBox"
        Me.FieldSize8TextBox.Size = New System.Drawing.Size(50, 20)
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.LabelTaxInfo1)
        Me.GroupBox9.Controls.Add(Me.TaxName1TextBox)
        Me.GroupBox9.Controls.Add(Me.Tax1ShippingCheckBox)
        Me.GroupBox9.Controls.Add(Me.LabelTaxInfo2)
        Me.GroupBox9.Controls.Add(Me.TaxName2TextBox)
        Me.GroupBox9.Controls.Add(Me.Tax2ShippingCheckBox)
        Me.GroupBox9.Controls.Add(Me.LabelTaxInfo3)
        Me.GroupBox9.Controls.Add(Me.TaxName3TextBox)
        Me.GroupBox9.Controls.Add(Me.Tax3ShippingCheckBox)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(460, 110)
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Tax Names"
        '
        'LabelTaxInfo1
        '
        Me.LabelTaxInfo1.AutoSize = True
        Me.LabelTaxInfo1.Location = New System.Drawing.Point(10, 23)
        Me.LabelTaxInfo1.Name = "LabelTaxInfo1"
        Me.LabelTaxInfo1.Size = New System.Drawing.Size(70, 13)
        Me.LabelTaxInfo1.Text = "Tax 1 Name:"
        '
        'TaxName1TextBox
        '
        Me.TaxName1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "TaxName1", True))
        Me.TaxName1TextBox.Location = New System.Drawing.Point(84, 20)
        Me.TaxName1TextBox.Name = "TaxName1TextBox"
        Me.TaxName1TextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Tax1ShippingCheckBox
        '
        Me.Tax1ShippingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "Tax1Shipping", True))
        Me.Tax1ShippingCheckBox.AutoSize = True
        Me.Tax1ShippingCheckBox.Location = New System.Drawing.Point(296, 21)
        Me.Tax1ShippingCheckBox.Name = "Tax1ShippingCheckBox"
        Me.Tax1ShippingCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.Tax1ShippingCheckBox.Text = "Tax on shipping"
        Me.Tax1ShippingCheckBox.UseVisualStyleBackColor = True
        '
        'LabelTaxInfo2
        '
        Me.LabelTaxInfo2.AutoSize = True
        Me.LabelTaxInfo2.Location = New System.Drawing.Point(10, 51)
        Me.LabelTaxInfo2.Name = "LabelTaxInfo2"
        Me.LabelTaxInfo2.Size = New System.Drawing.Size(70, 13)
        Me.LabelTaxInfo2.Text = "Tax 2 Name:"
        '
        'TaxName2TextBox
        '
        Me.TaxName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "TaxName2", True))
        Me.TaxName2TextBox.Location = New System.Drawing.Point(84, 48)
        Me.TaxName2TextBox.Name = "TaxName2TextBox"
        Me.TaxName2TextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Tax2ShippingCheckBox
        '
        Me.Tax2ShippingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "Tax2Shipping", True))
        Me.Tax2ShippingCheckBox.AutoSize = True
        Me.Tax2ShippingCheckBox.Location = New System.Drawing.Point(296, 49)
        Me.Tax2ShippingCheckBox.Name = "Tax2ShippingCheckBox"
        Me.Tax2ShippingCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.Tax2ShippingCheckBox.Text = "Tax on shipping"
        Me.Tax2ShippingCheckBox.UseVisualStyleBackColor = True
        '
        'LabelTaxInfo3
        '
        Me.LabelTaxInfo3.AutoSize = True
        Me.LabelTaxInfo3.Location = New System.Drawing.Point(10, 79)
        Me.LabelTaxInfo3.Name = "LabelTaxInfo3"
        Me.LabelTaxInfo3.Size = New System.Drawing.Size(70, 13)
        Me.LabelTaxInfo3.Text = "Tax 3 Name:"
        '
        'TaxName3TextBox
        '
        Me.TaxName3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "TaxName3", True))
        Me.TaxName3TextBox.Location = New System.Drawing.Point(84, 76)
        Me.TaxName3TextBox.Name = "TaxName3TextBox"
        Me.TaxName3TextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Tax3ShippingCheckBox
        '
        Me.Tax3ShippingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "Tax3Shipping", True))
        Me.Tax3ShippingCheckBox.AutoSize = True
        Me.Tax3ShippingCheckBox.Location = New System.Drawing.Point(296, 77)
        Me.Tax3ShippingCheckBox.Name = "Tax3ShippingCheckBox"
        Me.Tax3ShippingCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.Tax3ShippingCheckBox.Text = "Tax on shipping"
        Me.Tax3ShippingCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label1)
        Me.GroupBox10.Controls.Add(Me.LocationsButton0)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 122)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(460, 80)
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Tax Rates"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 13)
        Me.Label1.Text = "The tax rates are set for each location."
        '
        'LocationsButton0
        '
        Me.LocationsButton0.Location = New System.Drawing.Point(10, 44)
        Me.LocationsButton0.Name = "LocationsButton0"
        Me.LocationsButton0.Size = New System.Drawing.Size(150, 23)
        Me.LocationsButton0.Text = "Locations / Tax Rates..."
        Me.LocationsButton0.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label6)
        Me.GroupBox16.Controls.Add(Me.ComboBoxShipping)
        Me.GroupBox16.Controls.Add(Me.TypeShippingTextBox)
        Me.GroupBox16.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(718, 50)
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Shipping Method"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 13)
        Me.Label6.Text = "Calculate shipping by:"
        '
        'ComboBoxShipping
        '
        Me.ComboBoxShipping.FormattingEnabled = True
        Me.ComboBoxShipping.Items.AddRange(New Object() {"Carrier (UPS / USPS / FedEx)", "Range Table", "Per Pound", "Percentage"})
        Me.ComboBoxShipping.Location = New System.Drawing.Point(145, 19)
        Me.ComboBoxShipping.Name = "ComboBoxShipping"
        Me.ComboBoxShipping.Size = New System.Drawing.Size(280, 21)
        '
        'TypeShippingTextBox
        '
        Me.TypeShippingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "TypeShipping", True))
        Me.TypeShippingTextBox.Location = New System.Drawing.Point(-100, 2)
        Me.TypeShippingTextBox.Name = "TypeShippingTextBox"
        Me.TypeShippingTextBox.Size = New System.Drawing.Size(20, 20)
        Me.TypeShippingTextBox.TabStop = False
        '
        'GroupBoxUPS
        '
        Me.GroupBoxUPS.Controls.Add(Min0MethodLabel)
        Me.GroupBoxUPS.Controls.Add(Me.Min0MethodTextBox)
        Me.GroupBoxUPS.Controls.Add(Max0MethodLabel)
        Me.GroupBoxUPS.Controls.Add(Me.Max0MethodTextBox)
        Me.GroupBoxUPS.Controls.Add(Free0MethodLabel)
        Me.GroupBoxUPS.Controls.Add(Me.Free0MethodTextBox)
        Me.GroupBoxUPS.Controls.Add(HandlingFee0Label)
        Me.GroupBoxUPS.Controls.Add(Me.HandlingFeeTextBox0)
        Me.GroupBoxUPS.Controls.Add(Me.Label7)
        Me.GroupBoxUPS.Controls.Add(Me.LocationsButton03)
        Me.GroupBoxUPS.Location = New System.Drawing.Point(8, 60)
        Me.GroupBoxUPS.Name = "GroupBoxUPS"
        Me.GroupBoxUPS.Size = New System.Drawing.Size(718, 390)
        Me.GroupBoxUPS.TabStop = False
        Me.GroupBoxUPS.Text = "Carrier Rates"
        '
        'GroupBoxRange
        '
        Me.GroupBoxRange.Controls.Add(Me.ShRange1)
        Me.GroupBoxRange.Controls.Add(Me.ShRange2)
        Me.GroupBoxRange.Controls.Add(HandlingFee6Label)
        Me.GroupBoxRange.Controls.Add(Me.HandlingFeeTextBox6)
        Me.GroupBoxRange.Controls.Add(Me.LocationsButton4)
        Me.GroupBoxRange.Controls.Add(Me.ShRangeType)
        Me.GroupBoxRange.Controls.Add(Me.GroupBox2)
        Me.GroupBoxRange.Location = New System.Drawing.Point(8, 60)
        Me.GroupBoxRange.Name = "GroupBoxRange"
        Me.GroupBoxRange.Size = New System.Drawing.Size(718, 390)
        Me.GroupBoxRange.TabStop = False
        Me.GroupBoxRange.Text = "Range Table"
        '
        'GroupBoxPound
        '
        Me.GroupBoxPound.Controls.Add(Me.Enable1MethodCheckBox)
        Me.GroupBoxPound.Controls.Add(Me.Method1NameTextBox)
        Me.GroupBoxPound.Controls.Add(Me.Enable2MethodCheckBox)
        Me.GroupBoxPound.Controls.Add(Me.Method2NameTextBox)
        Me.GroupBoxPound.Controls.Add(Me.Enable3MethodCheckBox)
        Me.GroupBoxPound.Controls.Add(Me.Method3NameTextBox)
        Me.GroupBoxPound.Controls.Add(Me.Enable4MethodCheckBox)
        Me.GroupBoxPound.Controls.Add(Me.Method4NameTextBox)
        Me.GroupBoxPound.Controls.Add(Me.Enable5MethodCheckBox)
        Me.GroupBoxPound.Controls.Add(Me.Method5NameTextBox)
        Me.GroupBoxPound.Controls.Add(Me.TabControl2)
        Me.GroupBoxPound.Location = New System.Drawing.Point(8, 60)
        Me.GroupBoxPound.Name = "GroupBoxPound"
        Me.GroupBoxPound.Size = New System.Drawing.Size(718, 390)
        Me.GroupBoxPound.TabStop = False
        Me.GroupBoxPound.Text = "Shipping Methods"
        '
        'Min0MethodLabel
        '
        Min0MethodLabel.AutoSize = True
        Min0MethodLabel.Location = New System.Drawing.Point(10, 25)
        Min0MethodLabel.Name = "Min0MethodLabel"
        Min0MethodLabel.Size = New System.Drawing.Size(80, 13)
        Min0MethodLabel.Text = "Minimum:"
        '
        'Min0MethodTextBox
        '
        Me.Min0MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Min0Method", True))
        Me.Min0MethodTextBox.Location = New System.Drawing.Point(94, 22)
        Me.Min0MethodTextBox.Name = "Min0MethodTextBox"
        Me.Min0MethodTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'Max0MethodLabel
        '
        Max0MethodLabel.AutoSize = True
        Max0MethodLabel.Location = New System.Drawing.Point(185, 25)
        Max0MethodLabel.Name = "Max0MethodLabel"
        Max0MethodLabel.Size = New System.Drawing.Size(80, 13)
        Max0MethodLabel.Text = "Maximum:"
        '
        'Max0MethodTextBox
        '
        Me.Max0MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Max0Method", True))
        Me.Max0MethodTextBox.Location = New System.Drawing.Point(269, 22)
        Me.Max0MethodTextBox.Name = "Max0MethodTextBox"
        Me.Max0MethodTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'Free0MethodLabel
        '
        Free0MethodLabel.AutoSize = True
        Free0MethodLabel.Location = New System.Drawing.Point(360, 25)
        Free0MethodLabel.Name = "Free0MethodLabel"
        Free0MethodLabel.Size = New System.Drawing.Size(80, 13)
        Free0MethodLabel.Text = "Free over:"
        '
        'Free0MethodTextBox
        '
        Me.Free0MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Free0Method", True))
        Me.Free0MethodTextBox.Location = New System.Drawing.Point(444, 22)
        Me.Free0MethodTextBox.Name = "Free0MethodTextBox"
        Me.Free0MethodTextBox.Size = New System.Drawing.Size(80, 20)
        '
        'HandlingFee0Label
        '
        HandlingFee0Label.AutoSize = True
        HandlingFee0Label.Location = New System.Drawing.Point(535, 25)
        HandlingFee0Label.Name = "HandlingFee0Label"
        HandlingFee0Label.Size = New System.Drawing.Size(80, 13)
        HandlingFee0Label.Text = "Handling Fee:"
        '
        'HandlingFeeTextBox0
        '
        Me.HandlingFeeTextBox0.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "HandlingFee", True))
        Me.HandlingFeeTextBox0.Location = New System.Drawing.Point(619, 22)
        Me.HandlingFeeTextBox0.Name = "HandlingFeeTextBox0"
        Me.HandlingFeeTextBox0.Size = New System.Drawing.Size(80, 20)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 13)
        Me.Label7.Text = "Carriers:"
        '
        'LocationsButton03
        '
        Me.LocationsButton03.Controls.Add(Me.TabPage13)
        Me.LocationsButton03.Controls.Add(Me.TabPage14)
        Me.LocationsButton03.Controls.Add(Me.TabPage15)
        Me.LocationsButton03.Controls.Add(Me.TabPage18)
        Me.LocationsButton03.Location = New System.Drawing.Point(10, 74)
        Me.LocationsButton03.Name = "LocationsButton03"
        Me.LocationsButton03.Size = New System.Drawing.Size(698, 306)
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.PictureBox2)
        Me.TabPage13.Controls.Add(Me.LocationsButton1)
        Me.TabPage13.Controls.Add(Me.UPS0CheckBox)
        Me.TabPage13.Controls.Add(Me.UPS1CheckBox)
        Me.TabPage13.Controls.Add(Me.UPS2CheckBox)
        Me.TabPage13.Controls.Add(Me.UPS3CheckBox)
        Me.TabPage13.Controls.Add(Me.UPS4CheckBox)
        Me.TabPage13.Controls.Add(Me.UPS5CheckBox)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(690, 280)
        Me.TabPage13.Text = "UPS"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 50)
        Me.PictureBox2.TabStop = False
        '
        'LocationsButton1
        '
        Me.LocationsButton1.Location = New System.Drawing.Point(10, 70)
        Me.LocationsButton1.Name = "LocationsButton1"
        Me.LocationsButton1.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton1.Text = "Locations..."
        Me.LocationsButton1.UseVisualStyleBackColor = True
        '
        'UPS0CheckBox
        '
        Me.UPS0CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "UPS0", True))
        Me.UPS0CheckBox.AutoSize = True
        Me.UPS0CheckBox.Location = New System.Drawing.Point(150, 12)
        Me.UPS0CheckBox.Name = "UPS0CheckBox"
        Me.UPS0CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.UPS0CheckBox.Text = "UPS service 0"
        Me.UPS0CheckBox.UseVisualStyleBackColor = True
        '
        'UPS1CheckBox
        '
        Me.UPS1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "UPS1", True))
        Me.UPS1CheckBox.AutoSize = True
        Me.UPS1CheckBox.Location = New System.Drawing.Point(150, 36)
        Me.UPS1CheckBox.Name = "UPS1CheckBox"
        Me.UPS1CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.UPS1CheckBox.Text = "UPS service 1"
        Me.UPS1CheckBox.UseVisualStyleBackColor = True
        '
        'UPS2CheckBox
        '
        Me.UPS2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "UPS2", True))
        Me.UPS2CheckBox.AutoSize = True
        Me.UPS2CheckBox.Location = New System.Drawing.Point(150, 60)
        Me.UPS2CheckBox.Name = "UPS2CheckBox"
        Me.UPS2CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.UPS2CheckBox.Text = "UPS service 2"
        Me.UPS2CheckBox.UseVisualStyleBackColor = True
        '
        'UPS3CheckBox
        '
        Me.UPS3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "UPS3", True))
        Me.UPS3CheckBox.AutoSize = True
        Me.UPS3CheckBox.Location = New System.Drawing.Point(150, 84)
        Me.UPS3CheckBox.Name = "UPS3CheckBox"
        Me.UPS3CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.UPS3CheckBox.Text = "UPS service 3"
        Me.UPS3CheckBox.UseVisualStyleBackColor = True
        '
        'UPS4CheckBox
        '
        Me.UPS4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "UPS4", True))
        Me.UPS4CheckBox.AutoSize = True
        Me.UPS4CheckBox.Location = New System.Drawing.Point(150, 108)
        Me.UPS4CheckBox.Name = "UPS4CheckBox"
        Me.UPS4CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.UPS4CheckBox.Text = "UPS service 4"
        Me.UPS4CheckBox.UseVisualStyleBackColor = True
        '
        'UPS5CheckBox
        '
        Me.UPS5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "UPS5", True))
        Me.UPS5CheckBox.AutoSize = True
        Me.UPS5CheckBox.Location = New System.Drawing.Point(150, 132)
        Me.UPS5CheckBox.Name = "UPS5CheckBox"
        Me.UPS5CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.UPS5CheckBox.Text = "UPS service 5"
        Me.UPS5CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.PictureBox3)
        Me.TabPage14.Controls.Add(Me.LocationsButton2)
        Me.TabPage14.Controls.Add(Me.USPS0CheckBox)
        Me.TabPage14.Controls.Add(Me.USPS1CheckBox)
        Me.TabPage14.Controls.Add(Me.USPS2CheckBox)
        Me.TabPage14.Controls.Add(Me.USPS3CheckBox)
        Me.TabPage14.Controls.Add(Me.USPS4CheckBox)
        Me.TabPage14.Controls.Add(Me.USPS5CheckBox)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(690, 280)
        Me.TabPage14.Text = "USPS"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 50)
        Me.PictureBox3.TabStop = False
        '
        'LocationsButton2
        '
        Me.LocationsButton2.Location = New System.Drawing.Point(10, 70)
        Me.LocationsButton2.Name = "LocationsButton2"
        Me.LocationsButton2.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton2.Text = "Locations..."
        Me.LocationsButton2.UseVisualStyleBackColor = True
        '
        'USPS0CheckBox
        '
        Me.USPS0CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "USPS0", True))
        Me.USPS0CheckBox.AutoSize = True
        Me.USPS0CheckBox.Location = New System.Drawing.Point(150, 12)
        Me.USPS0CheckBox.Name = "USPS0CheckBox"
        Me.USPS0CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.USPS0CheckBox.Text = "USPS service 0"
        Me.USPS0CheckBox.UseVisualStyleBackColor = True
        '
        'USPS1CheckBox
        '
        Me.USPS1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "USPS1", True))
        Me.USPS1CheckBox.AutoSize = True
        Me.USPS1CheckBox.Location = New System.Drawing.Point(150, 36)
        Me.USPS1CheckBox.Name = "USPS1CheckBox"
        Me.USPS1CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.USPS1CheckBox.Text = "USPS service 1"
        Me.USPS1CheckBox.UseVisualStyleBackColor = True
        '
        'USPS2CheckBox
        '
        Me.USPS2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "USPS2", True))
        Me.USPS2CheckBox.AutoSize = True
        Me.USPS2CheckBox.Location = New System.Drawing.Point(150, 60)
        Me.USPS2CheckBox.Name = "USPS2CheckBox"
        Me.USPS2CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.USPS2CheckBox.Text = "USPS service 2"
        Me.USPS2CheckBox.UseVisualStyleBackColor = True
        '
        'USPS3CheckBox
        '
        Me.USPS3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "USPS3", True))
        Me.USPS3CheckBox.AutoSize = True
        Me.USPS3CheckBox.Location = New System.Drawing.Point(150, 84)
        Me.USPS3CheckBox.Name = "USPS3CheckBox"
        Me.USPS3CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.USPS3CheckBox.Text = "USPS service 3"
        Me.USPS3CheckBox.UseVisualStyleBackColor = True
        '
        'USPS4CheckBox
        '
        Me.USPS4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "USPS4", True))
        Me.USPS4CheckBox.AutoSize = True
        Me.USPS4CheckBox.Location = New System.Drawing.Point(150, 108)
        Me.USPS4CheckBox.Name = "USPS4CheckBox"
        Me.USPS4CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.USPS4CheckBox.Text = "USPS service 4"
        Me.USPS4CheckBox.UseVisualStyleBackColor = True
        '
        'USPS5CheckBox
        '
        Me.USPS5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "USPS5", True))
        Me.USPS5CheckBox.AutoSize = True
        Me.USPS5CheckBox.Location = New System.Drawing.Point(150, 132)
        Me.USPS5CheckBox.Name = "USPS5CheckBox"
        Me.USPS5CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.USPS5CheckBox.Text = "USPS service 5"
        Me.USPS5CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.PictureBox4)
        Me.TabPage15.Controls.Add(Me.LocationsButton3)
        Me.TabPage15.Controls.Add(Me.FEDEX0CheckBox)
        Me.TabPage15.Controls.Add(Me.FEDEX1CheckBox)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(690, 280)
        Me.TabPage15.Text = "FedEx"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(120, 50)
        Me.PictureBox4.TabStop = False
        '
        'LocationsButton3
        '
        Me.LocationsButton3.Location = New System.Drawing.Point(10, 70)
        Me.LocationsButton3.Name = "LocationsButton3"
        Me.LocationsButton3.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton3.Text = "Locations..."
        Me.LocationsButton3.UseVisualStyleBackColor = True
        '
        'FEDEX0CheckBox
        '
        Me.FEDEX0CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "FEDEX0", True))
        Me.FEDEX0CheckBox.AutoSize = True
        Me.FEDEX0CheckBox.Location = New System.Drawing.Point(150, 12)
        Me.FEDEX0CheckBox.Name = "FEDEX0CheckBox"
        Me.FEDEX0CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.FEDEX0CheckBox.Text = "FedEx service 0"
        Me.FEDEX0CheckBox.UseVisualStyleBackColor = True
        '
        'FEDEX1CheckBox
        '
        Me.FEDEX1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "FEDEX1", True))
        Me.FEDEX1CheckBox.AutoSize = True
        Me.FEDEX1CheckBox.Location = New System.Drawing.Point(150, 36)
        Me.FEDEX1CheckBox.Name = "FEDEX1CheckBox"
        Me.FEDEX1CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.FEDEX1CheckBox.Text = "FedEx service 1"
        Me.FEDEX1CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.PictureBox6)
        Me.TabPage18.Controls.Add(Me.LocationsButton10)
        Me.TabPage18.Controls.Add(Me.SEDEXCheckBox)
        Me.TabPage18.Controls.Add(Me.SEDEX10CheckBox)
        Me.TabPage18.Controls.Add(Me.SEDEXCobrarCheckBox)
        Me.TabPage18.Controls.Add(Me.SEDEXHOJECheckBox)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(690, 280)
        Me.TabPage18.Text = "Correios"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(120, 50)
        Me.PictureBox6.TabStop = False
        '
        'LocationsButton10
        '
        Me.LocationsButton10.Location = New System.Drawing.Point(10, 70)
        Me.LocationsButton10.Name = "LocationsButton10"
        Me.LocationsButton10.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton10.Text = "Locations..."
        Me.LocationsButton10.UseVisualStyleBackColor = True
        '
        'SEDEXCheckBox
        '
        Me.SEDEXCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "SEDEX", True))
        Me.SEDEXCheckBox.AutoSize = True
        Me.SEDEXCheckBox.Location = New System.Drawing.Point(150, 12)
        Me.SEDEXCheckBox.Name = "SEDEXCheckBox"
        Me.SEDEXCheckBox.Size = New System.Drawing.Size(250, 17)
        Me.SEDEXCheckBox.Text = "SEDEX"
        Me.SEDEXCheckBox.UseVisualStyleBackColor = True
        '
        'SEDEX10CheckBox
        '
        Me.SEDEX10CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "SEDEX10", True))
        Me.SEDEX10CheckBox.AutoSize = True
        Me.SEDEX10CheckBox.Location = New System.Drawing.Point(150, 36)
        Me.SEDEX10CheckBox.Name = "SEDEX10CheckBox"
        Me.SEDEX10CheckBox.Size = New System.Drawing.Size(250, 17)
        Me.SEDEX10CheckBox.Text = "SEDEX 10"
        Me.SEDEX10CheckBox.UseVisualStyleBackColor = True
        '
        'SEDEXCobrarCheckBox
        '
        Me.SEDEXCobrarCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "SEDEXCobrar", True))
        Me.SEDEXCobrarCheckBox.AutoSize = True
        Me.SEDEXCobrarCheckBox.Location = New System.Drawing.Point(150, 60)
        Me.SEDEXCobrarCheckBox.Name = "SEDEXCobrarCheckBox"
        Me.SEDEXCobrarCheckBox.Size = New System.Drawing.Size(250, 17)
        Me.SEDEXCobrarCheckBox.Text = "SEDEX a Cobrar"
        Me.SEDEXCobrarCheckBox.UseVisualStyleBackColor = True
        '
        'SEDEXHOJECheckBox
        '
        Me.SEDEXHOJECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "SEDEXHOJE", True))
        Me.SEDEXHOJECheckBox.AutoSize = True
        Me.SEDEXHOJECheckBox.Location = New System.Drawing.Point(150, 84)
        Me.SEDEXHOJECheckBox.Name = "SEDEXHOJECheckBox"
        Me.SEDEXHOJECheckBox.Size = New System.Drawing.Size(250, 17)
        Me.SEDEXHOJECheckBox.Text = "SEDEX Hoje"
        Me.SEDEXHOJECheckBox.UseVisualStyleBackColor = True
        '
        'ShRange1
        '
        Me.ShRange1.AutoSize = True
        Me.ShRange1.Location = New System.Drawing.Point(10, 22)
        Me.ShRange1.Name = "ShRange1"
        Me.ShRange1.Size = New System.Drawing.Size(100, 17)
        Me.ShRange1.Text = "Cost in $"
        Me.ShRange1.UseVisualStyleBackColor = True
        '
        'ShRange2
        '
        Me.ShRange2.AutoSize = True
        Me.ShRange2.Location = New System.Drawing.Point(120, 22)
        Me.ShRange2.Name = "ShRange2"
        Me.ShRange2.Size = New System.Drawing.Size(100, 17)
        Me.ShRange2.Text = "Cost in %"
        Me.ShRange2.UseVisualStyleBackColor = True
        '
        'HandlingFee6Label
        '
        HandlingFee6Label.AutoSize = True
        HandlingFee6Label.Location = New System.Drawing.Point(240, 23)
        HandlingFee6Label.Name = "HandlingFee6Label"
        HandlingFee6Label.Size = New System.Drawing.Size(80, 13)
        HandlingFee6Label.Text = "Handling Fee:"
        '
        'HandlingFeeTextBox6
        '
        Me.HandlingFeeTextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "HandlingFee", True))
        Me.HandlingFeeTextBox6.Location = New System.Drawing.Point(324, 20)
        Me.HandlingFeeTextBox6.Name = "HandlingFeeTextBox6"
        Me.HandlingFeeTextBox6.Size = New System.Drawing.Size(80, 20)
        '
        'LocationsButton4
        '
        Me.LocationsButton4.Location = New System.Drawing.Point(440, 19)
        Me.LocationsButton4.Name = "LocationsButton4"
        Me.LocationsButton4.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton4.Text = "Locations..."
        Me.LocationsButton4.UseVisualStyleBackColor = True
        '
        'ShRangeType
        '
        Me.ShRangeType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "ShRangeType", True))
        Me.ShRangeType.Location = New System.Drawing.Point(-100, 2)
        Me.ShRangeType.Name = "ShRangeType"
        Me.ShRangeType.Size = New System.Drawing.Size(20, 20)
        Me.ShRangeType.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.RangeCostLabel)
        Me.GroupBox2.Controls.Add(Me.ShTableStart0)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Sh6TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh0TableBoxTextBoxP)
        Me.GroupBox2.Controls.Add(Me.ShTableStart1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Sh7TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh1TableBoxTextBoxP)
        Me.GroupBox2.Controls.Add(Me.ShTableStart2)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Sh8TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh2TableBoxTextBoxP)
        Me.GroupBox2.Controls.Add(Me.ShTableStart3)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Sh9TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh3TableBoxTextBoxP)
        Me.GroupBox2.Controls.Add(Me.ShTableStart4)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Sh10TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh4TableBoxTextBoxP)
        Me.GroupBox2.Controls.Add(Me.ShTableStart5)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.ShTableStart6)
        Me.GroupBox2.Controls.Add(Me.Sh5TableBoxTextBoxP)
        Me.GroupBox2.Controls.Add(Me.Sh0TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh1TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh2TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh3TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh4TableBoxTextBox)
        Me.GroupBox2.Controls.Add(Me.Sh5TableBoxTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 50)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(500, 210)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ranges"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 13)
        Me.Label9.Text = "Order Total"
        '
        'RangeCostLabel
        '
        Me.RangeCostLabel.AutoSize = True
        Me.RangeCostLabel.Location = New System.Drawing.Point(300, 20)
        Me.RangeCostLabel.Name = "RangeCostLabel"
        Me.RangeCostLabel.Size = New System.Drawing.Size(100, 13)
        Me.RangeCostLabel.Text = "Cost $"
        '
        'ShTableStart0
        '
        Me.ShTableStart0.ReadOnly = True
        Me.ShTableStart0.Location = New System.Drawing.Point(10, 40)
        Me.ShTableStart0.Name = "ShTableStart0"
        Me.ShTableStart0.Size = New System.Drawing.Size(100, 20)
        Me.ShTableStart0.Text = "$0.00"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(115, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 13)
        Me.Label11.Text = "to"
        '
        'Sh6TableBoxTextBox
        '
        Me.Sh6TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh6TableBox", True))
        Me.Sh6TableBoxTextBox.Location = New System.Drawing.Point(145, 40)
        Me.Sh6TableBoxTextBox.Name = "Sh6TableBoxTextBox"
        Me.Sh6TableBoxTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Sh0TableBoxTextBoxP
        '
        Me.Sh0TableBoxTextBoxP.Location = New System.Drawing.Point(300, 40)
        Me.Sh0TableBoxTextBoxP.Name = "Sh0TableBoxTextBoxP"
        Me.Sh0TableBoxTextBoxP.Size = New System.Drawing.Size(100, 20)
        '
        'ShTableStart1
        '
        Me.ShTableStart1.ReadOnly = True
        Me.ShTableStart1.Location = New System.Drawing.Point(10, 66)
        Me.ShTableStart1.Name = "ShTableStart1"
        Me.ShTableStart1.Size = New System.Drawing.Size(100, 20)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(115, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 13)
        Me.Label12.Text = "to"
        '
        'Sh7TableBoxTextBox
        '
        Me.Sh7TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh7TableBox", True))
        Me.Sh7TableBoxTextBox.Location = New System.Drawing.Point(145, 66)
        Me.Sh7TableBoxTextBox.Name = "Sh7TableBoxTextBox"
        Me.Sh7TableBoxTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Sh1TableBoxTextBoxP
        '
        Me.Sh1TableBoxTextBoxP.Location = New System.Drawing.Point(300, 66)
        Me.Sh1TableBoxTextBoxP.Name = "Sh1TableBoxTextBoxP"
        Me.Sh1TableBoxTextBoxP.Size = New System.Drawing.Size(100, 20)
        '
        'ShTableStart2
        '
        Me.ShTableStart2.ReadOnly = True
        Me.ShTableStart2.Location = New System.Drawing.Point(10, 92)
        Me.ShTableStart2.Name = "ShTableStart2"
        Me.ShTableStart2.Size = New System.Drawing.Size(100, 20)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(115, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 13)
        Me.Label13.Text = "to"
        '
        'Sh8TableBoxTextBox
        '
        Me.Sh8TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh8TableBox", True))
        Me.Sh8TableBoxTextBox.Location = New System.Drawing.Point(145, 92)
        Me.Sh8TableBoxTextBox.Name = "Sh8TableBoxTextBox"
        Me.Sh8TableBoxTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Sh2TableBoxTextBoxP
        '
        Me.Sh2TableBoxTextBoxP.Location = New System.Drawing.Point(300, 92)
        Me.Sh2TableBoxTextBoxP.Name = "Sh2TableBoxTextBoxP"
        Me.Sh2TableBoxTextBoxP.Size = New System.Drawing.Size(100, 20)
        '
        'ShTableStart3
        '
        Me.ShTableStart3.ReadOnly = True
        Me.ShTableStart3.Location = New System.Drawing.Point(10, 118)
        Me.ShTableStart3.Name = "ShTableStart3"
        Me.ShTableStart3.Size = New System.Drawing.Size(100, 20)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(115, 121)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 13)
        Me.Label14.Text = "to"
        '
        'Sh9TableBoxTextBox
        '
        Me.Sh9TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh9TableBox", True))
        Me.Sh9TableBoxTextBox.Location = New System.Drawing.Point(145, 118)
        Me.Sh9TableBoxTextBox.Name = "Sh9TableBoxTextBox"
        Me.Sh9TableBoxTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Sh3TableBoxTextBoxP
        '
        Me.Sh3TableBoxTextBoxP.Location = New System.Drawing.Point(300, 118)
        Me.Sh3TableBoxTextBoxP.Name = "Sh3TableBoxTextBoxP"
        Me.Sh3TableBoxTextBoxP.Size = New System.Drawing.Size(100, 20)
        '
        'ShTableStart4
        '
        Me.ShTableStart4.ReadOnly = True
        Me.ShTableStart4.Location = New System.Drawing.Point(10, 144)
        Me.ShTableStart4.Name = "ShTableStart4"
        Me.ShTableStart4.Size = New System.Drawing.Size(100, 20)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(115, 147)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 13)
        Me.Label15.Text = "to"
        '
        'Sh10TableBoxTextBox
        '
        Me.Sh10TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh10TableBox", True))
        Me.Sh10TableBoxTextBox.Location = New System.Drawing.Point(145, 144)
        Me.Sh10TableBoxTextBox.Name = "Sh10TableBoxTextBox"
        Me.Sh10TableBoxTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Sh4TableBoxTextBoxP
        '
        Me.Sh4TableBoxTextBoxP.Location = New System.Drawing.Point(300, 144)
        Me.Sh4TableBoxTextBoxP.Name = "Sh4TableBoxTextBoxP"
        Me.Sh4TableBoxTextBoxP.Size = New System.Drawing.Size(100, 20)
        '
        'ShTableStart5
        '
        Me.ShTableStart5.ReadOnly = True
        Me.ShTableStart5.Location = New System.Drawing.Point(10, 170)
        Me.ShTableStart5.Name = "ShTableStart5"
        Me.ShTableStart5.Size = New System.Drawing.Size(100, 20)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(115, 173)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.Text = "to"
        '
        'ShTableStart6
        '
        Me.ShTableStart6.Location = New System.Drawing.Point(145, 170)
        Me.ShTableStart6.Name = "ShTableStart6"
        Me.ShTableStart6.Size = New System.Drawing.Size(100, 20)
        Me.ShTableStart6.Text = "and over"
        '
        'Sh5TableBoxTextBoxP
        '
        Me.Sh5TableBoxTextBoxP.Location = New System.Drawing.Point(300, 170)
        Me.Sh5TableBoxTextBoxP.Name = "Sh5TableBoxTextBoxP"
        Me.Sh5TableBoxTextBoxP.Size = New System.Drawing.Size(100, 20)
        '
        'Sh0TableBoxTextBox
        '
        Me.Sh0TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh0TableBox", True))
        Me.Sh0TableBoxTextBox.Location = New System.Drawing.Point(-100, 2)
        Me.Sh0TableBoxTextBox.Name = "Sh0TableBoxTextBox"
        Me.Sh0TableBoxTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Sh0TableBoxTextBox.TabStop = False
        '
        'Sh1TableBoxTextBox
        '
        Me.Sh1TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh1TableBox", True))
        Me.Sh1TableBoxTextBox.Location = New System.Drawing.Point(-100, 24)
        Me.Sh1TableBoxTextBox.Name = "Sh1TableBoxTextBox"
        Me.Sh1TableBoxTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Sh1TableBoxTextBox.TabStop = False
        '
        'Sh2TableBoxTextBox
        '
        Me.Sh2TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh2TableBox", True))
        Me.Sh2TableBoxTextBox.Location = New System.Drawing.Point(-100, 46)
        Me.Sh2TableBoxTextBox.Name = "Sh2TableBoxTextBox"
        Me.Sh2TableBoxTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Sh2TableBoxTextBox.TabStop = False
        '
        'Sh3TableBoxTextBox
        '
        Me.Sh3TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh3TableBox", True))
        Me.Sh3TableBoxTextBox.Location = New System.Drawing.Point(-100, 68)
        Me.Sh3TableBoxTextBox.Name = "Sh3TableBoxTextBox"
        Me.Sh3TableBoxTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Sh3TableBoxTextBox.TabStop = False
        '
        'Sh4TableBoxTextBox
        '
        Me.Sh4TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh4TableBox", True))
        Me.Sh4TableBoxTextBox.Location = New System.Drawing.Point(-100, 90)
        Me.Sh4TableBoxTextBox.Name = "Sh4TableBoxTextBox"
        Me.Sh4TableBoxTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Sh4TableBoxTextBox.TabStop = False
        '
        'Sh5TableBoxTextBox
        '
        Me.Sh5TableBoxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Sh5TableBox", True))
        Me.Sh5TableBoxTextBox.Location = New System.Drawing.Point(-100, 112)
        Me.Sh5TableBoxTextBox.Name = "Sh5TableBoxTextBox"
        Me.Sh5TableBoxTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Sh5TableBoxTextBox.TabStop = False
        '
        'Enable1MethodCheckBox
        '
        Me.Enable1MethodCheckBox.AutoSize = True
        Me.Enable1MethodCheckBox.Checked = True
        Me.Enable1MethodCheckBox.Enabled = False
        Me.Enable1MethodCheckBox.Location = New System.Drawing.Point(10, 25)
        Me.Enable1MethodCheckBox.Name = "Enable1MethodCheckBox"
        Me.Enable1MethodCheckBox.Size = New System.Drawing.Size(85, 17)
        Me.Enable1MethodCheckBox.Text = "Method 1"
        Me.Enable1MethodCheckBox.UseVisualStyleBackColor = True
        '
        'Method1NameTextBox
        '
        Me.Method1NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Method1Name", True))
        Me.Method1NameTextBox.Location = New System.Drawing.Point(100, 24)
        Me.Method1NameTextBox.Name = "Method1NameTextBox"
        Me.Method1NameTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Enable2MethodCheckBox
        '
        Me.Enable2MethodCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "Enable2Method", True))
        Me.Enable2MethodCheckBox.AutoSize = True
        Me.Enable2MethodCheckBox.Location = New System.Drawing.Point(10, 51)
        Me.Enable2MethodCheckBox.Name = "Enable2MethodCheckBox"
        Me.Enable2MethodCheckBox.Size = New System.Drawing.Size(85, 17)
        Me.Enable2MethodCheckBox.Text = "Method 2"
        Me.Enable2MethodCheckBox.UseVisualStyleBackColor = True
        '
        'Method2NameTextBox
        '
        Me.Method2NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Method2Name", True))
        Me.Method2NameTextBox.Location = New System.Drawing.Point(100, 50)
        Me.Method2NameTextBox.Name = "Method2NameTextBox"
        Me.Method2NameTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Enable3MethodCheckBox
        '
        Me.Enable3MethodCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "Enable3Method", True))
        Me.Enable3MethodCheckBox.AutoSize = True
        Me.Enable3MethodCheckBox.Location = New System.Drawing.Point(10, 77)
        Me.Enable3MethodCheckBox.Name = "Enable3MethodCheckBox"
        Me.Enable3MethodCheckBox.Size = New System.Drawing.Size(85, 17)
        Me.Enable3MethodCheckBox.Text = "Method 3"
        Me.Enable3MethodCheckBox.UseVisualStyleBackColor = True
        '
        'Method3NameTextBox
        '
        Me.Method3NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Method3Name", True))
        Me.Method3NameTextBox.Location = New System.Drawing.Point(100, 76)
        Me.Method3NameTextBox.Name = "Method3NameTextBox"
        Me.Method3NameTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Enable4MethodCheckBox
        '
        Me.Enable4MethodCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "Enable4Method", True))
        Me.Enable4MethodCheckBox.AutoSize = True
        Me.Enable4MethodCheckBox.Location = New System.Drawing.Point(10, 103)
        Me.Enable4MethodCheckBox.Name = "Enable4MethodCheckBox"
        Me.Enable4MethodCheckBox.Size = New System.Drawing.Size(85, 17)
        Me.Enable4MethodCheckBox.Text = "Method 4"
        Me.Enable4MethodCheckBox.UseVisualStyleBackColor = True
        '
        'Method4NameTextBox
        '
        Me.Method4NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Method4Name", True))
        Me.Method4NameTextBox.Location = New System.Drawing.Point(100, 102)
        Me.Method4NameTextBox.Name = "Method4NameTextBox"
        Me.Method4NameTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Enable5MethodCheckBox
        '
        Me.Enable5MethodCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ShippingBindingSource, "Enable5Method", True))
        Me.Enable5MethodCheckBox.AutoSize = True
        Me.Enable5MethodCheckBox.Location = New System.Drawing.Point(10, 129)
        Me.Enable5MethodCheckBox.Name = "Enable5MethodCheckBox"
        Me.Enable5MethodCheckBox.Size = New System.Drawing.Size(85, 17)
        Me.Enable5MethodCheckBox.Text = "Method 5"
        Me.Enable5MethodCheckBox.UseVisualStyleBackColor = True
        '
        'Method5NameTextBox
        '
        Me.Method5NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Method5Name", True))
        Me.Method5NameTextBox.Location = New System.Drawing.Point(100, 128)
        Me.Method5NameTextBox.Name = "Method5NameTextBox"
        Me.Method5NameTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Location = New System.Drawing.Point(320, 18)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Size = New System.Drawing.Size(388, 200)
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox11)
        Me.TabPage8.Controls.Add(Me.GroupBox18)
        Me.TabPage8.Controls.Add(Me.GroupBox17)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(380, 174)
        Me.TabPage8.Text = "Method 1"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Min1MethodLabel)
        Me.GroupBox11.Controls.Add(Me.Min1MethodTextBox)
        Me.GroupBox11.Controls.Add(Max1MethodLabel)
        Me.GroupBox11.Controls.Add(Me.Max1MethodTextBox)
        Me.GroupBox11.Controls.Add(Free1MethodLabel)
        Me.GroupBox11.Controls.Add(Me.Free1MethodTextBox)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(366, 80)
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Limits"
        '
        'Min1MethodLabel
        '
        Min1MethodLabel.AutoSize = True
        Min1MethodLabel.Location = New System.Drawing.Point(10, 22)
        Min1MethodLabel.Name = "Min1MethodLabel"
        Min1MethodLabel.Size = New System.Drawing.Size(100, 13)
        Min1MethodLabel.Text = "Minimum:"
        '
        'Min1MethodTextBox
        '
        Me.Min1MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Min1Method", True))
        Me.Min1MethodTextBox.Location = New System.Drawing.Point(10, 40)
        Me.Min1MethodTextBox.Name = "Min1MethodTextBox"
        Me.Min1MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Max1MethodLabel
        '
        Max1MethodLabel.AutoSize = True
        Max1MethodLabel.Location = New System.Drawing.Point(128, 22)
        Max1MethodLabel.Name = "Max1MethodLabel"
        Max1MethodLabel.Size = New System.Drawing.Size(100, 13)
        Max1MethodLabel.Text = "Maximum:"
        '
        'Max1MethodTextBox
        '
        Me.Max1MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Max1Method", True))
        Me.Max1MethodTextBox.Location = New System.Drawing.Point(128, 40)
        Me.Max1MethodTextBox.Name = "Max1MethodTextBox"
        Me.Max1MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Free1MethodLabel
        '
        Free1MethodLabel.AutoSize = True
        Free1MethodLabel.Location = New System.Drawing.Point(246, 22)
        Free1MethodLabel.Name = "Free1MethodLabel"
        Free1MethodLabel.Size = New System.Drawing.Size(100, 13)
        Free1MethodLabel.Text = "Free over:"
        '
        'Free1MethodTextBox
        '
        Me.Free1MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Free1Method", True))
        Me.Free1MethodTextBox.Location = New System.Drawing.Point(246, 40)
        Me.Free1MethodTextBox.Name = "Free1MethodTextBox"
        Me.Free1MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.HandlingFeeTextBox1)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Handling Fee"
        '
        'HandlingFeeTextBox1
        '
        Me.HandlingFeeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "HandlingFee", True))
        Me.HandlingFeeTextBox1.Location = New System.Drawing.Point(10, 24)
        Me.HandlingFeeTextBox1.Name = "HandlingFeeTextBox1"
        Me.HandlingFeeTextBox1.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.LocationsButton5)
        Me.GroupBox17.Location = New System.Drawing.Point(192, 92)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Rates per Location"
        '
        'LocationsButton5
        '
        Me.LocationsButton5.Location = New System.Drawing.Point(10, 22)
        Me.LocationsButton5.Name = "LocationsButton5"
        Me.LocationsButton5.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton5.Text = "Locations..."
        Me.LocationsButton5.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox12)
        Me.TabPage9.Controls.Add(Me.GroupBox20)
        Me.TabPage9.Controls.Add(Me.GroupBox19)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(380, 174)
        Me.TabPage9.Text = "Method 2"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Min2MethodLabel)
        Me.GroupBox12.Controls.Add(Me.Min2MethodTextBox)
        Me.GroupBox12.Controls.Add(Max2MethodLabel)
        Me.GroupBox12.Controls.Add(Me.Max2MethodTextBox)
        Me.GroupBox12.Controls.Add(Free2MethodLabel)
        Me.GroupBox12.Controls.Add(Me.Free2MethodTextBox)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(366, 80)
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Limits"
        '
        'Min2MethodLabel
        '
        Min2MethodLabel.AutoSize = True
        Min2MethodLabel.Location = New System.Drawing.Point(10, 22)
        Min2MethodLabel.Name = "Min2MethodLabel"
        Min2MethodLabel.Size = New System.Drawing.Size(100, 13)
        Min2MethodLabel.Text = "Minimum:"
        '
        'Min2MethodTextBox
        '
        Me.Min2MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Min2Method", True))
        Me.Min2MethodTextBox.Location = New System.Drawing.Point(10, 40)
        Me.Min2MethodTextBox.Name = "Min2MethodTextBox"
        Me.Min2MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Max2MethodLabel
        '
        Max2MethodLabel.AutoSize = True
        Max2MethodLabel.Location = New System.Drawing.Point(128, 22)
        Max2MethodLabel.Name = "Max2MethodLabel"
        Max2MethodLabel.Size = New System.Drawing.Size(100, 13)
        Max2MethodLabel.Text = "Maximum:"
        '
        'Max2MethodTextBox
        '
        Me.Max2MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Max2Method", True))
        Me.Max2MethodTextBox.Location = New System.Drawing.Point(128, 40)
        Me.Max2MethodTextBox.Name = "Max2MethodTextBox"
        Me.Max2MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Free2MethodLabel
        '
        Free2MethodLabel.AutoSize = True
        Free2MethodLabel.Location = New System.Drawing.Point(246, 22)
        Free2MethodLabel.Name = "Free2MethodLabel"
        Free2MethodLabel.Size = New System.Drawing.Size(100, 13)
        Free2MethodLabel.Text = "Free over:"
        '
        'Free2MethodTextBox
        '
        Me.Free2MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Free2Method", True))
        Me.Free2MethodTextBox.Location = New System.Drawing.Point(246, 40)
        Me.Free2MethodTextBox.Name = "Free2MethodTextBox"
        Me.Free2MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.HandlingFeeTextBox2)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Handling Fee"
        '
        'HandlingFeeTextBox2
        '
        Me.HandlingFeeTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "HandlingFee", True))
        Me.HandlingFeeTextBox2.Location = New System.Drawing.Point(10, 24)
        Me.HandlingFeeTextBox2.Name = "HandlingFeeTextBox2"
        Me.HandlingFeeTextBox2.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.LocationsButton6)
        Me.GroupBox19.Location = New System.Drawing.Point(192, 92)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Rates per Location"
        '
        'LocationsButton6
        '
        Me.LocationsButton6.Location = New System.Drawing.Point(10, 22)
        Me.LocationsButton6.Name = "LocationsButton6"
        Me.LocationsButton6.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton6.Text = "Locations..."
        Me.LocationsButton6.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox13)
        Me.TabPage10.Controls.Add(Me.GroupBox22)
        Me.TabPage10.Controls.Add(Me.GroupBox21)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(380, 174)
        Me.TabPage10.Text = "Method 3"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Min3MethodLabel)
        Me.GroupBox13.Controls.Add(Me.Min3MethodTextBox)
        Me.GroupBox13.Controls.Add(Max3MethodLabel)
        Me.GroupBox13.Controls.Add(Me.Max3MethodTextBox)
        Me.GroupBox13.Controls.Add(Free3MethodLabel)
        Me.GroupBox13.Controls.Add(Me.Free3MethodTextBox)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(366, 80)
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Limits"
        '
        'Min3MethodLabel
        '
        Min3MethodLabel.AutoSize = True
        Min3MethodLabel.Location = New System.Drawing.Point(10, 22)
        Min3MethodLabel.Name = "Min3MethodLabel"
        Min3MethodLabel.Size = New System.Drawing.Size(100, 13)
        Min3MethodLabel.Text = "Minimum:"
        '
        'Min3MethodTextBox
        '
        Me.Min3MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Min3Method", True))
        Me.Min3MethodTextBox.Location = New System.Drawing.Point(10, 40)
        Me.Min3MethodTextBox.Name = "Min3MethodTextBox"
        Me.Min3MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Max3MethodLabel
        '
        Max3MethodLabel.AutoSize = True
        Max3MethodLabel.Location = New System.Drawing.Point(128, 22)
        Max3MethodLabel.Name = "Max3MethodLabel"
        Max3MethodLabel.Size = New System.Drawing.Size(100, 13)
        Max3MethodLabel.Text = "Maximum:"
        '
        'Max3MethodTextBox
        '
        Me.Max3MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Max3Method", True))
        Me.Max3MethodTextBox.Location = New System.Drawing.Point(128, 40)
        Me.Max3MethodTextBox.Name = "Max3MethodTextBox"
        Me.Max3MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Free3MethodLabel
        '
        Free3MethodLabel.AutoSize = True
        Free3MethodLabel.Location = New System.Drawing.Point(246, 22)
        Free3MethodLabel.Name = "Free3MethodLabel"
        Free3MethodLabel.Size = New System.Drawing.Size(100, 13)
        Free3MethodLabel.Text = "Free over:"
        '
        'Free3MethodTextBox
        '
        Me.Free3MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Free3Method", True))
        Me.Free3MethodTextBox.Location = New System.Drawing.Point(246, 40)
        Me.Free3MethodTextBox.Name = "Free3MethodTextBox"
        Me.Free3MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.HandlingFeeTextBox3)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Handling Fee"
        '
        'HandlingFeeTextBox3
        '
        Me.HandlingFeeTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "HandlingFee", True))
        Me.HandlingFeeTextBox3.Location = New System.Drawing.Point(10, 24)
        Me.HandlingFeeTextBox3.Name = "HandlingFeeTextBox3"
        Me.HandlingFeeTextBox3.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.LocationsButton7)
        Me.GroupBox21.Location = New System.Drawing.Point(192, 92)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Rates per Location"
        '
        'LocationsButton7
        '
        Me.LocationsButton7.Location = New System.Drawing.Point(10, 22)
        Me.LocationsButton7.Name = "LocationsButton7"
        Me.LocationsButton7.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton7.Text = "Locations..."
        Me.LocationsButton7.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox14)
        Me.TabPage11.Controls.Add(Me.GroupBox24)
        Me.TabPage11.Controls.Add(Me.GroupBox23)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(380, 174)
        Me.TabPage11.Text = "Method 4"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Min4MethodLabel)
        Me.GroupBox14.Controls.Add(Me.Min4MethodTextBox)
        Me.GroupBox14.Controls.Add(Max4MethodLabel)
        Me.GroupBox14.Controls.Add(Me.Max4MethodTextBox)
        Me.GroupBox14.Controls.Add(Free4MethodLabel)
        Me.GroupBox14.Controls.Add(Me.Free4MethodTextBox)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(366, 80)
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Limits"
        '
        'Min4MethodLabel
        '
        Min4MethodLabel.AutoSize = True
        Min4MethodLabel.Location = New System.Drawing.Point(10, 22)
        Min4MethodLabel.Name = "Min4MethodLabel"
        Min4MethodLabel.Size = New System.Drawing.Size(100, 13)
        Min4MethodLabel.Text = "Minimum:"
        '
        'Min4MethodTextBox
        '
        Me.Min4MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Min4Method", True))
        Me.Min4MethodTextBox.Location = New System.Drawing.Point(10, 40)
        Me.Min4MethodTextBox.Name = "Min4MethodTextBox"
        Me.Min4MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Max4MethodLabel
        '
        Max4MethodLabel.AutoSize = True
        Max4MethodLabel.Location = New System.Drawing.Point(128, 22)
        Max4MethodLabel.Name = "Max4MethodLabel"
        Max4MethodLabel.Size = New System.Drawing.Size(100, 13)
        Max4MethodLabel.Text = "Maximum:"
        '
        'Max4MethodTextBox
        '
        Me.Max4MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Max4Method", True))
        Me.Max4MethodTextBox.Location = New System.Drawing.Point(128, 40)
        Me.Max4MethodTextBox.Name = "Max4MethodTextBox"
        Me.Max4MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Free4MethodLabel
        '
        Free4MethodLabel.AutoSize = True
        Free4MethodLabel.Location = New System.Drawing.Point(246, 22)
        Free4MethodLabel.Name = "Free4MethodLabel"
        Free4MethodLabel.Size = New System.Drawing.Size(100, 13)
        Free4MethodLabel.Text = "Free over:"
        '
        'Free4MethodTextBox
        '
        Me.Free4MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Free4Method", True))
        Me.Free4MethodTextBox.Location = New System.Drawing.Point(246, 40)
        Me.Free4MethodTextBox.Name = "Free4MethodTextBox"
        Me.Free4MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.HandlingFeeTextBox4)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Handling Fee"
        '
        'HandlingFeeTextBox4
        '
        Me.HandlingFeeTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "HandlingFee", True))
        Me.HandlingFeeTextBox4.Location = New System.Drawing.Point(10, 24)
        Me.HandlingFeeTextBox4.Name = "HandlingFeeTextBox4"
        Me.HandlingFeeTextBox4.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.LocationsButton8)
        Me.GroupBox23.Location = New System.Drawing.Point(192, 92)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Rates per Location"
        '
        'LocationsButton8
        '
        Me.LocationsButton8.Location = New System.Drawing.Point(10, 22)
        Me.LocationsButton8.Name = "LocationsButton8"
        Me.LocationsButton8.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton8.Text = "Locations..."
        Me.LocationsButton8.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.GroupBox15)
        Me.TabPage12.Controls.Add(Me.GroupBox26)
        Me.TabPage12.Controls.Add(Me.GroupBox25)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(380, 174)
        Me.TabPage12.Text = "Method 5"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Min5MethodLabel)
        Me.GroupBox15.Controls.Add(Me.Min5MethodTextBox)
        Me.GroupBox15.Controls.Add(Max5MethodLabel)
        Me.GroupBox15.Controls.Add(Me.Max5MethodTextBox)
        Me.GroupBox15.Controls.Add(Free5MethodLabel)
        Me.GroupBox15.Controls.Add(Me.Free5MethodTextBox)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(366, 80)
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Limits"
        '
        'Min5MethodLabel
        '
        Min5MethodLabel.AutoSize = True
        Min5MethodLabel.Location = New System.Drawing.Point(10, 22)
        Min5MethodLabel.Name = "Min5MethodLabel"
        Min5MethodLabel.Size = New System.Drawing.Size(100, 13)
        Min5MethodLabel.Text = "Minimum:"
        '
        'Min5MethodTextBox
        '
        Me.Min5MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Min5Method", True))
        Me.Min5MethodTextBox.Location = New System.Drawing.Point(10, 40)
        Me.Min5MethodTextBox.Name = "Min5MethodTextBox"
        Me.Min5MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Max5MethodLabel
        '
        Max5MethodLabel.AutoSize = True
        Max5MethodLabel.Location = New System.Drawing.Point(128, 22)
        Max5MethodLabel.Name = "Max5MethodLabel"
        Max5MethodLabel.Size = New System.Drawing.Size(100, 13)
        Max5MethodLabel.Text = "Maximum:"
        '
        'Max5MethodTextBox
        '
        Me.Max5MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Max5Method", True))
        Me.Max5MethodTextBox.Location = New System.Drawing.Point(128, 40)
        Me.Max5MethodTextBox.Name = "Max5MethodTextBox"
        Me.Max5MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Free5MethodLabel
        '
        Free5MethodLabel.AutoSize = True
        Free5MethodLabel.Location = New System.Drawing.Point(246, 22)
        Free5MethodLabel.Name = "Free5MethodLabel"
        Free5MethodLabel.Size = New System.Drawing.Size(100, 13)
        Free5MethodLabel.Text = "Free over:"
        '
        'Free5MethodTextBox
        '
        Me.Free5MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "Free5Method", True))
        Me.Free5MethodTextBox.Location = New System.Drawing.Point(246, 40)
        Me.Free5MethodTextBox.Name = "Free5MethodTextBox"
        Me.Free5MethodTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.HandlingFeeTextBox5)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Handling Fee"
        '
        'HandlingFeeTextBox5
        '
        Me.HandlingFeeTextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShippingBindingSource, "HandlingFee", True))
        Me.HandlingFeeTextBox5.Location = New System.Drawing.Point(10, 24)
        Me.HandlingFeeTextBox5.Name = "HandlingFeeTextBox5"
        Me.HandlingFeeTextBox5.Size = New System.Drawing.Size(100, 20)
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.LocationsButton9)
        Me.GroupBox25.Location = New System.Drawing.Point(192, 92)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(180, 60)
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Rates per Location"
        '
        'LocationsButton9
        '
        Me.LocationsButton9.Location = New System.Drawing.Point(10, 22)
        Me.LocationsButton9.Name = "LocationsButton9"
        Me.LocationsButton9.Size = New System.Drawing.Size(120, 23)
        Me.LocationsButton9.Text = "Locations..."
        Me.LocationsButton9.UseVisualStyleBackColor = True
        '
        'Toolbar1
        '
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.PrintToolStripButton, Me.ToolStripLabel2, Me.RefreshToolStripButton, Me.ToolStripLabel3, Me.SaveToolStripButton, Me.ToolStripLabel4, Me.NewToolStripButton, Me.ToolStripLabel5, Me.DeleteToolStripButton, Me.ToolStripLabel6, Me.ToolStripButton4})
        Me.Toolbar1.Dock = System.Windows.Forms.DockStyle.None
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(728, 25)
        Me.Toolbar1.Text = "Toolbar1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.ComboBoxSort)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.TextBoxID)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.TextBoxName)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 30)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(718, 50)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Find"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.Text = "Show:"
        '
        'ComboBoxSort
        '
        Me.ComboBoxSort.FormattingEnabled = True
        Me.ComboBoxSort.Items.AddRange(New Object() {"Discounts", "Coupons"})
        Me.ComboBoxSort.Location = New System.Drawing.Point(52, 19)
        Me.ComboBoxSort.Name = "ComboBoxSort"
        Me.ComboBoxSort.Size = New System.Drawing.Size(130, 21)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(200, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 13)
        Me.Label20.Text = "ID:"
        '
        'TextBoxID
        '
        Me.TextBoxID.Location = New System.Drawing.Point(228, 19)
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.Size = New System.Drawing.Size(80, 20)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(326, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.Text = "Name:"
        '
        'TextBoxName
        '
        Me.TextBoxName.Location = New System.Drawing.Point(368, 19)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.Size = New System.Drawing.Size(200, 20)
        '
        'DiscountCheckBox
        '
        Me.DiscountCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "Discount", True))
        Me.DiscountCheckBox.AutoSize = True
        Me.DiscountCheckBox.Location = New System.Drawing.Point(8, 89)
        Me.DiscountCheckBox.Name = "DiscountCheckBox"
        Me.DiscountCheckBox.Size = New System.Drawing.Size(130, 17)
        Me.DiscountCheckBox.Text = "Enable discounts"
        Me.DiscountCheckBox.UseVisualStyleBackColor = True
        '
        'DiscountTypeTextBox
        '
        Me.DiscountTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "DiscountType", True))
        Me.DiscountTypeTextBox.FormattingEnabled = True
        Me.DiscountTypeTextBox.Items.AddRange(New Object() {"Use $ Discount", "Use % Discount"})
        Me.DiscountTypeTextBox.Location = New System.Drawing.Point(140, 86)
        Me.DiscountTypeTextBox.Name = "DiscountTypeTextBox"
        Me.DiscountTypeTextBox.Size = New System.Drawing.Size(160, 21)
        '
        'CouponCheckBox
        '
        Me.CouponCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GeneralBindingSource, "Coupon", True))
        Me.CouponCheckBox.AutoSize = True
        Me.CouponCheckBox.Location = New System.Drawing.Point(330, 89)
        Me.CouponCheckBox.Name = "CouponCheckBox"
        Me.CouponCheckBox.Size = New System.Drawing.Size(130, 17)
        Me.CouponCheckBox.Text = "Enable coupons"
        Me.CouponCheckBox.UseVisualStyleBackColor = True
        '
        'CouponTypeTextBox
        '
        Me.CouponTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "CouponType", True))
        Me.CouponTypeTextBox.FormattingEnabled = True
        Me.CouponTypeTextBox.Items.AddRange(New Object() {"Use $ Coupon", "Use % Coupon"})
        Me.CouponTypeTextBox.Location = New System.Drawing.Point(462, 86)
        Me.CouponTypeTextBox.Name = "CouponTypeTextBox"
        Me.CouponTypeTextBox.Size = New System.Drawing.Size(160, 21)
        '
        'DiscountsDataGridView
        '
        Me.DiscountsDataGridView.AllowUserToAddRows = False
        Me.DiscountsDataGridView.AllowUserToDeleteRows = False
        Me.DiscountsDataGridView.AutoGenerateColumns = False
        Me.DiscountsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DiscountsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.DiscountsDataGridView.DataSource = Me.DiscountsBindingSource
        Me.DiscountsDataGridView.MultiSelect = False
        Me.DiscountsDataGridView.ReadOnly = True
        Me.DiscountsDataGridView.RowHeadersVisible = False
        Me.DiscountsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DiscountsDataGridView.Location = New System.Drawing.Point(8, 114)
        Me.DiscountsDataGridView.Name = "DiscountsDataGridView"
        Me.DiscountsDataGridView.Size = New System.Drawing.Size(718, 336)
        '
        'DiscountsBindingNavigator
        '
        Me.DiscountsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DiscountsBindingNavigator.BindingSource = Me.DiscountsBindingSource
        Me.DiscountsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DiscountsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DiscountsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ExPagesBindingNavigatorSaveItem})
        Me.DiscountsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DiscountsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DiscountsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DiscountsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DiscountsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DiscountsBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.DiscountsBindingNavigator.Location = New System.Drawing.Point(0, 425)
        Me.DiscountsBindingNavigator.Name = "DiscountsBindingNavigator"
        Me.DiscountsBindingNavigator.Size = New System.Drawing.Size(728, 25)
        Me.DiscountsBindingNavigator.Text = "BindingNavigator1"
        Me.DiscountsBindingNavigator.Visible = False
        '
        'DiscountIDTextBox
        '
        Me.DiscountIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscountsBindingSource, "DiscountID", True))
        Me.DiscountIDTextBox.Location = New System.Drawing.Point(-100, 2)
        Me.DiscountIDTextBox.Name = "DiscountIDTextBox"
        Me.DiscountIDTextBox.Size = New System.Drawing.Size(20, 20)
        Me.DiscountIDTextBox.TabStop = False
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscountsBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(-100, 24)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(20, 20)
        Me.IDTextBox.TabStop = False
        '
        'TypeTextBox
        '
        Me.TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscountsBindingSource, "Type", True))
        Me.TypeTextBox.Location = New System.Drawing.Point(-100, 46)
        Me.TypeTextBox.Name = "TypeTextBox"
        Me.TypeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.TypeTextBox.TabStop = False
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscountsBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(-100, 68)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(20, 20)
        Me.NameTextBox.TabStop = False
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscountsBindingSource, "Discount", True))
        Me.DiscountTextBox.Location = New System.Drawing.Point(-100, 90)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(20, 20)
        Me.DiscountTextBox.TabStop = False
        '
        'QtyTextBox
        '
        Me.QtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscountsBindingSource, "Qty", True))
        Me.QtyTextBox.Location = New System.Drawing.Point(-100, 112)
        Me.QtyTextBox.Name = "QtyTextBox"
        Me.QtyTextBox.Size = New System.Drawing.Size(20, 20)
        Me.QtyTextBox.TabStop = False
        '
        'CodeTextBox
        '
        Me.CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DiscountsBindingSource, "Code", True))
        Me.CodeTextBox.Location = New System.Drawing.Point(-100, 134)
        Me.CodeTextBox.Name = "CodeTextBox"
        Me.CodeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CodeTextBox.TabStop = False
        '
        'TextBoxNew
        '
        Me.TextBoxNew.Location = New System.Drawing.Point(-100, 156)
        Me.TextBoxNew.Name = "TextBoxNew"
        Me.TextBoxNew.Size = New System.Drawing.Size(20, 20)
        Me.TextBoxNew.TabStop = False
        '
        'CheckOutCheckBox
        '
        Me.CheckOutCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DiscountsBindingSource, "CheckOut", True))
        Me.CheckOutCheckBox.AutoSize = True
        Me.CheckOutCheckBox.Location = New System.Drawing.Point(-100, 178)
        Me.CheckOutCheckBox.Name = "CheckOutCheckBox"
        Me.CheckOutCheckBox.Size = New System.Drawing.Size(20, 20)
        Me.CheckOutCheckBox.UseVisualStyleBackColor = True
        Me.CheckOutCheckBox.TabStop = False
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.ConfirmationEmailTextBox)
        Me.GroupBox31.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(718, 142)
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "E-mail Receipt Message"
        '
        'ConfirmationEmailTextBox
        '
        Me.ConfirmationEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "ConfirmationEmail", True))
        Me.ConfirmationEmailTextBox.Multiline = True
        Me.ConfirmationEmailTextBox.Location = New System.Drawing.Point(10, 20)
        Me.ConfirmationEmailTextBox.Name = "ConfirmationEmailTextBox"
        Me.ConfirmationEmailTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ConfirmationEmailTextBox.Size = New System.Drawing.Size(698, 112)
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.KeywordsTextBox)
        Me.GroupBox30.Location = New System.Drawing.Point(8, 154)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(718, 142)
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Meta Tags (Keywords)"
        '
        'KeywordsTextBox
        '
        Me.KeywordsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GeneralBindingSource, "Keywords", True))
        Me.KeywordsTextBox.Multiline = True
        Me.KeywordsTextBox.Location = New System.Drawing.Point(10, 20)
        Me.KeywordsTextBox.Name = "KeywordsTextBox"
        Me.KeywordsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.KeywordsTextBox.Size = New System.Drawing.Size(698, 112)
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.MarqueeTextBox)
        Me.GroupBox28.Location = New System.Drawing.Point(8, 302)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(718, 142)
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Marquee Text"
        '
        'MarqueeTextBox
        '
        Me.MarqueeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddOnBindingSource, "MarqueeText", True))
        Me.MarqueeTextBox.Multiline = True
        Me.MarqueeTextBox.Location = New System.Drawing.Point(10, 20)
        Me.MarqueeTextBox.Name = "MarqueeTextBox"
        Me.MarqueeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MarqueeTextBox.Size = New System.Drawing.Size(698, 112)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = " "
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Text = "Print"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = " "
        '
        'RefreshToolStripButton
        '
        Me.RefreshToolStripButton.Name = "RefreshToolStripButton"
        Me.RefreshToolStripButton.Text = "Refresh"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = " "
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Text = "Save"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = " "
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewPageToolStripMenuItem, Me.AddNewPageToolStripMenuItem1})
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Text = "New"
        '
        'AddNewPageToolStripMenuItem
        '
        Me.AddNewPageToolStripMenuItem.Name = "AddNewPageToolStripMenuItem"
        Me.AddNewPageToolStripMenuItem.Text = "New Discount"
        '
        'AddNewPageToolStripMenuItem1
        '
        Me.AddNewPageToolStripMenuItem1.Name = "AddNewPageToolStripMenuItem1"
        Me.AddNewPageToolStripMenuItem1.Text = "New Coupon"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Text = " "
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        Me.DeleteToolStripButton.Text = "Delete"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Text = " "
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Edit"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'ExPagesBindingNavigatorSaveItem
        '
        Me.ExPagesBindingNavigatorSaveItem.Name = "ExPagesBindingNavigatorSaveItem"
        Me.ExPagesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 250
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Discount"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 100
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Qty"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Code"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'GeneralInformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 534)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonApply)
        Me.Controls.Add(Me.txtRedo)
        Me.Controls.Add(Me.txtUndo)
        Me.Name = "GeneralInformation"
        Me.Text = "General Information"
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormFieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddOnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBoxUPS.ResumeLayout(False)
        Me.GroupBoxUPS.PerformLayout()
        Me.GroupBoxRange.ResumeLayout(False)
        Me.GroupBoxRange.PerformLayout()
        Me.GroupBoxPound.ResumeLayout(False)
        Me.GroupBoxPound.PerformLayout()
        Me.LocationsButton03.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
