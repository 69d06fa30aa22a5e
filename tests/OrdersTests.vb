''' <summary>Orders, backup and restore, the import from older versions, undo/redo and the rest of the main window's entries.</summary>
Public Class OrdersTests

    ''' <summary>
    ''' Returns PagesTests.Main, so both test classes reach the same default main window instance.
    ''' </summary>
    Private Shared ReadOnly Property Main As MDIMain
        Get
            Return PagesTests.Main
        End Get
    End Property

    Private Shared ReadOnly Property Orders As Orders
        Get
            ' Reads the default instance from My.Forms. After that window is disposed, the next
            ' read creates a new one.
            Return VALVOFEN.My.MyProject.Forms.Orders
        End Get
    End Property

    ''' <summary>A new program folder holding three orders, with the main window shown.</summary>
    Private Shared Function ThreeOrders() As String
        ' The rows go in before OpenMain so the Orders window loads all three when it opens. IDs 1
        ' to 3 carry order numbers 1001 to 1003, which later tests use as export ranges, and which
        ' make 4 the next ID.
        Dim vFolder As String = NewAppFolder()
        Query("INSERT INTO Orders (ID, [Order Number], Date, [Name Billing], [Phone Billing], Description, Amount) VALUES " &
                        "(1, 1001, '05/01/2024', 'Ann Smith', '555-0101', 'Item:1 - Qty:1, Hammer, Price:$9.50', '9.50'), " &
                        "(2, 1002, '05/02/2024', 'Bob Jones', '555-0102', 'Item:1 - Qty:1, Spade, Price:$12.00', '12.00'), " &
                        "(3, 1003, '05/03/2024', 'Cid Moore', '555-0103', 'Item:1 - Qty:2, Rake, Price:$4.00', '8.00')")
        OpenMain()
        ' Callers put their export and backup folders under the returned folder.
        Return vFolder
    End Function

    <Fact>
    Public Sub OrdersAreFoundEditedDeletedAndStepped()
        ThreeOrders()
        Dim vFound As New List(Of String)
        OnUi(Sub()
                 ' Restore is clicked first so that the Orders window is open before its boxes are
                 ' used.
                 Main.RestoreToolStripMenuItem.PerformClick()
                 ' Typing an order number filters the binding source: 1002 leaves one row, Bob
                 ' Jones. The number is cleared before the name filter so the two filters don't
                 ' combine.
                 Orders.OrderNTextBox.Text = "1002"
                 vFound.Add(Orders.OrdersBindingSource.Count & " " & Orders.OrdersBindingSource.Current("Name Billing"))
                 Orders.OrderNTextBox.Text = ""
                 Orders.NameTextBox.Text = "Ann"
                 vFound.Add(Orders.OrdersBindingSource.Count & " " & Orders.OrdersBindingSource.Current("Name Billing"))
                 ' Edit, the name change and Save rename Ann Smith to Ann Taylor in the database,
                 ' which the final query reads back as row 1.
                 Orders.EditToolStripButton.PerformClick()
                 Orders.Name_BillingTextBox.Text = "Ann Taylor"
                 Orders.SaveToolStripButton.PerformClick()
                 ' Filtering on Bob makes order 1002 current, so Delete removes it after its
                 ' confirmation, leaving orders 1001 and 1003.
                 Orders.NameTextBox.Text = "Bob"
                 Orders.DeleteToolStripButton.PerformClick()
                 Orders.NameTextBox.Text = ""
                 ' Newest first: 1003, then 1001; stepping stops at either end.
                 Orders.OrdersBindingSource.MoveFirst()
                 ' Starting from 1003, the steps Next, Next, Previous, Previous give 1001, then
                 ' 1001 again (already last), then 1003, then 1003 again (already first).
                 For Each vButton As ToolStripButton In {Orders.NextToolStripButton, Orders.NextToolStripButton, Orders.PreviousToolStripButton, Orders.PreviousToolStripButton}
                     vButton.PerformClick()
                     vFound.Add(Orders.OrdersBindingSource.Current("Order Number"))
                 Next
             End Sub)
        Assert.Equal({"1 Bob Jones", "1 Ann Smith", "1001", "1001", "1003", "1003"}, vFound.ToArray())
        Assert.Contains("Are you sure you want to delete the order (1002) ?", Messages)
        ' Sorting by ID DESC puts Cid Moore (ID 3) before Ann's row (ID 1). Bob Jones is gone, and
        ' Ann's new name was saved.
        Assert.Equal({"Cid Moore", "Ann Taylor"}, Query("SELECT [Name Billing] FROM Orders ORDER BY ID DESC").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub AnOrderIsEnteredFromTheDecryptedEmailAndExportedWithItsItems()
        ' The export folder sits inside the fresh program folder, so the single QB-* file found
        ' later can only come from this run.
        Dim vOut As String = Directory.CreateDirectory(Path.Combine(ThreeOrders(), "export")).FullName
        Dim vEmail As String = Join({"New order from Demo Store", "Order Number: 1004", "Date: 05/01/2024", "Email: dee@example.com",
            "Billing Address", "Name: Dee Park", "Company: Park & Co", "Address: 1 Main St", "City: Springfield", "State: IL", "Zip: 62701", "Country: USA", "Phone: 555-0104",
            "Shipping Address", "Name: Eve Park", "Address: 2 Side St", "City: Shelbyville", "State: IL", "Zip: 62565", "Country: USA", "Phone: 555-0105",
            "Description: Item:1 - Qty:2, Hammer, Price:$9.50", "Item:2 - Qty:1, Spade, Price:$12.00",
            "SubTotal: 31.00", "Freight: 4.00", "Method: Ground", "Tax: 1.00", "Amount: 36.00",
            "Type of Payment: Visa", "Name on Card: Dee Park", "Card Number: KJKIL5138889UJLK2777778IUOIU8", "Issuing Bank: First Bank", "Expiration Date: 12/27",
            "Gift Note: Happy birthday"}, vbCrLf)
        ' The items come one to a line in the checkout's Description field, as the QuickBooks export reads them.
        Query("UPDATE General SET DomainName = 'http://127.0.0.1/shop/'")
        OnUi(Sub()
                 ' The EncryptedEmail item brings up the Orders form's NewTextBox. ButtonSave then
                 ' turns the pasted text into a new order row, which is read back below.
                 Main.EncryptedEmailToolStripMenuItem.PerformClick()
                 Orders.NewTextBox.Text = vEmail
                 Orders.ButtonSave.PerformClick()
                 ' The export covers only the new order, 1004 to 1004, so the item lines checked
                 ' below can only be its two.
                 Dim vExport = OpenExport("1004", "1004", vOut)
                 vExport.ToQB.PerformClick()
                 vExport.QB_InvoiceN_TextBox.Text = "500"
                 vExport.ExportButton.PerformClick()
             End Sub)
        ' ID 4 follows the three rows that ThreeOrders inserted.
        Dim vOrder As DataRow = Query("SELECT * FROM Orders WHERE ID = 4").Rows(0)
        ' The totals trace as 2 × 9.50 + 1 × 12.00 = 31.00 subtotal, plus 4.00 freight and 1.00
        ' tax, giving 36.00. The unlabelled second item line is joined to Description with a line
        ' break, and the Gift Note line is stored as the Extra1 name and value.
        Dim vExpected As New Dictionary(Of String, String) From {{"Order Number", "1004"}, {"Email", "dee@example.com"}, {"Name Billing", "Dee Park"},
            {"Company Billing", "Park & Co"}, {"Zip Billing", "62701"}, {"Name Shipping", "Eve Park"}, {"City Shipping", "Shelbyville"},
            {"Phone Shipping", "555-0105"}, {"Description", "Item:1 - Qty:2, Hammer, Price:$9.50" & vbCrLf & "Item:2 - Qty:1, Spade, Price:$12.00"}, {"SubTotal", "31.00"}, {"Amount", "36.00"},
            {"Method", "Ground"}, {"Card Number", "4111111211111112"}, {"Issuing Bank", "First Bank"}, {"Extra1FieldName", "Gift Note"}, {"Extra1Field", "Happy birthday"}}
        For Each vPair In vExpected
            ' Key and value are joined on both sides, so a failure names the column that differs.
            Assert.Equal(vPair.Key & "=" & vPair.Value, vPair.Key & "=" & CStr(vOrder(vPair.Key)))
        Next
        ' The whole pasted email is kept in the Email Order column.
        Assert.Contains("Billing Address", CStr(vOrder("Email Order")))
        ' Item lines: amount, name, quantity and price.
        Dim vIif As String = Replace(File.ReadAllText(Directory.GetFiles(vOut, "QB-*").Single()), vbCr, "")
        ' Carriage returns are stripped so the tab-joined line matches whatever line ending the
        ' file uses. The Hammer line's -19 is 2 × 9.50, and its quantity is written as -2.
        Assert.Contains(Join({"Sales", "", "-19", "", "Hammer", "-2", "9.50", ""}, vbTab), vIif)
        ' The Spade line is 1 × 12.00, giving -12 with quantity -1. Both the amount and the
        ' quantity of each item line are negative.
        Assert.Contains(Join({"Sales", "", "-12", "", "Spade", "-1", "12.00", ""}, vbTab), vIif)
    End Sub

    ''' <summary>Opens Edit > Orders, then its Export button, with an order range and the folder typed in (call on the UI thread).</summary>
    Private Shared Function OpenExport(ByVal vFrom As String, ByVal vTo As String, ByVal vOut As String) As ExportOrder
        ' Restore opens Orders so that its Export button exists. The range and folder are typed in
        ' before returning, which leaves the format choice and the final click to the caller.
        Main.RestoreToolStripMenuItem.PerformClick()
        Orders.ExportToolStripButton.PerformClick()
        Dim vExport = VALVOFEN.My.MyProject.Forms.ExportOrder
        vExport.FromOrderTextBox.Text = vFrom
        vExport.ToOrderTextBox.Text = vTo
        vExport.ExporLocationtTextBox.Text = vOut
        Return vExport
    End Function

    <Fact>
    Public Sub OrdersAreExportedToCsvAndQuickBooks()
        Dim vFolder As String = ThreeOrders()
        Dim vOut As String = Directory.CreateDirectory(Path.Combine(vFolder, "export")).FullName
        ' The QuickBooks export names the shop by its domain.
        Query("UPDATE General SET DomainName = 'http://127.0.0.1/shop/'")
        OnUi(Sub()
                 ' Orders 1001 to 1002 are exported once as CSV and once as QB from the same form.
                 ' Cid Moore's order, 1003, lies outside that range.
                 Dim vExport = OpenExport("1001", "1002", vOut)
                 vExport.ToCSV.PerformClick()
                 vExport.ExportButton.PerformClick()
                 vExport.ToQB.PerformClick()
                 vExport.QB_InvoiceN_TextBox.Text = "500"
                 vExport.ExportButton.PerformClick()
             End Sub)
        Dim vCsv As String = File.ReadAllText(Directory.GetFiles(vOut, "CSV-*").Single())
        Dim vIif As String = File.ReadAllText(Directory.GetFiles(vOut, "QB-*").Single())
        For Each vText As String In {vCsv, vIif}
            Assert.Contains("Ann Smith", vText)
            Assert.Contains("Bob Jones", vText)
            Assert.DoesNotContain("Cid Moore", vText)
        Next
        Assert.StartsWith("Order Number,Date,Email", vCsv)
        ' A heading and one line for each order.
        Assert.Equal(3, File.ReadAllLines(Directory.GetFiles(vOut, "CSV-*").Single()).Length)
        Assert.StartsWith("!TRNS", vIif)
        ' Spade is Bob Jones's item, so its presence shows that the second order's lines were
        ' written too.
        Assert.Contains("Spade", vIif)
        ' The invoice total is the order's amount, 9.50.
        Assert.Contains(vbTab & "Ann Smith" & vbTab & "9.5" & vbTab, vIif)
    End Sub

    <Fact>
    Public Sub TheDatabaseIsBackedUpAndRestored()
        Dim vFolder As String = ThreeOrders()
        ' Backups go under the test's own folder, so the single archive match below belongs to
        ' this run.
        Dim vBackups As String = Directory.CreateDirectory(Path.Combine(vFolder, "backups")).FullName
        OnUi(Sub()
                 ' The Print Preview item is the one that opens the Backup window here.
                 Main.PrintPreviewToolStripMenuItem.PerformClick()
                 VALVOFEN.My.MyProject.Forms.Backup.FolderTextBox.Text = vBackups
                 VALVOFEN.My.MyProject.Forms.Backup.ButtonBackup.PerformClick()
             End Sub)
        ' The archive carries a DemoStore6_ prefix and a .scs extension. Single fails if the
        ' backup wrote no file or several.
        Dim vArchive As String = Directory.GetFiles(vBackups, "DemoStore6_*.scs").Single()
        ' The chosen folder is kept in the VB settings store under the program's title and read
        ' back with GetSetting.
        Assert.Equal(vBackups, GetSetting(VALVOFEN.My.MyProject.Application.Info.Title, "Settings", "BackUpLocation", ""))
        ' The restore puts the copy beside the open database; "No" keeps the program on the open one.
        AnswerFileDialog(vArchive)
        Answers.Enqueue(MsgBoxResult.No)
        ' Print Setup starts the restore, which takes the queued file-dialog answer and the No.
        OnUi(Sub() Main.PrintSetupToolStripMenuItem.PerformClick())
        Dim vCopy As String = Path.Combine(vFolder, "Data", "Copy_DemoStore6.mdb")
        Assert.Contains("***  Restore Completed Successfully!  ***." & vbCrLf & "Would you like to open the restored database?", Messages)
        ' Opened by the program, the copy shows the same orders.
        SetConnection(vCopy)
        vDataPath = vCopy
        Dim vNames As String = ""
        OnUi(Sub()
                 Main.RestoreToolStripMenuItem.PerformClick()
                 ' The names are read in table order, so all three appearing in insertion order
                 ' shows that the copy lost nothing.
                 vNames = String.Join(",", Orders.DemoStore6DataSet.Tables("Orders").Rows.Cast(Of DataRow).Select(Function(r) r("Name Billing")))
             End Sub)
        Assert.Equal("Ann Smith,Bob Jones,Cid Moore", vNames)
    End Sub

    <Fact>
    Public Sub AnOlderDatabaseIsImportedIntoAnEmptyOne()
        Dim vFolder As String = NewAppFolder()
        ' The old shop's folder name has capitals, as a user's folders do.
        Directory.CreateDirectory(Path.Combine(vFolder, "ShopOld", "Data"))
        Directory.CreateDirectory(Path.Combine(vFolder, "ShopOld", "Images"))
        File.WriteAllText(Path.Combine(vFolder, "ShopOld", "Images", "hammer.gif"), "GIF")
        Dim vOld As String = Path.Combine(vFolder, "ShopOld", "Data", "shop.mdb")
        ' The old database is built from OldDatabase.sql, found one folder above the test
        ' assembly, into the ShopOld Data folder.
        Query(File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(OrdersTests).Assembly.Location), "..", "OldDatabase.sql")), vOld)
        OpenMain()
        ' The dialog answer is queued before the import window's Change button asks for a file.
        AnswerFileDialog(vOld)
        OnUi(Sub()
                 ' Change picks the old database, and Import copies its content into the new,
                 ' empty one.
                 Main.ImportFromV3xOrV4xToolStripMenuItem.PerformClick()
                 VALVOFEN.My.MyProject.Forms.ImportData.ButtonChange.PerformClick()
                 VALVOFEN.My.MyProject.Forms.ImportData.ImportButton.PerformClick()
             End Sub)
        Assert.Contains("The import process has finished succesfully!", Messages)
        Dim vCount = Function(vTable As String) CInt(Query("SELECT COUNT(*) FROM " & vTable).Rows(0)(0))
        ' The counts are compared as one array, so a mismatch shows every table at once.
        Assert.Equal({2, 2, 2, 1, 1, 1, 1, 1}, {vCount("Category"), vCount("Products"), vCount("Options"), vCount("CatExt"), vCount("Related"), vCount("ExPages"), vCount("Orders"), vCount("Images")})
        Assert.Equal("Bob´s Garden", Query("SELECT Category FROM Category WHERE CatCtrl = 2").Rows(0)(0))
        Assert.Equal("<p style='color:red'>Old story</p>", Query("SELECT PageText FROM ExPages").Rows(0)(0))
        Assert.Equal("10", CStr(Query("SELECT KeyName FROM Options WHERE ID = 11").Rows(0)(0)))
        Assert.Equal("Old Shop", Query("SELECT CompanyName FROM General").Rows(0)(0))
        Assert.Equal({"Illinois", "5.95", "8.25"}, Query("SELECT Location, [Met 1], [Tax 1] FROM Locations").Rows(0).ItemArray.Select(Function(v) CStr(v)))
        Assert.Equal("Ann Smith", Query("SELECT [Name Billing] FROM Orders").Rows(0)(0))
        ' The picture beside the old Data folder is copied into the new program's own Images
        ' folder.
        Assert.True(File.Exists(Path.Combine(vFolder, "Images", "hammer.gif")))
    End Sub

    <Fact>
    Public Sub UndoAndRedoActOnTheActiveWindow()
        NewAppFolder()
        OpenMain()
        Dim vSeen As New List(Of String)
        OnUi(Sub()
                 Main.WebSitePageManagerToolStripMenuItem.PerformClick()
                 VALVOFEN.My.MyProject.Forms.SitePages.HyperlinkToolStripMenuItem1.PerformClick()
                 Dim vLink = VALVOFEN.My.MyProject.Forms.Hyperlink
                 ' Activating Hyperlink makes it the main window's active child, which the undo
                 ' and redo entries then act on.
                 vLink.Activate()
                 vLink.NameTextBox.Text = "Partner"
                 ' Toolbar button 1 undoes the typing, leaving the text empty. Redo brings Partner
                 ' back, the Undo menu item clears it again, and toolbar button 2 restores it.
                 Main.ToolStripButton1.PerformClick()
                 vSeen.Add(vLink.NameTextBox.Text)
                 Main.RedoToolStripMenuItem.PerformClick()
                 vSeen.Add(vLink.NameTextBox.Text)
                 Main.UndoToolStripMenuItem.PerformClick()
                 vSeen.Add(vLink.NameTextBox.Text)
                 Main.ToolStripButton2.PerformClick()
                 vSeen.Add(vLink.NameTextBox.Text)
             End Sub)
        Assert.Equal({"", "Partner", "", "Partner"}, vSeen.ToArray())
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndTheHelpEntriesFollowTheCode()
        NewAppFolder()
        OpenMain()
        Dim vVersion As String = "", vHelp As String = ""
        OnUi(Sub()
                 Main.AboutToolStripMenuItem.PerformClick()
                 vVersion = VALVOFEN.My.MyProject.Forms.About.LabelVersion.Text
                 ' Help contents is also the last toolbar button; there is no .chm viewer here.
                 Main._Toolbar1_Button24.PerformClick()
                 ' HelpNamespace is read instead of opening help, since only the path is checked:
                 ' the program folder plus Scs.chm.
                 vHelp = Main.HelpProvider1.HelpNamespace
                 ' The preview button needs a site built first.
                 Main._Toolbar1_Button22.PerformClick()
             End Sub)
        ' My.Application.Info describes the running program: VALVOFEN.exe (6.0.0.0) when started, the test runner here.
        Assert.Equal("Version " & VALVOFEN.My.MyProject.Application.Info.Version.ToString(), vVersion)
        Assert.Equal(vAppPath & "\Scs.chm", vHelp)
        Assert.Contains("Sorry! file not found. You must create your site first.", Messages)
    End Sub

    <Fact>
    Public Sub MistakesTheCodeChecksGiveItsMessages()
        ' Three orders exist, so order 2000 is simply absent rather than the database being empty.
        ThreeOrders()
        Dim vEnabled As Boolean = True
        OnUi(Sub()
                 Main.RestoreToolStripMenuItem.PerformClick()
                 Orders.ExportToolStripButton.PerformClick()
                 Dim vExport = VALVOFEN.My.MyProject.Forms.ExportOrder
                 ' The program folder is a valid export location, so only the order range can
                 ' cause the messages.
                 vExport.ExporLocationtTextBox.Text = vAppPath
                 vExport.ToCSV.Checked = True
                 ' An empty From box gives the please-enter message.
                 vExport.FromOrderTextBox.Text = ""
                 vExport.ExportButton.PerformClick()
                 ' There is no order numbered 2000, so this export ends with No Order Found.
                 vExport.FromOrderTextBox.Text = "2000"
                 vExport.ToOrderTextBox.Text = "1001"
                 vExport.ExportButton.PerformClick()
                 ' The reversed range was turned into 2000 to 2000.
                 Assert.Equal("2000", vExport.ToOrderTextBox.Text)
             End Sub)
        ' One product makes the database non-empty. The import window then opens with Import
        ' disabled and a warning as the last message.
        Query("INSERT INTO Products (ID, Name) VALUES (1, 'Hammer')")
        OnUi(Sub()
                 Main.ImportFromV3xOrV4xToolStripMenuItem.PerformClick()
                 vEnabled = VALVOFEN.My.MyProject.Forms.ImportData.ImportButton.Enabled
             End Sub)
        Assert.Contains("Please enter an order number to export.", Messages)
        ' The expected text keeps its trailing space.
        Assert.Contains("No Order Found ", Messages)
        Assert.False(vEnabled)
        Assert.StartsWith("Warning: This is not an empty database", Messages.Last())
    End Sub

End Class
