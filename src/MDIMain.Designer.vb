Imports System
Imports System.Drawing
Imports System.Diagnostics
Imports System.Net.Mail
Imports System.Windows.Forms
Imports rmptools
Imports System.Threading
Imports System.Globalization


Partial Class MDIMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        If vLanguage = "Portuguese" Then
            Dim myThread As System.Threading.Thread
            myThread = System.Threading.Thread.CurrentThread
            myThread.CurrentUICulture = New System.Globalization.CultureInfo("pt-BR")
        ElseIf vLanguage = "English" Then
            Dim myThread As System.Threading.Thread
            myThread = System.Threading.Thread.CurrentThread
            myThread.CurrentUICulture = New System.Globalization.CultureInfo("en-US")

        End If

        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIMain))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.GeneralInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductsCategoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebSitePageManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.StoreFirstPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactUsPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckOutPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutUsPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PriceListPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConditionsPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrderStatusPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.CreatingShoppingCartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.SendFormConfigCreditCardGatewayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.EmailReceiptMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EncryptedEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InventoryControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MetaTagsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.TemplatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebSitePreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InternetWebSiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LocalDriveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UploadFTPTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.ImportFromV3xOrV4xToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatabaseRepairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator
        Me.ImageControlListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator
        Me.OnlineUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.GoToSCSWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoteSupporteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip
        Me._Toolbar1_Button2 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me._Toolbar1_Button7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me._Toolbar1_Button8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me._Toolbar1_Button10 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button11 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button12 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button13 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button14 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me._Toolbar1_Button18 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button20 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button23 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me._Toolbar1_Button24 = New System.Windows.Forms.ToolStripButton
        Me.WebUpdate = New System.Windows.Forms.WebBrowser
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.CatExtTableAdapter2 = New VALVOFEN.DemoStore6DataSetTableAdapters.CatExtTableAdapter
        Me.CategoryTableAdapter1 = New VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter
        Me.CatExtTableAdapter1 = New VALVOFEN.DemoStore6DataSetTableAdapters.CatExtTableAdapter
        Me.MenuStrip.SuspendLayout()
        Me.Toolbar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditMenu, Me.ViewMenu, Me.ToolsMenu, Me.WindowsMenu, Me.HelpMenu})
        resources.ApplyResources(Me.MenuStrip, "MenuStrip")
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.HelpProvider1.SetShowHelp(Me.MenuStrip, CType(resources.GetObject("MenuStrip.ShowHelp"), Boolean))
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.GeneralInformationToolStripMenuItem, Me.ProductsCategoriesToolStripMenuItem, Me.WebSitePageManagerToolStripMenuItem, Me.ToolStripMenuItem4, Me.StoreFirstPageToolStripMenuItem, Me.ContactUsPageToolStripMenuItem, Me.CheckOutPageToolStripMenuItem, Me.AboutUsPageToolStripMenuItem, Me.PriceListPageToolStripMenuItem, Me.ConditionsPageToolStripMenuItem, Me.OrderStatusPageToolStripMenuItem, Me.ToolStripMenuItem2, Me.CreatingShoppingCartToolStripMenuItem, Me.ToolStripMenuItem1, Me.PrintPreviewToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        resources.ApplyResources(Me.FileMenu, "FileMenu")
        Me.FileMenu.Name = "FileMenu"
        '
        'NewToolStripMenuItem
        '
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        '
        'OpenToolStripMenuItem
        '
        resources.ApplyResources(Me.OpenToolStripMenuItem, "OpenToolStripMenuItem")
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'GeneralInformationToolStripMenuItem
        '
        resources.ApplyResources(Me.GeneralInformationToolStripMenuItem, "GeneralInformationToolStripMenuItem")
        Me.GeneralInformationToolStripMenuItem.Name = "GeneralInformationToolStripMenuItem"
        '
        'ProductsCategoriesToolStripMenuItem
        '
        resources.ApplyResources(Me.ProductsCategoriesToolStripMenuItem, "ProductsCategoriesToolStripMenuItem")
        Me.ProductsCategoriesToolStripMenuItem.Name = "ProductsCategoriesToolStripMenuItem"
        '
        'WebSitePageManagerToolStripMenuItem
        '
        resources.ApplyResources(Me.WebSitePageManagerToolStripMenuItem, "WebSitePageManagerToolStripMenuItem")
        Me.WebSitePageManagerToolStripMenuItem.Name = "WebSitePageManagerToolStripMenuItem"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'StoreFirstPageToolStripMenuItem
        '
        resources.ApplyResources(Me.StoreFirstPageToolStripMenuItem, "StoreFirstPageToolStripMenuItem")
        Me.StoreFirstPageToolStripMenuItem.Name = "StoreFirstPageToolStripMenuItem"
        '
        'ContactUsPageToolStripMenuItem
        '
        resources.ApplyResources(Me.ContactUsPageToolStripMenuItem, "ContactUsPageToolStripMenuItem")
        Me.ContactUsPageToolStripMenuItem.Name = "ContactUsPageToolStripMenuItem"
        '
        'CheckOutPageToolStripMenuItem
        '
        resources.ApplyResources(Me.CheckOutPageToolStripMenuItem, "CheckOutPageToolStripMenuItem")
        Me.CheckOutPageToolStripMenuItem.Name = "CheckOutPageToolStripMenuItem"
        '
        'AboutUsPageToolStripMenuItem
        '
        resources.ApplyResources(Me.AboutUsPageToolStripMenuItem, "AboutUsPageToolStripMenuItem")
        Me.AboutUsPageToolStripMenuItem.Name = "AboutUsPageToolStripMenuItem"
        '
        'PriceListPageToolStripMenuItem
        '
        resources.ApplyResources(Me.PriceListPageToolStripMenuItem, "PriceListPageToolStripMenuItem")
        Me.PriceListPageToolStripMenuItem.Name = "PriceListPageToolStripMenuItem"
        '
        'ConditionsPageToolStripMenuItem
        '
        resources.ApplyResources(Me.ConditionsPageToolStripMenuItem, "ConditionsPageToolStripMenuItem")
        Me.ConditionsPageToolStripMenuItem.Name = "ConditionsPageToolStripMenuItem"
        '
        'OrderStatusPageToolStripMenuItem
        '
        Me.OrderStatusPageToolStripMenuItem.Name = "OrderStatusPageToolStripMenuItem"
        resources.ApplyResources(Me.OrderStatusPageToolStripMenuItem, "OrderStatusPageToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'CreatingShoppingCartToolStripMenuItem
        '
        resources.ApplyResources(Me.CreatingShoppingCartToolStripMenuItem, "CreatingShoppingCartToolStripMenuItem")
        Me.CreatingShoppingCartToolStripMenuItem.Name = "CreatingShoppingCartToolStripMenuItem"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'PrintPreviewToolStripMenuItem
        '
        resources.ApplyResources(Me.PrintPreviewToolStripMenuItem, "PrintPreviewToolStripMenuItem")
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        resources.ApplyResources(Me.PrintSetupToolStripMenuItem, "PrintSetupToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreToolStripMenuItem, Me.ToolStripMenuItem5, Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator6, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.EditMenu.Name = "EditMenu"
        resources.ApplyResources(Me.EditMenu, "EditMenu")
        '
        'RestoreToolStripMenuItem
        '
        resources.ApplyResources(Me.RestoreToolStripMenuItem, "RestoreToolStripMenuItem")
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'UndoToolStripMenuItem
        '
        resources.ApplyResources(Me.UndoToolStripMenuItem, "UndoToolStripMenuItem")
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        '
        'RedoToolStripMenuItem
        '
        resources.ApplyResources(Me.RedoToolStripMenuItem, "RedoToolStripMenuItem")
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'CutToolStripMenuItem
        '
        resources.ApplyResources(Me.CutToolStripMenuItem, "CutToolStripMenuItem")
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        '
        'CopyToolStripMenuItem
        '
        resources.ApplyResources(Me.CopyToolStripMenuItem, "CopyToolStripMenuItem")
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        '
        'PasteToolStripMenuItem
        '
        resources.ApplyResources(Me.PasteToolStripMenuItem, "PasteToolStripMenuItem")
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LanguageToolStripMenuItem, Me.ToolStripMenuItem11, Me.ToolBarToolStripMenuItem, Me.WebBrowserToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        resources.ApplyResources(Me.ViewMenu, "ViewMenu")
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.PortugueseToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        resources.ApplyResources(Me.LanguageToolStripMenuItem, "LanguageToolStripMenuItem")
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Checked = True
        Me.EnglishToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        resources.ApplyResources(Me.EnglishToolStripMenuItem, "EnglishToolStripMenuItem")
        '
        'PortugueseToolStripMenuItem
        '
        Me.PortugueseToolStripMenuItem.Name = "PortugueseToolStripMenuItem"
        resources.ApplyResources(Me.PortugueseToolStripMenuItem, "PortugueseToolStripMenuItem")
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        resources.ApplyResources(Me.ToolBarToolStripMenuItem, "ToolBarToolStripMenuItem")
        '
        'WebBrowserToolStripMenuItem
        '
        resources.ApplyResources(Me.WebBrowserToolStripMenuItem, "WebBrowserToolStripMenuItem")
        Me.WebBrowserToolStripMenuItem.Name = "WebBrowserToolStripMenuItem"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.ToolStripMenuItem6, Me.SendFormConfigCreditCardGatewayToolStripMenuItem, Me.ToolStripMenuItem7, Me.EmailReceiptMessageToolStripMenuItem, Me.EncryptedEmailToolStripMenuItem, Me.InventoryControlToolStripMenuItem, Me.MetaTagsToolStripMenuItem, Me.ToolStripMenuItem3, Me.TemplatesToolStripMenuItem, Me.WebSitePreviewToolStripMenuItem, Me.UploadFTPTransferToolStripMenuItem, Me.ToolStripMenuItem8, Me.ImportFromV3xOrV4xToolStripMenuItem, Me.DatabaseRepairToolStripMenuItem, Me.ToolStripMenuItem9, Me.ImageControlListToolStripMenuItem, Me.ToolStripMenuItem10, Me.OnlineUpdateToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        resources.ApplyResources(Me.ToolsMenu, "ToolsMenu")
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        resources.ApplyResources(Me.OptionsToolStripMenuItem, "OptionsToolStripMenuItem")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'SendFormConfigCreditCardGatewayToolStripMenuItem
        '
        resources.ApplyResources(Me.SendFormConfigCreditCardGatewayToolStripMenuItem, "SendFormConfigCreditCardGatewayToolStripMenuItem")
        Me.SendFormConfigCreditCardGatewayToolStripMenuItem.Name = "SendFormConfigCreditCardGatewayToolStripMenuItem"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'EmailReceiptMessageToolStripMenuItem
        '
        resources.ApplyResources(Me.EmailReceiptMessageToolStripMenuItem, "EmailReceiptMessageToolStripMenuItem")
        Me.EmailReceiptMessageToolStripMenuItem.Name = "EmailReceiptMessageToolStripMenuItem"
        '
        'EncryptedEmailToolStripMenuItem
        '
        resources.ApplyResources(Me.EncryptedEmailToolStripMenuItem, "EncryptedEmailToolStripMenuItem")
        Me.EncryptedEmailToolStripMenuItem.Name = "EncryptedEmailToolStripMenuItem"
        '
        'InventoryControlToolStripMenuItem
        '
        Me.InventoryControlToolStripMenuItem.Name = "InventoryControlToolStripMenuItem"
        resources.ApplyResources(Me.InventoryControlToolStripMenuItem, "InventoryControlToolStripMenuItem")
        '
        'MetaTagsToolStripMenuItem
        '
        Me.MetaTagsToolStripMenuItem.Name = "MetaTagsToolStripMenuItem"
        resources.ApplyResources(Me.MetaTagsToolStripMenuItem, "MetaTagsToolStripMenuItem")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'TemplatesToolStripMenuItem
        '
        resources.ApplyResources(Me.TemplatesToolStripMenuItem, "TemplatesToolStripMenuItem")
        Me.TemplatesToolStripMenuItem.Name = "TemplatesToolStripMenuItem"
        '
        'WebSitePreviewToolStripMenuItem
        '
        Me.WebSitePreviewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InternetWebSiteToolStripMenuItem, Me.LocalDriveToolStripMenuItem})
        Me.WebSitePreviewToolStripMenuItem.Name = "WebSitePreviewToolStripMenuItem"
        resources.ApplyResources(Me.WebSitePreviewToolStripMenuItem, "WebSitePreviewToolStripMenuItem")
        '
        'InternetWebSiteToolStripMenuItem
        '
        resources.ApplyResources(Me.InternetWebSiteToolStripMenuItem, "InternetWebSiteToolStripMenuItem")
        Me.InternetWebSiteToolStripMenuItem.Name = "InternetWebSiteToolStripMenuItem"
        '
        'LocalDriveToolStripMenuItem
        '
        resources.ApplyResources(Me.LocalDriveToolStripMenuItem, "LocalDriveToolStripMenuItem")
        Me.LocalDriveToolStripMenuItem.Name = "LocalDriveToolStripMenuItem"
        '
        'UploadFTPTransferToolStripMenuItem
        '
        resources.ApplyResources(Me.UploadFTPTransferToolStripMenuItem, "UploadFTPTransferToolStripMenuItem")
        Me.UploadFTPTransferToolStripMenuItem.Name = "UploadFTPTransferToolStripMenuItem"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'ImportFromV3xOrV4xToolStripMenuItem
        '
        resources.ApplyResources(Me.ImportFromV3xOrV4xToolStripMenuItem, "ImportFromV3xOrV4xToolStripMenuItem")
        Me.ImportFromV3xOrV4xToolStripMenuItem.Name = "ImportFromV3xOrV4xToolStripMenuItem"
        '
        'DatabaseRepairToolStripMenuItem
        '
        resources.ApplyResources(Me.DatabaseRepairToolStripMenuItem, "DatabaseRepairToolStripMenuItem")
        Me.DatabaseRepairToolStripMenuItem.Name = "DatabaseRepairToolStripMenuItem"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        '
        'ImageControlListToolStripMenuItem
        '
        resources.ApplyResources(Me.ImageControlListToolStripMenuItem, "ImageControlListToolStripMenuItem")
        Me.ImageControlListToolStripMenuItem.Name = "ImageControlListToolStripMenuItem"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        'OnlineUpdateToolStripMenuItem
        '
        Me.OnlineUpdateToolStripMenuItem.Name = "OnlineUpdateToolStripMenuItem"
        resources.ApplyResources(Me.OnlineUpdateToolStripMenuItem, "OnlineUpdateToolStripMenuItem")
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        resources.ApplyResources(Me.WindowsMenu, "WindowsMenu")
        '
        'CascadeToolStripMenuItem
        '
        resources.ApplyResources(Me.CascadeToolStripMenuItem, "CascadeToolStripMenuItem")
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        resources.ApplyResources(Me.TileVerticalToolStripMenuItem, "TileVerticalToolStripMenuItem")
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        resources.ApplyResources(Me.TileHorizontalToolStripMenuItem, "TileHorizontalToolStripMenuItem")
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        resources.ApplyResources(Me.CloseAllToolStripMenuItem, "CloseAllToolStripMenuItem")
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.GoToSCSWebToolStripMenuItem, Me.RemoteSupporteToolStripMenuItem, Me.ToolStripMenuItem13, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        resources.ApplyResources(Me.HelpMenu, "HelpMenu")
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        resources.ApplyResources(Me.ContentsToolStripMenuItem, "ContentsToolStripMenuItem")
        '
        'IndexToolStripMenuItem
        '
        resources.ApplyResources(Me.IndexToolStripMenuItem, "IndexToolStripMenuItem")
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        '
        'SearchToolStripMenuItem
        '
        resources.ApplyResources(Me.SearchToolStripMenuItem, "SearchToolStripMenuItem")
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'GoToSCSWebToolStripMenuItem
        '
        Me.GoToSCSWebToolStripMenuItem.Name = "GoToSCSWebToolStripMenuItem"
        resources.ApplyResources(Me.GoToSCSWebToolStripMenuItem, "GoToSCSWebToolStripMenuItem")
        '
        'RemoteSupporteToolStripMenuItem
        '
        Me.RemoteSupporteToolStripMenuItem.Name = "RemoteSupporteToolStripMenuItem"
        resources.ApplyResources(Me.RemoteSupporteToolStripMenuItem, "RemoteSupporteToolStripMenuItem")
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        resources.ApplyResources(Me.ToolStripMenuItem13, "ToolStripMenuItem13")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'Toolbar1
        '
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._Toolbar1_Button2, Me._Toolbar1_Button3, Me.ToolStripSeparator10, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me._Toolbar1_Button7, Me.ToolStripSeparator7, Me._Toolbar1_Button8, Me.ToolStripSeparator9, Me._Toolbar1_Button10, Me._Toolbar1_Button11, Me._Toolbar1_Button12, Me._Toolbar1_Button13, Me._Toolbar1_Button14, Me._Toolbar1_Button16, Me.ToolStripSeparator11, Me._Toolbar1_Button18, Me._Toolbar1_Button20, Me._Toolbar1_Button23, Me.ToolStripSeparator2, Me.ToolStripButton3, Me._Toolbar1_Button22, Me.ToolStripSeparator4, Me._Toolbar1_Button24})
        resources.ApplyResources(Me.Toolbar1, "Toolbar1")
        Me.Toolbar1.Name = "Toolbar1"
        Me.HelpProvider1.SetShowHelp(Me.Toolbar1, CType(resources.GetObject("Toolbar1.ShowHelp"), Boolean))
        '
        '_Toolbar1_Button2
        '
        resources.ApplyResources(Me._Toolbar1_Button2, "_Toolbar1_Button2")
        Me._Toolbar1_Button2.Name = "_Toolbar1_Button2"
        '
        '_Toolbar1_Button3
        '
        resources.ApplyResources(Me._Toolbar1_Button3, "_Toolbar1_Button3")
        Me._Toolbar1_Button3.Name = "_Toolbar1_Button3"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '_Toolbar1_Button7
        '
        resources.ApplyResources(Me._Toolbar1_Button7, "_Toolbar1_Button7")
        Me._Toolbar1_Button7.Name = "_Toolbar1_Button7"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        '_Toolbar1_Button8
        '
        resources.ApplyResources(Me._Toolbar1_Button8, "_Toolbar1_Button8")
        Me._Toolbar1_Button8.Name = "_Toolbar1_Button8"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        '_Toolbar1_Button10
        '
        resources.ApplyResources(Me._Toolbar1_Button10, "_Toolbar1_Button10")
        Me._Toolbar1_Button10.Name = "_Toolbar1_Button10"
        '
        '_Toolbar1_Button11
        '
        resources.ApplyResources(Me._Toolbar1_Button11, "_Toolbar1_Button11")
        Me._Toolbar1_Button11.Name = "_Toolbar1_Button11"
        '
        '_Toolbar1_Button12
        '
        resources.ApplyResources(Me._Toolbar1_Button12, "_Toolbar1_Button12")
        Me._Toolbar1_Button12.Name = "_Toolbar1_Button12"
        '
        '_Toolbar1_Button13
        '
        resources.ApplyResources(Me._Toolbar1_Button13, "_Toolbar1_Button13")
        Me._Toolbar1_Button13.Name = "_Toolbar1_Button13"
        '
        '_Toolbar1_Button14
        '
        resources.ApplyResources(Me._Toolbar1_Button14, "_Toolbar1_Button14")
        Me._Toolbar1_Button14.Name = "_Toolbar1_Button14"
        '
        '_Toolbar1_Button16
        '
        resources.ApplyResources(Me._Toolbar1_Button16, "_Toolbar1_Button16")
        Me._Toolbar1_Button16.Name = "_Toolbar1_Button16"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        '_Toolbar1_Button18
        '
        resources.ApplyResources(Me._Toolbar1_Button18, "_Toolbar1_Button18")
        Me._Toolbar1_Button18.Name = "_Toolbar1_Button18"
        '
        '_Toolbar1_Button20
        '
        resources.ApplyResources(Me._Toolbar1_Button20, "_Toolbar1_Button20")
        Me._Toolbar1_Button20.Name = "_Toolbar1_Button20"
        '
        '_Toolbar1_Button23
        '
        resources.ApplyResources(Me._Toolbar1_Button23, "_Toolbar1_Button23")
        Me._Toolbar1_Button23.Name = "_Toolbar1_Button23"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        '_Toolbar1_Button22
        '
        resources.ApplyResources(Me._Toolbar1_Button22, "_Toolbar1_Button22")
        Me._Toolbar1_Button22.Name = "_Toolbar1_Button22"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        '_Toolbar1_Button24
        '
        resources.ApplyResources(Me._Toolbar1_Button24, "_Toolbar1_Button24")
        Me._Toolbar1_Button24.Name = "_Toolbar1_Button24"
        '
        'WebUpdate
        '
        resources.ApplyResources(Me.WebUpdate, "WebUpdate")
        Me.WebUpdate.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebUpdate.Name = "WebUpdate"
        Me.HelpProvider1.SetShowHelp(Me.WebUpdate, CType(resources.GetObject("WebUpdate.ShowHelp"), Boolean))
        Me.WebUpdate.Url = New System.Uri("http://www.storeupdates.example/updates/dateV6.txt", System.UriKind.Absolute)
        '
        'CatExtTableAdapter2
        '
        Me.CatExtTableAdapter2.ClearBeforeFill = True
        '
        'CategoryTableAdapter1
        '
        Me.CategoryTableAdapter1.ClearBeforeFill = True
        '
        'CatExtTableAdapter1
        '
        Me.CatExtTableAdapter1.ClearBeforeFill = True
        '
        'MDIMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.WebUpdate)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.MenuStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIMain"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
