Partial Class Orders
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Order_NumberLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim Name_BillingLabel As System.Windows.Forms.Label
        Dim Address_BillingLabel As System.Windows.Forms.Label
        Dim City_BillingLabel As System.Windows.Forms.Label
        Dim State_BillingLabel As System.Windows.Forms.Label
        Dim Zip_BillingLabel As System.Windows.Forms.Label
        Dim Country_BillingLabel As System.Windows.Forms.Label
        Dim Phone_BillingLabel As System.Windows.Forms.Label
        Dim Name_ShippingLabel As System.Windows.Forms.Label
        Dim Address_ShippingLabel As System.Windows.Forms.Label
        Dim City_ShippingLabel As System.Windows.Forms.Label
        Dim State_ShippingLabel As System.Windows.Forms.Label
        Dim Zip_ShippingLabel As System.Windows.Forms.Label
        Dim Country_ShippingLabel As System.Windows.Forms.Label
        Dim Phone_ShippingLabel As System.Windows.Forms.Label
        Dim Type_of_PaymentLabel As System.Windows.Forms.Label
        Dim Name_on_CardLabel As System.Windows.Forms.Label
        Dim Card_NumberLabel As System.Windows.Forms.Label
        Dim Issuing_BankLabel As System.Windows.Forms.Label
        Dim CVV2_Card_CodeLabel As System.Windows.Forms.Label
        Dim Expiration_DateLabel As System.Windows.Forms.Label
        Dim SubTotalLabel As System.Windows.Forms.Label
        Dim AmountLabel As System.Windows.Forms.Label
        Dim FreightLabel As System.Windows.Forms.Label
        Dim MethodLabel As System.Windows.Forms.Label
        Dim TaxLabel As System.Windows.Forms.Label
        Dim Company_BillingLabel As System.Windows.Forms.Label
        Dim Company_ShippingLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Orders))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(components)
        Me.DemoStore6DataSet = New VALVOFEN.DemoStore6DataSet
        Me.CommentTextBox1 = New System.Windows.Forms.TextBox
        Me.Extra8FieldNameTextBox = New System.Windows.Forms.TextBox
        Me.Extra7FieldNameTextBox = New System.Windows.Forms.TextBox
        Me.Extra6FieldNameTextBox = New System.Windows.Forms.TextBox
        Me.Extra5FieldNameTextBox = New System.Windows.Forms.TextBox
        Me.Extra4FieldNameTextBox = New System.Windows.Forms.TextBox
        Me.Extra3FieldNameTextBox = New System.Windows.Forms.TextBox
        Me.Extra2FieldNameTextBox = New System.Windows.Forms.TextBox
        Me.Extra1FieldNameTextBox = New System.Windows.Forms.TextBox
        Me.Extra8FieldTextBox1 = New System.Windows.Forms.TextBox
        Me.Extra7FieldTextBox1 = New System.Windows.Forms.TextBox
        Me.Extra6FieldTextBox1 = New System.Windows.Forms.TextBox
        Me.Extra5FieldTextBox1 = New System.Windows.Forms.TextBox
        Me.Extra4FieldTextBox1 = New System.Windows.Forms.TextBox
        Me.Extra3FieldTextBox1 = New System.Windows.Forms.TextBox
        Me.Extra2FieldTextBox1 = New System.Windows.Forms.TextBox
        Me.Extra1FieldTextBox1 = New System.Windows.Forms.TextBox
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Issuing_BankTextBox = New System.Windows.Forms.TextBox
        Me.CVV2_Card_CodeTextBox = New System.Windows.Forms.TextBox
        Me.Type_of_PaymentTextBox = New System.Windows.Forms.TextBox
        Me.Name_on_CardTextBox = New System.Windows.Forms.TextBox
        Me.Order_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Card_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Expiration_DateTextBox = New System.Windows.Forms.TextBox
        Me.FreightTextBox = New System.Windows.Forms.TextBox
        Me.SubTotalTextBox = New System.Windows.Forms.TextBox
        Me.DateTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.TaxTextBox = New System.Windows.Forms.TextBox
        Me.MethodTextBox = New System.Windows.Forms.TextBox
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Extra8FieldLabel = New System.Windows.Forms.Label
        Me.Extra7FieldLabel = New System.Windows.Forms.Label
        Me.Extra6FieldLabel = New System.Windows.Forms.Label
        Me.Extra5FieldLabel = New System.Windows.Forms.Label
        Me.Extra4FieldLabel = New System.Windows.Forms.Label
        Me.Extra3FieldLabel = New System.Windows.Forms.Label
        Me.Extra2FieldLabel = New System.Windows.Forms.Label
        Me.Extra1FieldLabel = New System.Windows.Forms.Label
        Me.CommentTextBox = New System.Windows.Forms.TextBox
        Me.Extra6FieldTextBox = New System.Windows.Forms.TextBox
        Me.Extra8FieldTextBox = New System.Windows.Forms.TextBox
        Me.Extra3FieldTextBox = New System.Windows.Forms.TextBox
        Me.Extra4FieldTextBox = New System.Windows.Forms.TextBox
        Me.Extra7FieldTextBox = New System.Windows.Forms.TextBox
        Me.Extra2FieldTextBox = New System.Windows.Forms.TextBox
        Me.Extra5FieldTextBox = New System.Windows.Forms.TextBox
        Me.Extra1FieldTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Name_ShippingTextBox = New System.Windows.Forms.TextBox
        Me.Phone_ShippingTextBox = New System.Windows.Forms.TextBox
        Me.Country_ShippingTextBox = New System.Windows.Forms.TextBox
        Me.Zip_ShippingTextBox = New System.Windows.Forms.TextBox
        Me.State_ShippingTextBox = New System.Windows.Forms.TextBox
        Me.City_ShippingTextBox = New System.Windows.Forms.TextBox
        Me.Address_ShippingTextBox = New System.Windows.Forms.TextBox
        Me.Company_ShippingTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Name_BillingTextBox = New System.Windows.Forms.TextBox
        Me.Phone_BillingTextBox = New System.Windows.Forms.TextBox
        Me.Country_BillingTextBox = New System.Windows.Forms.TextBox
        Me.Zip_BillingTextBox = New System.Windows.Forms.TextBox
        Me.State_BillingTextBox = New System.Windows.Forms.TextBox
        Me.City_BillingTextBox = New System.Windows.Forms.TextBox
        Me.Address_BillingTextBox = New System.Windows.Forms.TextBox
        Me.Company_BillingTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.OrderNTextBox = New System.Windows.Forms.TextBox
        Me.OrdersDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Email_OrderRichTextBox = New ExtendedRichTextBox.RichTextBoxPrintCtrl
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.FindToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripSplitButton
        Me.PrintOrderLiDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.PreviousToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.NextToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.EditToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ExportToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TotalNumberToolStrip = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OrdersTableAdapter = New VALVOFEN.DemoStore6DataSetTableAdapters.OrdersTableAdapter
        Me.TableAdapterManager = New VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager
        Me.OrdersBindingNavigator = New System.Windows.Forms.BindingNavigator(components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.OrdersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.DecryptButton = New System.Windows.Forms.Button
        Me.PasteButton = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NewTextBox = New System.Windows.Forms.TextBox
        Me.NewTextBox1 = New ExtendedRichTextBox.RichTextBoxPrintCtrl
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Order_NumberLabel = New System.Windows.Forms.Label
        DateLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        Name_BillingLabel = New System.Windows.Forms.Label
        Address_BillingLabel = New System.Windows.Forms.Label
        City_BillingLabel = New System.Windows.Forms.Label
        State_BillingLabel = New System.Windows.Forms.Label
        Zip_BillingLabel = New System.Windows.Forms.Label
        Country_BillingLabel = New System.Windows.Forms.Label
        Phone_BillingLabel = New System.Windows.Forms.Label
        Name_ShippingLabel = New System.Windows.Forms.Label
        Address_ShippingLabel = New System.Windows.Forms.Label
        City_ShippingLabel = New System.Windows.Forms.Label
        State_ShippingLabel = New System.Windows.Forms.Label
        Zip_ShippingLabel = New System.Windows.Forms.Label
        Country_ShippingLabel = New System.Windows.Forms.Label
        Phone_ShippingLabel = New System.Windows.Forms.Label
        Type_of_PaymentLabel = New System.Windows.Forms.Label
        Name_on_CardLabel = New System.Windows.Forms.Label
        Card_NumberLabel = New System.Windows.Forms.Label
        Issuing_BankLabel = New System.Windows.Forms.Label
        CVV2_Card_CodeLabel = New System.Windows.Forms.Label
        Expiration_DateLabel = New System.Windows.Forms.Label
        SubTotalLabel = New System.Windows.Forms.Label
        AmountLabel = New System.Windows.Forms.Label
        FreightLabel = New System.Windows.Forms.Label
        MethodLabel = New System.Windows.Forms.Label
        TaxLabel = New System.Windows.Forms.Label
        Company_BillingLabel = New System.Windows.Forms.Label
        Company_ShippingLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrdersBindingNavigator.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Order_NumberLabel
        '
        resources.ApplyResources(Order_NumberLabel, "Order_NumberLabel")
        Order_NumberLabel.Name = "Order_NumberLabel"
        Me.HelpProvider1.SetShowHelp(Order_NumberLabel, CType(resources.GetObject("Order_NumberLabel.ShowHelp"), Boolean))
        '
        'DateLabel
        '
        resources.ApplyResources(DateLabel, "DateLabel")
        DateLabel.Name = "DateLabel"
        Me.HelpProvider1.SetShowHelp(DateLabel, CType(resources.GetObject("DateLabel.ShowHelp"), Boolean))
        '
        'EmailLabel
        '
        resources.ApplyResources(EmailLabel, "EmailLabel")
        EmailLabel.Name = "EmailLabel"
        Me.HelpProvider1.SetShowHelp(EmailLabel, CType(resources.GetObject("EmailLabel.ShowHelp"), Boolean))
        '
        'Name_BillingLabel
        '
        resources.ApplyResources(Name_BillingLabel, "Name_BillingLabel")
        Name_BillingLabel.Name = "Name_BillingLabel"
        Me.HelpProvider1.SetShowHelp(Name_BillingLabel, CType(resources.GetObject("Name_BillingLabel.ShowHelp"), Boolean))
        '
        'Address_BillingLabel
        '
        resources.ApplyResources(Address_BillingLabel, "Address_BillingLabel")
        Address_BillingLabel.Name = "Address_BillingLabel"
        Me.HelpProvider1.SetShowHelp(Address_BillingLabel, CType(resources.GetObject("Address_BillingLabel.ShowHelp"), Boolean))
        '
        'City_BillingLabel
        '
        resources.ApplyResources(City_BillingLabel, "City_BillingLabel")
        City_BillingLabel.Name = "City_BillingLabel"
        Me.HelpProvider1.SetShowHelp(City_BillingLabel, CType(resources.GetObject("City_BillingLabel.ShowHelp"), Boolean))
        '
        'State_BillingLabel
        '
        resources.ApplyResources(State_BillingLabel, "State_BillingLabel")
        State_BillingLabel.Name = "State_BillingLabel"
        Me.HelpProvider1.SetShowHelp(State_BillingLabel, CType(resources.GetObject("State_BillingLabel.ShowHelp"), Boolean))
        '
        'Zip_BillingLabel
        '
        resources.ApplyResources(Zip_BillingLabel, "Zip_BillingLabel")
        Zip_BillingLabel.Name = "Zip_BillingLabel"
        Me.HelpProvider1.SetShowHelp(Zip_BillingLabel, CType(resources.GetObject("Zip_BillingLabel.ShowHelp"), Boolean))
        '
        'Country_BillingLabel
        '
        resources.ApplyResources(Country_BillingLabel, "Country_BillingLabel")
        Country_BillingLabel.Name = "Country_BillingLabel"
        Me.HelpProvider1.SetShowHelp(Country_BillingLabel, CType(resources.GetObject("Country_BillingLabel.ShowHelp"), Boolean))
        '
        'Phone_BillingLabel
        '
        resources.ApplyResources(Phone_BillingLabel, "Phone_BillingLabel")
        Phone_BillingLabel.Name = "Phone_BillingLabel"
        Me.HelpProvider1.SetShowHelp(Phone_BillingLabel, CType(resources.GetObject("Phone_BillingLabel.ShowHelp"), Boolean))
        '
        'Name_ShippingLabel
        '
        resources.ApplyResources(Name_ShippingLabel, "Name_ShippingLabel")
        Name_ShippingLabel.Name = "Name_ShippingLabel"
        Me.HelpProvider1.SetShowHelp(Name_ShippingLabel, CType(resources.GetObject("Name_ShippingLabel.ShowHelp"), Boolean))
        '
        'Address_ShippingLabel
        '
        resources.ApplyResources(Address_ShippingLabel, "Address_ShippingLabel")
        Address_ShippingLabel.Name = "Address_ShippingLabel"
        Me.HelpProvider1.SetShowHelp(Address_ShippingLabel, CType(resources.GetObject("Address_ShippingLabel.ShowHelp"), Boolean))
        '
        'City_ShippingLabel
        '
        resources.ApplyResources(City_ShippingLabel, "City_ShippingLabel")
        City_ShippingLabel.Name = "City_ShippingLabel"
        Me.HelpProvider1.SetShowHelp(City_ShippingLabel, CType(resources.GetObject("City_ShippingLabel.ShowHelp"), Boolean))
        '
        'State_ShippingLabel
        '
        resources.ApplyResources(State_ShippingLabel, "State_ShippingLabel")
        State_ShippingLabel.Name = "State_ShippingLabel"
        Me.HelpProvider1.SetShowHelp(State_ShippingLabel, CType(resources.GetObject("State_ShippingLabel.ShowHelp"), Boolean))
        '
        'Zip_ShippingLabel
        '
        resources.ApplyResources(Zip_ShippingLabel, "Zip_ShippingLabel")
        Zip_ShippingLabel.Name = "Zip_ShippingLabel"
        Me.HelpProvider1.SetShowHelp(Zip_ShippingLabel, CType(resources.GetObject("Zip_ShippingLabel.ShowHelp"), Boolean))
        '
        'Country_ShippingLabel
        '
        resources.ApplyResources(Country_ShippingLabel, "Country_ShippingLabel")
        Country_ShippingLabel.Name = "Country_ShippingLabel"
        Me.HelpProvider1.SetShowHelp(Country_ShippingLabel, CType(resources.GetObject("Country_ShippingLabel.ShowHelp"), Boolean))
        '
        'Phone_ShippingLabel
        '
        resources.ApplyResources(Phone_ShippingLabel, "Phone_ShippingLabel")
        Phone_ShippingLabel.Name = "Phone_ShippingLabel"
        Me.HelpProvider1.SetShowHelp(Phone_ShippingLabel, CType(resources.GetObject("Phone_ShippingLabel.ShowHelp"), Boolean))
        '
        'Type_of_PaymentLabel
        '
        resources.ApplyResources(Type_of_PaymentLabel, "Type_of_PaymentLabel")
        Type_of_PaymentLabel.Name = "Type_of_PaymentLabel"
        Me.HelpProvider1.SetShowHelp(Type_of_PaymentLabel, CType(resources.GetObject("Type_of_PaymentLabel.ShowHelp"), Boolean))
        '
        'Name_on_CardLabel
        '
        resources.ApplyResources(Name_on_CardLabel, "Name_on_CardLabel")
        Name_on_CardLabel.Name = "Name_on_CardLabel"
        Me.HelpProvider1.SetShowHelp(Name_on_CardLabel, CType(resources.GetObject("Name_on_CardLabel.ShowHelp"), Boolean))
        '
        'Card_NumberLabel
        '
        resources.ApplyResources(Card_NumberLabel, "Card_NumberLabel")
        Card_NumberLabel.Name = "Card_NumberLabel"
        Me.HelpProvider1.SetShowHelp(Card_NumberLabel, CType(resources.GetObject("Card_NumberLabel.ShowHelp"), Boolean))
        '
        'Issuing_BankLabel
        '
        resources.ApplyResources(Issuing_BankLabel, "Issuing_BankLabel")
        Issuing_BankLabel.Name = "Issuing_BankLabel"
        Me.HelpProvider1.SetShowHelp(Issuing_BankLabel, CType(resources.GetObject("Issuing_BankLabel.ShowHelp"), Boolean))
        '
        'CVV2_Card_CodeLabel
        '
        resources.ApplyResources(CVV2_Card_CodeLabel, "CVV2_Card_CodeLabel")
        CVV2_Card_CodeLabel.Name = "CVV2_Card_CodeLabel"
        Me.HelpProvider1.SetShowHelp(CVV2_Card_CodeLabel, CType(resources.GetObject("CVV2_Card_CodeLabel.ShowHelp"), Boolean))
        '
        'Expiration_DateLabel
        '
        resources.ApplyResources(Expiration_DateLabel, "Expiration_DateLabel")
        Expiration_DateLabel.Name = "Expiration_DateLabel"
        Me.HelpProvider1.SetShowHelp(Expiration_DateLabel, CType(resources.GetObject("Expiration_DateLabel.ShowHelp"), Boolean))
        '
        'SubTotalLabel
        '
        resources.ApplyResources(SubTotalLabel, "SubTotalLabel")
        SubTotalLabel.Name = "SubTotalLabel"
        Me.HelpProvider1.SetShowHelp(SubTotalLabel, CType(resources.GetObject("SubTotalLabel.ShowHelp"), Boolean))
        '
        'AmountLabel
        '
        resources.ApplyResources(AmountLabel, "AmountLabel")
        AmountLabel.Name = "AmountLabel"
        Me.HelpProvider1.SetShowHelp(AmountLabel, CType(resources.GetObject("AmountLabel.ShowHelp"), Boolean))
        '
        'FreightLabel
        '
        resources.ApplyResources(FreightLabel, "FreightLabel")
        FreightLabel.Name = "FreightLabel"
        Me.HelpProvider1.SetShowHelp(FreightLabel, CType(resources.GetObject("FreightLabel.ShowHelp"), Boolean))
        '
        'MethodLabel
        '
        resources.ApplyResources(MethodLabel, "MethodLabel")
        MethodLabel.Name = "MethodLabel"
        Me.HelpProvider1.SetShowHelp(MethodLabel, CType(resources.GetObject("MethodLabel.ShowHelp"), Boolean))
        '
        'TaxLabel
        '
        resources.ApplyResources(TaxLabel, "TaxLabel")
        TaxLabel.Name = "TaxLabel"
        Me.HelpProvider1.SetShowHelp(TaxLabel, CType(resources.GetObject("TaxLabel.ShowHelp"), Boolean))
        '
        'Company_BillingLabel
        '
        resources.ApplyResources(Company_BillingLabel, "Company_BillingLabel")
        Company_BillingLabel.Name = "Company_BillingLabel"
        Me.HelpProvider1.SetShowHelp(Company_BillingLabel, CType(resources.GetObject("Company_BillingLabel.ShowHelp"), Boolean))
        '
        'Company_ShippingLabel
        '
        resources.ApplyResources(Company_ShippingLabel, "Company_ShippingLabel")
        Company_ShippingLabel.Name = "Company_ShippingLabel"
        Me.HelpProvider1.SetShowHelp(Company_ShippingLabel, CType(resources.GetObject("Company_ShippingLabel.ShowHelp"), Boolean))
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.HelpProvider1.SetShowHelp(Me.TabControl1, CType(resources.GetObject("TabControl1.ShowHelp"), Boolean))
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.DescriptionTextBox)
        Me.TabPage1.Controls.Add(Me.CommentTextBox1)
        Me.TabPage1.Controls.Add(Me.Extra8FieldNameTextBox)
        Me.TabPage1.Controls.Add(Me.Extra7FieldNameTextBox)
        Me.TabPage1.Controls.Add(Me.Extra6FieldNameTextBox)
        Me.TabPage1.Controls.Add(Me.Extra5FieldNameTextBox)
        Me.TabPage1.Controls.Add(Me.Extra4FieldNameTextBox)
        Me.TabPage1.Controls.Add(Me.Extra3FieldNameTextBox)
        Me.TabPage1.Controls.Add(Me.Extra2FieldNameTextBox)
        Me.TabPage1.Controls.Add(Me.Extra1FieldNameTextBox)
        Me.TabPage1.Controls.Add(Me.Extra8FieldTextBox1)
        Me.TabPage1.Controls.Add(Me.Extra7FieldTextBox1)
        Me.TabPage1.Controls.Add(Me.Extra6FieldTextBox1)
        Me.TabPage1.Controls.Add(Me.Extra5FieldTextBox1)
        Me.TabPage1.Controls.Add(Me.Extra4FieldTextBox1)
        Me.TabPage1.Controls.Add(Me.Extra3FieldTextBox1)
        Me.TabPage1.Controls.Add(Me.Extra2FieldTextBox1)
        Me.TabPage1.Controls.Add(Me.Extra1FieldTextBox1)
        Me.TabPage1.Controls.Add(Me.TabControl3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Name = "TabPage1"
        Me.HelpProvider1.SetShowHelp(Me.TabPage1, CType(resources.GetObject("TabPage1.ShowHelp"), Boolean))
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DescriptionTextBox
        '
        resources.ApplyResources(Me.DescriptionTextBox, "DescriptionTextBox")
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Description", True))
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.HelpProvider1.SetShowHelp(Me.DescriptionTextBox, CType(resources.GetObject("DescriptionTextBox.ShowHelp"), Boolean))
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.DemoStore6DataSet
        '
        'DemoStore6DataSet
        '
        Me.DemoStore6DataSet.DataSetName = "DemoStore6DataSet"
        Me.DemoStore6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CommentTextBox1
        '
        Me.CommentTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Comment", True))
        resources.ApplyResources(Me.CommentTextBox1, "CommentTextBox1")
        Me.CommentTextBox1.Name = "CommentTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.CommentTextBox1, CType(resources.GetObject("CommentTextBox1.ShowHelp"), Boolean))
        '
        'Extra8FieldNameTextBox
        '
        Me.Extra8FieldNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra8FieldName", True))
        resources.ApplyResources(Me.Extra8FieldNameTextBox, "Extra8FieldNameTextBox")
        Me.Extra8FieldNameTextBox.Name = "Extra8FieldNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra8FieldNameTextBox, CType(resources.GetObject("Extra8FieldNameTextBox.ShowHelp"), Boolean))
        '
        'Extra7FieldNameTextBox
        '
        Me.Extra7FieldNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra7FieldName", True))
        resources.ApplyResources(Me.Extra7FieldNameTextBox, "Extra7FieldNameTextBox")
        Me.Extra7FieldNameTextBox.Name = "Extra7FieldNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra7FieldNameTextBox, CType(resources.GetObject("Extra7FieldNameTextBox.ShowHelp"), Boolean))
        '
        'Extra6FieldNameTextBox
        '
        Me.Extra6FieldNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra6FieldName", True))
        resources.ApplyResources(Me.Extra6FieldNameTextBox, "Extra6FieldNameTextBox")
        Me.Extra6FieldNameTextBox.Name = "Extra6FieldNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra6FieldNameTextBox, CType(resources.GetObject("Extra6FieldNameTextBox.ShowHelp"), Boolean))
        '
        'Extra5FieldNameTextBox
        '
        Me.Extra5FieldNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra5FieldName", True))
        resources.ApplyResources(Me.Extra5FieldNameTextBox, "Extra5FieldNameTextBox")
        Me.Extra5FieldNameTextBox.Name = "Extra5FieldNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra5FieldNameTextBox, CType(resources.GetObject("Extra5FieldNameTextBox.ShowHelp"), Boolean))
        '
        'Extra4FieldNameTextBox
        '
        Me.Extra4FieldNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra4FieldName", True))
        resources.ApplyResources(Me.Extra4FieldNameTextBox, "Extra4FieldNameTextBox")
        Me.Extra4FieldNameTextBox.Name = "Extra4FieldNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra4FieldNameTextBox, CType(resources.GetObject("Extra4FieldNameTextBox.ShowHelp"), Boolean))
        '
        'Extra3FieldNameTextBox
        '
        Me.Extra3FieldNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra3FieldName", True))
        resources.ApplyResources(Me.Extra3FieldNameTextBox, "Extra3FieldNameTextBox")
        Me.Extra3FieldNameTextBox.Name = "Extra3FieldNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra3FieldNameTextBox, CType(resources.GetObject("Extra3FieldNameTextBox.ShowHelp"), Boolean))
        '
        'Extra2FieldNameTextBox
        '
        Me.Extra2FieldNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra2FieldName", True))
        resources.ApplyResources(Me.Extra2FieldNameTextBox, "Extra2FieldNameTextBox")
        Me.Extra2FieldNameTextBox.Name = "Extra2FieldNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra2FieldNameTextBox, CType(resources.GetObject("Extra2FieldNameTextBox.ShowHelp"), Boolean))
        '
        'Extra1FieldNameTextBox
        '
        Me.Extra1FieldNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra1FieldName", True))
        resources.ApplyResources(Me.Extra1FieldNameTextBox, "Extra1FieldNameTextBox")
        Me.Extra1FieldNameTextBox.Name = "Extra1FieldNameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra1FieldNameTextBox, CType(resources.GetObject("Extra1FieldNameTextBox.ShowHelp"), Boolean))
        '
        'Extra8FieldTextBox1
        '
        Me.Extra8FieldTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra8Field", True))
        resources.ApplyResources(Me.Extra8FieldTextBox1, "Extra8FieldTextBox1")
        Me.Extra8FieldTextBox1.Name = "Extra8FieldTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Extra8FieldTextBox1, CType(resources.GetObject("Extra8FieldTextBox1.ShowHelp"), Boolean))
        '
        'Extra7FieldTextBox1
        '
        Me.Extra7FieldTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra7Field", True))
        resources.ApplyResources(Me.Extra7FieldTextBox1, "Extra7FieldTextBox1")
        Me.Extra7FieldTextBox1.Name = "Extra7FieldTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Extra7FieldTextBox1, CType(resources.GetObject("Extra7FieldTextBox1.ShowHelp"), Boolean))
        '
        'Extra6FieldTextBox1
        '
        Me.Extra6FieldTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra6Field", True))
        resources.ApplyResources(Me.Extra6FieldTextBox1, "Extra6FieldTextBox1")
        Me.Extra6FieldTextBox1.Name = "Extra6FieldTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Extra6FieldTextBox1, CType(resources.GetObject("Extra6FieldTextBox1.ShowHelp"), Boolean))
        '
        'Extra5FieldTextBox1
        '
        Me.Extra5FieldTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra5Field", True))
        resources.ApplyResources(Me.Extra5FieldTextBox1, "Extra5FieldTextBox1")
        Me.Extra5FieldTextBox1.Name = "Extra5FieldTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Extra5FieldTextBox1, CType(resources.GetObject("Extra5FieldTextBox1.ShowHelp"), Boolean))
        '
        'Extra4FieldTextBox1
        '
        Me.Extra4FieldTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra4Field", True))
        resources.ApplyResources(Me.Extra4FieldTextBox1, "Extra4FieldTextBox1")
        Me.Extra4FieldTextBox1.Name = "Extra4FieldTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Extra4FieldTextBox1, CType(resources.GetObject("Extra4FieldTextBox1.ShowHelp"), Boolean))
        '
        'Extra3FieldTextBox1
        '
        Me.Extra3FieldTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra3Field", True))
        resources.ApplyResources(Me.Extra3FieldTextBox1, "Extra3FieldTextBox1")
        Me.Extra3FieldTextBox1.Name = "Extra3FieldTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Extra3FieldTextBox1, CType(resources.GetObject("Extra3FieldTextBox1.ShowHelp"), Boolean))
        '
        'Extra2FieldTextBox1
        '
        Me.Extra2FieldTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra2Field", True))
        resources.ApplyResources(Me.Extra2FieldTextBox1, "Extra2FieldTextBox1")
        Me.Extra2FieldTextBox1.Name = "Extra2FieldTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Extra2FieldTextBox1, CType(resources.GetObject("Extra2FieldTextBox1.ShowHelp"), Boolean))
        '
        'Extra1FieldTextBox1
        '
        Me.Extra1FieldTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra1Field", True))
        resources.ApplyResources(Me.Extra1FieldTextBox1, "Extra1FieldTextBox1")
        Me.Extra1FieldTextBox1.Name = "Extra1FieldTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.Extra1FieldTextBox1, CType(resources.GetObject("Extra1FieldTextBox1.ShowHelp"), Boolean))
        '
        'TabControl3
        '
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Controls.Add(Me.TabPage5)
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.HelpProvider1.SetShowHelp(Me.TabControl3, CType(resources.GetObject("TabControl3.ShowHelp"), Boolean))
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(CVV2_Card_CodeLabel)
        Me.TabPage5.Controls.Add(Me.Issuing_BankTextBox)
        Me.TabPage5.Controls.Add(Issuing_BankLabel)
        Me.TabPage5.Controls.Add(Me.CVV2_Card_CodeTextBox)
        Me.TabPage5.Controls.Add(Me.Type_of_PaymentTextBox)
        Me.TabPage5.Controls.Add(Me.Name_on_CardTextBox)
        Me.TabPage5.Controls.Add(Expiration_DateLabel)
        Me.TabPage5.Controls.Add(Name_on_CardLabel)
        Me.TabPage5.Controls.Add(Me.Order_NumberTextBox)
        Me.TabPage5.Controls.Add(Me.Card_NumberTextBox)
        Me.TabPage5.Controls.Add(Me.Expiration_DateTextBox)
        Me.TabPage5.Controls.Add(Type_of_PaymentLabel)
        Me.TabPage5.Controls.Add(Card_NumberLabel)
        Me.TabPage5.Controls.Add(FreightLabel)
        Me.TabPage5.Controls.Add(Me.FreightTextBox)
        Me.TabPage5.Controls.Add(SubTotalLabel)
        Me.TabPage5.Controls.Add(EmailLabel)
        Me.TabPage5.Controls.Add(Me.SubTotalTextBox)
        Me.TabPage5.Controls.Add(Me.DateTextBox)
        Me.TabPage5.Controls.Add(Order_NumberLabel)
        Me.TabPage5.Controls.Add(DateLabel)
        Me.TabPage5.Controls.Add(Me.EmailTextBox)
        Me.TabPage5.Controls.Add(Me.TaxTextBox)
        Me.TabPage5.Controls.Add(Me.MethodTextBox)
        Me.TabPage5.Controls.Add(AmountLabel)
        Me.TabPage5.Controls.Add(MethodLabel)
        Me.TabPage5.Controls.Add(Me.AmountTextBox)
        Me.TabPage5.Controls.Add(TaxLabel)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.HelpProvider1.SetShowHelp(Me.TabPage5, CType(resources.GetObject("TabPage5.ShowHelp"), Boolean))
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Issuing_BankTextBox
        '
        resources.ApplyResources(Me.Issuing_BankTextBox, "Issuing_BankTextBox")
        Me.Issuing_BankTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Issuing Bank", True))
        Me.Issuing_BankTextBox.Name = "Issuing_BankTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Issuing_BankTextBox, CType(resources.GetObject("Issuing_BankTextBox.ShowHelp"), Boolean))
        '
        'CVV2_Card_CodeTextBox
        '
        resources.ApplyResources(Me.CVV2_Card_CodeTextBox, "CVV2_Card_CodeTextBox")
        Me.CVV2_Card_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "CVV2 Card Code", True))
        Me.CVV2_Card_CodeTextBox.Name = "CVV2_Card_CodeTextBox"
        Me.HelpProvider1.SetShowHelp(Me.CVV2_Card_CodeTextBox, CType(resources.GetObject("CVV2_Card_CodeTextBox.ShowHelp"), Boolean))
        '
        'Type_of_PaymentTextBox
        '
        resources.ApplyResources(Me.Type_of_PaymentTextBox, "Type_of_PaymentTextBox")
        Me.Type_of_PaymentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Type of Payment", True))
        Me.Type_of_PaymentTextBox.Name = "Type_of_PaymentTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Type_of_PaymentTextBox, CType(resources.GetObject("Type_of_PaymentTextBox.ShowHelp"), Boolean))
        '
        'Name_on_CardTextBox
        '
        resources.ApplyResources(Me.Name_on_CardTextBox, "Name_on_CardTextBox")
        Me.Name_on_CardTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Name on Card", True))
        Me.Name_on_CardTextBox.Name = "Name_on_CardTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Name_on_CardTextBox, CType(resources.GetObject("Name_on_CardTextBox.ShowHelp"), Boolean))
        '
        'Order_NumberTextBox
        '
        resources.ApplyResources(Me.Order_NumberTextBox, "Order_NumberTextBox")
        Me.Order_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Order Number", True))
        Me.Order_NumberTextBox.Name = "Order_NumberTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Order_NumberTextBox, CType(resources.GetObject("Order_NumberTextBox.ShowHelp"), Boolean))
        '
        'Card_NumberTextBox
        '
        resources.ApplyResources(Me.Card_NumberTextBox, "Card_NumberTextBox")
        Me.Card_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Card Number", True))
        Me.Card_NumberTextBox.Name = "Card_NumberTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Card_NumberTextBox, CType(resources.GetObject("Card_NumberTextBox.ShowHelp"), Boolean))
        '
        'Expiration_DateTextBox
        '
        resources.ApplyResources(Me.Expiration_DateTextBox, "Expiration_DateTextBox")
        Me.Expiration_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Expiration Date", True))
        Me.Expiration_DateTextBox.Name = "Expiration_DateTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Expiration_DateTextBox, CType(resources.GetObject("Expiration_DateTextBox.ShowHelp"), Boolean))
        '
        'FreightTextBox
        '
        resources.ApplyResources(Me.FreightTextBox, "FreightTextBox")
        Me.FreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Freight", True))
        Me.FreightTextBox.Name = "FreightTextBox"
        Me.HelpProvider1.SetShowHelp(Me.FreightTextBox, CType(resources.GetObject("FreightTextBox.ShowHelp"), Boolean))
        '
        'SubTotalTextBox
        '
        resources.ApplyResources(Me.SubTotalTextBox, "SubTotalTextBox")
        Me.SubTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "SubTotal", True))
        Me.SubTotalTextBox.Name = "SubTotalTextBox"
        Me.HelpProvider1.SetShowHelp(Me.SubTotalTextBox, CType(resources.GetObject("SubTotalTextBox.ShowHelp"), Boolean))
        '
        'DateTextBox
        '
        resources.ApplyResources(Me.DateTextBox, "DateTextBox")
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Date", True))
        Me.DateTextBox.Name = "DateTextBox"
        Me.HelpProvider1.SetShowHelp(Me.DateTextBox, CType(resources.GetObject("DateTextBox.ShowHelp"), Boolean))
        '
        'EmailTextBox
        '
        resources.ApplyResources(Me.EmailTextBox, "EmailTextBox")
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Email", True))
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.HelpProvider1.SetShowHelp(Me.EmailTextBox, CType(resources.GetObject("EmailTextBox.ShowHelp"), Boolean))
        '
        'TaxTextBox
        '
        resources.ApplyResources(Me.TaxTextBox, "TaxTextBox")
        Me.TaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Tax", True))
        Me.TaxTextBox.Name = "TaxTextBox"
        Me.HelpProvider1.SetShowHelp(Me.TaxTextBox, CType(resources.GetObject("TaxTextBox.ShowHelp"), Boolean))
        '
        'MethodTextBox
        '
        resources.ApplyResources(Me.MethodTextBox, "MethodTextBox")
        Me.MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Method", True))
        Me.MethodTextBox.Name = "MethodTextBox"
        Me.HelpProvider1.SetShowHelp(Me.MethodTextBox, CType(resources.GetObject("MethodTextBox.ShowHelp"), Boolean))
        '
        'AmountTextBox
        '
        resources.ApplyResources(Me.AmountTextBox, "AmountTextBox")
        Me.AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Amount", True))
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.HelpProvider1.SetShowHelp(Me.AmountTextBox, CType(resources.GetObject("AmountTextBox.ShowHelp"), Boolean))
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Extra8FieldLabel)
        Me.TabPage6.Controls.Add(Me.Extra7FieldLabel)
        Me.TabPage6.Controls.Add(Me.Extra6FieldLabel)
        Me.TabPage6.Controls.Add(Me.Extra5FieldLabel)
        Me.TabPage6.Controls.Add(Me.Extra4FieldLabel)
        Me.TabPage6.Controls.Add(Me.Extra3FieldLabel)
        Me.TabPage6.Controls.Add(Me.Extra2FieldLabel)
        Me.TabPage6.Controls.Add(Me.Extra1FieldLabel)
        Me.TabPage6.Controls.Add(Label6)
        Me.TabPage6.Controls.Add(Me.CommentTextBox)
        Me.TabPage6.Controls.Add(Me.Extra6FieldTextBox)
        Me.TabPage6.Controls.Add(Me.Extra8FieldTextBox)
        Me.TabPage6.Controls.Add(Me.Extra3FieldTextBox)
        Me.TabPage6.Controls.Add(Me.Extra4FieldTextBox)
        Me.TabPage6.Controls.Add(Me.Extra7FieldTextBox)
        Me.TabPage6.Controls.Add(Me.Extra2FieldTextBox)
        Me.TabPage6.Controls.Add(Me.Extra5FieldTextBox)
        Me.TabPage6.Controls.Add(Me.Extra1FieldTextBox)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.HelpProvider1.SetShowHelp(Me.TabPage6, CType(resources.GetObject("TabPage6.ShowHelp"), Boolean))
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Extra8FieldLabel
        '
        resources.ApplyResources(Me.Extra8FieldLabel, "Extra8FieldLabel")
        Me.Extra8FieldLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra8FieldName", True))
        Me.Extra8FieldLabel.Name = "Extra8FieldLabel"
        Me.HelpProvider1.SetShowHelp(Me.Extra8FieldLabel, CType(resources.GetObject("Extra8FieldLabel.ShowHelp"), Boolean))
        '
        'Extra7FieldLabel
        '
        resources.ApplyResources(Me.Extra7FieldLabel, "Extra7FieldLabel")
        Me.Extra7FieldLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra7FieldName", True))
        Me.Extra7FieldLabel.Name = "Extra7FieldLabel"
        Me.HelpProvider1.SetShowHelp(Me.Extra7FieldLabel, CType(resources.GetObject("Extra7FieldLabel.ShowHelp"), Boolean))
        '
        'Extra6FieldLabel
        '
        resources.ApplyResources(Me.Extra6FieldLabel, "Extra6FieldLabel")
        Me.Extra6FieldLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra6FieldName", True))
        Me.Extra6FieldLabel.Name = "Extra6FieldLabel"
        Me.HelpProvider1.SetShowHelp(Me.Extra6FieldLabel, CType(resources.GetObject("Extra6FieldLabel.ShowHelp"), Boolean))
        '
        'Extra5FieldLabel
        '
        resources.ApplyResources(Me.Extra5FieldLabel, "Extra5FieldLabel")
        Me.Extra5FieldLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra5FieldName", True))
        Me.Extra5FieldLabel.Name = "Extra5FieldLabel"
        Me.HelpProvider1.SetShowHelp(Me.Extra5FieldLabel, CType(resources.GetObject("Extra5FieldLabel.ShowHelp"), Boolean))
        '
        'Extra4FieldLabel
        '
        resources.ApplyResources(Me.Extra4FieldLabel, "Extra4FieldLabel")
        Me.Extra4FieldLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra4FieldName", True))
        Me.Extra4FieldLabel.Name = "Extra4FieldLabel"
        Me.HelpProvider1.SetShowHelp(Me.Extra4FieldLabel, CType(resources.GetObject("Extra4FieldLabel.ShowHelp"), Boolean))
        '
        'Extra3FieldLabel
        '
        resources.ApplyResources(Me.Extra3FieldLabel, "Extra3FieldLabel")
        Me.Extra3FieldLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra3FieldName", True))
        Me.Extra3FieldLabel.Name = "Extra3FieldLabel"
        Me.HelpProvider1.SetShowHelp(Me.Extra3FieldLabel, CType(resources.GetObject("Extra3FieldLabel.ShowHelp"), Boolean))
        '
        'Extra2FieldLabel
        '
        resources.ApplyResources(Me.Extra2FieldLabel, "Extra2FieldLabel")
        Me.Extra2FieldLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra2FieldName", True))
        Me.Extra2FieldLabel.Name = "Extra2FieldLabel"
        Me.HelpProvider1.SetShowHelp(Me.Extra2FieldLabel, CType(resources.GetObject("Extra2FieldLabel.ShowHelp"), Boolean))
        '
        'Extra1FieldLabel
        '
        resources.ApplyResources(Me.Extra1FieldLabel, "Extra1FieldLabel")
        Me.Extra1FieldLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra1FieldName", True))
        Me.Extra1FieldLabel.Name = "Extra1FieldLabel"
        Me.HelpProvider1.SetShowHelp(Me.Extra1FieldLabel, CType(resources.GetObject("Extra1FieldLabel.ShowHelp"), Boolean))
        '
        'CommentTextBox
        '
        resources.ApplyResources(Me.CommentTextBox, "CommentTextBox")
        Me.CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Comment", True))
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.HelpProvider1.SetShowHelp(Me.CommentTextBox, CType(resources.GetObject("CommentTextBox.ShowHelp"), Boolean))
        '
        'Extra6FieldTextBox
        '
        resources.ApplyResources(Me.Extra6FieldTextBox, "Extra6FieldTextBox")
        Me.Extra6FieldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra6Field", True))
        Me.Extra6FieldTextBox.Name = "Extra6FieldTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra6FieldTextBox, CType(resources.GetObject("Extra6FieldTextBox.ShowHelp"), Boolean))
        '
        'Extra8FieldTextBox
        '
        resources.ApplyResources(Me.Extra8FieldTextBox, "Extra8FieldTextBox")
        Me.Extra8FieldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra8Field", True))
        Me.Extra8FieldTextBox.Name = "Extra8FieldTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra8FieldTextBox, CType(resources.GetObject("Extra8FieldTextBox.ShowHelp"), Boolean))
        '
        'Extra3FieldTextBox
        '
        resources.ApplyResources(Me.Extra3FieldTextBox, "Extra3FieldTextBox")
        Me.Extra3FieldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra3Field", True))
        Me.Extra3FieldTextBox.Name = "Extra3FieldTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra3FieldTextBox, CType(resources.GetObject("Extra3FieldTextBox.ShowHelp"), Boolean))
        '
        'Extra4FieldTextBox
        '
        resources.ApplyResources(Me.Extra4FieldTextBox, "Extra4FieldTextBox")
        Me.Extra4FieldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra4Field", True))
        Me.Extra4FieldTextBox.Name = "Extra4FieldTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra4FieldTextBox, CType(resources.GetObject("Extra4FieldTextBox.ShowHelp"), Boolean))
        '
        'Extra7FieldTextBox
        '
        resources.ApplyResources(Me.Extra7FieldTextBox, "Extra7FieldTextBox")
        Me.Extra7FieldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra7Field", True))
        Me.Extra7FieldTextBox.Name = "Extra7FieldTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra7FieldTextBox, CType(resources.GetObject("Extra7FieldTextBox.ShowHelp"), Boolean))
        '
        'Extra2FieldTextBox
        '
        resources.ApplyResources(Me.Extra2FieldTextBox, "Extra2FieldTextBox")
        Me.Extra2FieldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra2Field", True))
        Me.Extra2FieldTextBox.Name = "Extra2FieldTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra2FieldTextBox, CType(resources.GetObject("Extra2FieldTextBox.ShowHelp"), Boolean))
        '
        'Extra5FieldTextBox
        '
        resources.ApplyResources(Me.Extra5FieldTextBox, "Extra5FieldTextBox")
        Me.Extra5FieldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra5Field", True))
        Me.Extra5FieldTextBox.Name = "Extra5FieldTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra5FieldTextBox, CType(resources.GetObject("Extra5FieldTextBox.ShowHelp"), Boolean))
        '
        'Extra1FieldTextBox
        '
        resources.ApplyResources(Me.Extra1FieldTextBox, "Extra1FieldTextBox")
        Me.Extra1FieldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Extra1Field", True))
        Me.Extra1FieldTextBox.Name = "Extra1FieldTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Extra1FieldTextBox, CType(resources.GetObject("Extra1FieldTextBox.ShowHelp"), Boolean))
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Name_ShippingTextBox)
        Me.GroupBox4.Controls.Add(Me.Phone_ShippingTextBox)
        Me.GroupBox4.Controls.Add(Phone_ShippingLabel)
        Me.GroupBox4.Controls.Add(Me.Country_ShippingTextBox)
        Me.GroupBox4.Controls.Add(Country_ShippingLabel)
        Me.GroupBox4.Controls.Add(Me.Zip_ShippingTextBox)
        Me.GroupBox4.Controls.Add(Zip_ShippingLabel)
        Me.GroupBox4.Controls.Add(Me.State_ShippingTextBox)
        Me.GroupBox4.Controls.Add(State_ShippingLabel)
        Me.GroupBox4.Controls.Add(Me.City_ShippingTextBox)
        Me.GroupBox4.Controls.Add(City_ShippingLabel)
        Me.GroupBox4.Controls.Add(Me.Address_ShippingTextBox)
        Me.GroupBox4.Controls.Add(Name_ShippingLabel)
        Me.GroupBox4.Controls.Add(Address_ShippingLabel)
        Me.GroupBox4.Controls.Add(Me.Company_ShippingTextBox)
        Me.GroupBox4.Controls.Add(Company_ShippingLabel)
        Me.GroupBox4.Name = "GroupBox4"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox4, CType(resources.GetObject("GroupBox4.ShowHelp"), Boolean))
        Me.GroupBox4.TabStop = False
        '
        'Name_ShippingTextBox
        '
        Me.Name_ShippingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Name Shipping", True))
        resources.ApplyResources(Me.Name_ShippingTextBox, "Name_ShippingTextBox")
        Me.Name_ShippingTextBox.Name = "Name_ShippingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Name_ShippingTextBox, CType(resources.GetObject("Name_ShippingTextBox.ShowHelp"), Boolean))
        '
        'Phone_ShippingTextBox
        '
        Me.Phone_ShippingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Phone Shipping", True))
        resources.ApplyResources(Me.Phone_ShippingTextBox, "Phone_ShippingTextBox")
        Me.Phone_ShippingTextBox.Name = "Phone_ShippingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Phone_ShippingTextBox, CType(resources.GetObject("Phone_ShippingTextBox.ShowHelp"), Boolean))
        '
        'Country_ShippingTextBox
        '
        Me.Country_ShippingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Country Shipping", True))
        resources.ApplyResources(Me.Country_ShippingTextBox, "Country_ShippingTextBox")
        Me.Country_ShippingTextBox.Name = "Country_ShippingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Country_ShippingTextBox, CType(resources.GetObject("Country_ShippingTextBox.ShowHelp"), Boolean))
        '
        'Zip_ShippingTextBox
        '
        Me.Zip_ShippingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Zip Shipping", True))
        resources.ApplyResources(Me.Zip_ShippingTextBox, "Zip_ShippingTextBox")
        Me.Zip_ShippingTextBox.Name = "Zip_ShippingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Zip_ShippingTextBox, CType(resources.GetObject("Zip_ShippingTextBox.ShowHelp"), Boolean))
        '
        'State_ShippingTextBox
        '
        Me.State_ShippingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "State Shipping", True))
        resources.ApplyResources(Me.State_ShippingTextBox, "State_ShippingTextBox")
        Me.State_ShippingTextBox.Name = "State_ShippingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.State_ShippingTextBox, CType(resources.GetObject("State_ShippingTextBox.ShowHelp"), Boolean))
        '
        'City_ShippingTextBox
        '
        Me.City_ShippingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "City Shipping", True))
        resources.ApplyResources(Me.City_ShippingTextBox, "City_ShippingTextBox")
        Me.City_ShippingTextBox.Name = "City_ShippingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.City_ShippingTextBox, CType(resources.GetObject("City_ShippingTextBox.ShowHelp"), Boolean))
        '
        'Address_ShippingTextBox
        '
        Me.Address_ShippingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Address Shipping", True))
        resources.ApplyResources(Me.Address_ShippingTextBox, "Address_ShippingTextBox")
        Me.Address_ShippingTextBox.Name = "Address_ShippingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Address_ShippingTextBox, CType(resources.GetObject("Address_ShippingTextBox.ShowHelp"), Boolean))
        '
        'Company_ShippingTextBox
        '
        Me.Company_ShippingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Company Shipping", True))
        resources.ApplyResources(Me.Company_ShippingTextBox, "Company_ShippingTextBox")
        Me.Company_ShippingTextBox.Name = "Company_ShippingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Company_ShippingTextBox, CType(resources.GetObject("Company_ShippingTextBox.ShowHelp"), Boolean))
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Name_BillingTextBox)
        Me.GroupBox3.Controls.Add(Me.Phone_BillingTextBox)
        Me.GroupBox3.Controls.Add(Phone_BillingLabel)
        Me.GroupBox3.Controls.Add(Me.Country_BillingTextBox)
        Me.GroupBox3.Controls.Add(Country_BillingLabel)
        Me.GroupBox3.Controls.Add(Me.Zip_BillingTextBox)
        Me.GroupBox3.Controls.Add(Zip_BillingLabel)
        Me.GroupBox3.Controls.Add(Me.State_BillingTextBox)
        Me.GroupBox3.Controls.Add(State_BillingLabel)
        Me.GroupBox3.Controls.Add(Me.City_BillingTextBox)
        Me.GroupBox3.Controls.Add(City_BillingLabel)
        Me.GroupBox3.Controls.Add(Name_BillingLabel)
        Me.GroupBox3.Controls.Add(Me.Address_BillingTextBox)
        Me.GroupBox3.Controls.Add(Address_BillingLabel)
        Me.GroupBox3.Controls.Add(Me.Company_BillingTextBox)
        Me.GroupBox3.Controls.Add(Company_BillingLabel)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox3, CType(resources.GetObject("GroupBox3.ShowHelp"), Boolean))
        Me.GroupBox3.TabStop = False
        '
        'Name_BillingTextBox
        '
        Me.Name_BillingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Name Billing", True))
        resources.ApplyResources(Me.Name_BillingTextBox, "Name_BillingTextBox")
        Me.Name_BillingTextBox.Name = "Name_BillingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Name_BillingTextBox, CType(resources.GetObject("Name_BillingTextBox.ShowHelp"), Boolean))
        '
        'Phone_BillingTextBox
        '
        Me.Phone_BillingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Phone Billing", True))
        resources.ApplyResources(Me.Phone_BillingTextBox, "Phone_BillingTextBox")
        Me.Phone_BillingTextBox.Name = "Phone_BillingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Phone_BillingTextBox, CType(resources.GetObject("Phone_BillingTextBox.ShowHelp"), Boolean))
        '
        'Country_BillingTextBox
        '
        Me.Country_BillingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Country Billing", True))
        resources.ApplyResources(Me.Country_BillingTextBox, "Country_BillingTextBox")
        Me.Country_BillingTextBox.Name = "Country_BillingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Country_BillingTextBox, CType(resources.GetObject("Country_BillingTextBox.ShowHelp"), Boolean))
        '
        'Zip_BillingTextBox
        '
        Me.Zip_BillingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Zip Billing", True))
        resources.ApplyResources(Me.Zip_BillingTextBox, "Zip_BillingTextBox")
        Me.Zip_BillingTextBox.Name = "Zip_BillingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Zip_BillingTextBox, CType(resources.GetObject("Zip_BillingTextBox.ShowHelp"), Boolean))
        '
        'State_BillingTextBox
        '
        Me.State_BillingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "State Billing", True))
        resources.ApplyResources(Me.State_BillingTextBox, "State_BillingTextBox")
        Me.State_BillingTextBox.Name = "State_BillingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.State_BillingTextBox, CType(resources.GetObject("State_BillingTextBox.ShowHelp"), Boolean))
        '
        'City_BillingTextBox
        '
        Me.City_BillingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "City Billing", True))
        resources.ApplyResources(Me.City_BillingTextBox, "City_BillingTextBox")
        Me.City_BillingTextBox.Name = "City_BillingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.City_BillingTextBox, CType(resources.GetObject("City_BillingTextBox.ShowHelp"), Boolean))
        '
        'Address_BillingTextBox
        '
        Me.Address_BillingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Address Billing", True))
        resources.ApplyResources(Me.Address_BillingTextBox, "Address_BillingTextBox")
        Me.Address_BillingTextBox.Name = "Address_BillingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Address_BillingTextBox, CType(resources.GetObject("Address_BillingTextBox.ShowHelp"), Boolean))
        '
        'Company_BillingTextBox
        '
        Me.Company_BillingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Company Billing", True))
        resources.ApplyResources(Me.Company_BillingTextBox, "Company_BillingTextBox")
        Me.Company_BillingTextBox.Name = "Company_BillingTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Company_BillingTextBox, CType(resources.GetObject("Company_BillingTextBox.ShowHelp"), Boolean))
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PhoneTextBox)
        Me.TabPage2.Controls.Add(Label3)
        Me.TabPage2.Controls.Add(Me.NameTextBox)
        Me.TabPage2.Controls.Add(Label2)
        Me.TabPage2.Controls.Add(Me.OrderNTextBox)
        Me.TabPage2.Controls.Add(Label1)
        Me.TabPage2.Controls.Add(Me.OrdersDataGridView)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.HelpProvider1.SetShowHelp(Me.TabPage2, CType(resources.GetObject("TabPage2.ShowHelp"), Boolean))
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PhoneTextBox
        '
        resources.ApplyResources(Me.PhoneTextBox, "PhoneTextBox")
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.HelpProvider1.SetShowHelp(Me.PhoneTextBox, CType(resources.GetObject("PhoneTextBox.ShowHelp"), Boolean))
        '
        'NameTextBox
        '
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.Name = "NameTextBox"
        Me.HelpProvider1.SetShowHelp(Me.NameTextBox, CType(resources.GetObject("NameTextBox.ShowHelp"), Boolean))
        '
        'OrderNTextBox
        '
        resources.ApplyResources(Me.OrderNTextBox, "OrderNTextBox")
        Me.OrderNTextBox.Name = "OrderNTextBox"
        Me.HelpProvider1.SetShowHelp(Me.OrderNTextBox, CType(resources.GetObject("OrderNTextBox.ShowHelp"), Boolean))
        '
        'OrdersDataGridView
        '
        Me.OrdersDataGridView.AllowUserToAddRows = False
        Me.OrdersDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OrdersDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.OrdersDataGridView, "OrdersDataGridView")
        Me.OrdersDataGridView.AutoGenerateColumns = False
        Me.OrdersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.OrdersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn32})
        Me.OrdersDataGridView.DataSource = Me.OrdersBindingSource
        Me.OrdersDataGridView.Name = "OrdersDataGridView"
        Me.OrdersDataGridView.RowTemplate.Height = 18
        Me.HelpProvider1.SetShowHelp(Me.OrdersDataGridView, CType(resources.GetObject("OrdersDataGridView.ShowHelp"), Boolean))
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Order Number"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Date"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Email"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Name Billing"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Company Billing"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn33, "DataGridViewTextBoxColumn33")
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Phone Billing"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Address Billing"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "City Billing"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "State Billing"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Zip Billing"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Country Billing"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Name Shipping"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Company Shipping"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn34, "DataGridViewTextBoxColumn34")
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Phone Shipping"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Address Shipping"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "City Shipping"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "State Shipping"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Zip Shipping"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Country Shipping"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Method"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn30, "DataGridViewTextBoxColumn30")
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Type of Payment"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Name on Card"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn22, "DataGridViewTextBoxColumn22")
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Card Number"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Issuing Bank"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn24, "DataGridViewTextBoxColumn24")
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "CVV2 Card Code"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Expiration Date"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn26, "DataGridViewTextBoxColumn26")
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SubTotal"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn27, "DataGridViewTextBoxColumn27")
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Freight"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn29, "DataGridViewTextBoxColumn29")
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Tax"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn31, "DataGridViewTextBoxColumn31")
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Amount"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn28, "DataGridViewTextBoxColumn28")
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Comment"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn32, "DataGridViewTextBoxColumn32")
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.HelpProvider1.SetShowHelp(Me.TabPage3, CType(resources.GetObject("TabPage3.ShowHelp"), Boolean))
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Email_OrderRichTextBox)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox6, CType(resources.GetObject("GroupBox6.ShowHelp"), Boolean))
        Me.GroupBox6.TabStop = False
        '
        'Email_OrderRichTextBox
        '
        Me.Email_OrderRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Email_OrderRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Email Order", True))
        resources.ApplyResources(Me.Email_OrderRichTextBox, "Email_OrderRichTextBox")
        Me.Email_OrderRichTextBox.Name = "Email_OrderRichTextBox"
        Me.HelpProvider1.SetShowHelp(Me.Email_OrderRichTextBox, CType(resources.GetObject("Email_OrderRichTextBox.ShowHelp"), Boolean))
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator4, Me.DeleteToolStripButton, Me.FindToolStripButton, Me.PrintToolStripButton, Me.ToolStripSeparator5, Me.PreviousToolStripButton, Me.NextToolStripButton, Me.ToolStripSeparator6, Me.EditToolStripButton, Me.ExportToolStripButton, Me.ToolStripSeparator7, Me.HelpToolStripButton, Me.ToolStripSeparator1, Me.TotalNumberToolStrip, Me.ToolStripSeparator2, Me.ExitToolStripButton})
        resources.ApplyResources(Me.ToolStrip, "ToolStrip")
        Me.ToolStrip.Name = "ToolStrip"
        Me.HelpProvider1.SetShowHelp(Me.ToolStrip, CType(resources.GetObject("ToolStrip.ShowHelp"), Boolean))
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.NewToolStripButton, "NewToolStripButton")
        Me.NewToolStripButton.Name = "NewToolStripButton"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.SaveToolStripButton, "SaveToolStripButton")
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.DeleteToolStripButton, "DeleteToolStripButton")
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        '
        'FindToolStripButton
        '
        Me.FindToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.FindToolStripButton, "FindToolStripButton")
        Me.FindToolStripButton.Name = "FindToolStripButton"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintOrderLiDetailsToolStripMenuItem, Me.PrintOToolStripMenuItem})
        resources.ApplyResources(Me.PrintToolStripButton, "PrintToolStripButton")
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        '
        'PrintOrderLiDetailsToolStripMenuItem
        '
        resources.ApplyResources(Me.PrintOrderLiDetailsToolStripMenuItem, "PrintOrderLiDetailsToolStripMenuItem")
        Me.PrintOrderLiDetailsToolStripMenuItem.Name = "PrintOrderLiDetailsToolStripMenuItem"
        '
        'PrintOToolStripMenuItem
        '
        resources.ApplyResources(Me.PrintOToolStripMenuItem, "PrintOToolStripMenuItem")
        Me.PrintOToolStripMenuItem.Name = "PrintOToolStripMenuItem"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'PreviousToolStripButton
        '
        Me.PreviousToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.PreviousToolStripButton, "PreviousToolStripButton")
        Me.PreviousToolStripButton.Name = "PreviousToolStripButton"
        '
        'NextToolStripButton
        '
        Me.NextToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.NextToolStripButton, "NextToolStripButton")
        Me.NextToolStripButton.Name = "NextToolStripButton"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'EditToolStripButton
        '
        Me.EditToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.EditToolStripButton, "EditToolStripButton")
        Me.EditToolStripButton.Name = "EditToolStripButton"
        '
        'ExportToolStripButton
        '
        Me.ExportToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ExportToolStripButton, "ExportToolStripButton")
        Me.ExportToolStripButton.Name = "ExportToolStripButton"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.HelpToolStripButton, "HelpToolStripButton")
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'TotalNumberToolStrip
        '
        Me.TotalNumberToolStrip.Name = "TotalNumberToolStrip"
        resources.ApplyResources(Me.TotalNumberToolStrip, "TotalNumberToolStrip")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ExitToolStripButton
        '
        Me.ExitToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ExitToolStripButton, "ExitToolStripButton")
        Me.ExitToolStripButton.Name = "ExitToolStripButton"
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AddOnTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Nothing
        Me.TableAdapterManager.CatExtTableAdapter = Nothing
        Me.TableAdapterManager.ChatsTableAdapter = Nothing
        Me.TableAdapterManager.DiscountsTableAdapter = Nothing
        Me.TableAdapterManager.ExImagesTableAdapter = Nothing
        Me.TableAdapterManager.ExPagesTableAdapter = Nothing
        Me.TableAdapterManager.FormFieldsTableAdapter = Nothing
        Me.TableAdapterManager.GeneralTableAdapter = Nothing
        Me.TableAdapterManager.ImagesTableAdapter = Nothing
        Me.TableAdapterManager.LocationsTableAdapter = Nothing
        Me.TableAdapterManager.OptionsTableAdapter = Nothing
        Me.TableAdapterManager.OrdersTableAdapter = Me.OrdersTableAdapter
        Me.TableAdapterManager.ProductsTableAdapter = Nothing
        Me.TableAdapterManager.RelatedTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VALVOFEN.DemoStore6DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OrdersBindingNavigator
        '
        Me.OrdersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OrdersBindingNavigator.BindingSource = Me.OrdersBindingSource
        Me.OrdersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OrdersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OrdersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OrdersBindingNavigatorSaveItem})
        resources.ApplyResources(Me.OrdersBindingNavigator, "OrdersBindingNavigator")
        Me.OrdersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OrdersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OrdersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OrdersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OrdersBindingNavigator.Name = "OrdersBindingNavigator"
        Me.OrdersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HelpProvider1.SetShowHelp(Me.OrdersBindingNavigator, CType(resources.GetObject("OrdersBindingNavigator.ShowHelp"), Boolean))
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'OrdersBindingNavigatorSaveItem
        '
        Me.OrdersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OrdersBindingNavigatorSaveItem, "OrdersBindingNavigatorSaveItem")
        Me.OrdersBindingNavigatorSaveItem.Name = "OrdersBindingNavigatorSaveItem"
        '
        'TabControl2
        '
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.HelpProvider1.SetShowHelp(Me.TabControl2, CType(resources.GetObject("TabControl2.ShowHelp"), Boolean))
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DecryptButton)
        Me.TabPage4.Controls.Add(Me.PasteButton)
        Me.TabPage4.Controls.Add(Me.ButtonCancel)
        Me.TabPage4.Controls.Add(Me.ButtonSave)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.HelpProvider1.SetShowHelp(Me.TabPage4, CType(resources.GetObject("TabPage4.ShowHelp"), Boolean))
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DecryptButton
        '
        resources.ApplyResources(Me.DecryptButton, "DecryptButton")
        Me.DecryptButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DecryptButton.Name = "DecryptButton"
        Me.HelpProvider1.SetShowHelp(Me.DecryptButton, CType(resources.GetObject("DecryptButton.ShowHelp"), Boolean))
        '
        'PasteButton
        '
        resources.ApplyResources(Me.PasteButton, "PasteButton")
        Me.PasteButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.PasteButton.Name = "PasteButton"
        Me.HelpProvider1.SetShowHelp(Me.PasteButton, CType(resources.GetObject("PasteButton.ShowHelp"), Boolean))
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.HelpProvider1.SetShowHelp(Me.ButtonCancel, CType(resources.GetObject("ButtonCancel.ShowHelp"), Boolean))
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonSave.Name = "ButtonSave"
        Me.HelpProvider1.SetShowHelp(Me.ButtonSave, CType(resources.GetObject("ButtonSave.ShowHelp"), Boolean))
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.NewTextBox)
        Me.GroupBox1.Controls.Add(Me.NewTextBox1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox1, CType(resources.GetObject("GroupBox1.ShowHelp"), Boolean))
        Me.GroupBox1.TabStop = False
        '
        'NewTextBox
        '
        resources.ApplyResources(Me.NewTextBox, "NewTextBox")
        Me.NewTextBox.Name = "NewTextBox"
        Me.HelpProvider1.SetShowHelp(Me.NewTextBox, CType(resources.GetObject("NewTextBox.ShowHelp"), Boolean))
        '
        'NewTextBox1
        '
        Me.NewTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NewTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Email Order", True))
        resources.ApplyResources(Me.NewTextBox1, "NewTextBox1")
        Me.NewTextBox1.Name = "NewTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.NewTextBox1, CType(resources.GetObject("NewTextBox1.ShowHelp"), Boolean))
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.HelpProvider1.SetShowHelp(Me.PrintPreviewDialog1, CType(resources.GetObject("PrintPreviewDialog1.ShowHelp"), Boolean))
        '
        'Orders
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.OrdersBindingNavigator)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Orders"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoStore6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.OrdersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.OrdersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrdersBindingNavigator.ResumeLayout(False)
        Me.OrdersBindingNavigator.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
