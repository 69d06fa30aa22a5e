''' <summary>Tools > Create Shopping Cart: the shop's web site written to the Out folder.</summary>
Public Class CreateTests

    ''' <summary>
    ''' Goes through the project's default form instance, so the settings made in SampleShop and the
    ''' clicks in each test act on one Create window.
    ''' </summary>
    Private Shared ReadOnly Property Create As Create
        Get
            Return VALVOFEN.My.MyProject.Forms.Create
        End Get
    End Property

    ''' <summary>
    ''' A program folder with a small shop (Hand Tools inside Tools, whose prices are 10 % up; a hammer on sale, a spade on the first page,
    ''' a wrench with sizes and the hammer as related product; Texas with tax and two shipping methods; inventory control
    ''' on, with the new shop's order form), and the Create window open with the tree menu and nothing to do after the run.
    ''' </summary>
    Private Shared Function SampleShop() As String
        ' All rows below are written to the new folder's database before OpenMain, so the windows
        ' opened afterwards start from this shop.
        Dim vFolder As String = NewAppFolder()
        ' Payment is a caret-separated list, and the checkout page is expected to offer VISA as an
        ' option. EnableInventory = 1 switches inventory control on, which the InvData.txt check
        ' and the download test depend on.
        Query("UPDATE General SET CompanyName = 'Demo Shop', Email = 'shop@example.com', DomainName = 'http://127.0.0.1/shop/', CurrencyType = '$', " &
                        "ItemsRow = 2, ItemsPerScreen = 10, BasketType = '1', EnablePayOptions = 1, EnablePayPal = 0, Payment = 'VISA^CHECK^', EnableInventory = 1")
        ' Both methods are enabled, so checkout.html must list Ground as option 1 and Express as
        ' option 2.
        Query("UPDATE Shipping SET TypeShipping = 1, Method1Name = 'Ground', Method2Name = 'Express', Enable2Method = 1")
        ' TreeID 1 places Hand_Tools under Tools (CatCtrl 1). Only Tools carries the 0.1
        ' 'Increase' price change. The underscore in the stored name is expected to appear as
        ' "Hand Tools" in the links and menus.
        Query("INSERT INTO Category (CatCtrl, TreeID, Category, Position, Layout, ChPrice, ChType) VALUES (1, 0, 'Tools', 1, '3 columns', 0.1, 'Increase'), (2, 1, 'Hand_Tools', 2, '1 column', NULL, NULL)")
        ' The hammer (category 1) has special price 12.5 with its sale flags on, the spade has
        ' ShowFirstPage = 1, and the wrench is in category 2. Inventory 5, 7 and 9 is what
        ' InvData.txt must read back as "Inv1=5; Inv2=7; Inv3=9;".
        Query("INSERT INTO Products (ID, ItemN, CatCtrl, Name, Description, [Special Price], [Sales Price], Weigth, Image, ShowFirstPage, MinQty, MaxQty, SteQty, " &
                        "OnSaleFirst, chkSaleCat, EnableRegular, DisplayProduct, txtSales, txtRegular, DisplayOptType, OptionTitle, NoTax, Brand, Position, Inventory) VALUES " &
                        "(1, 'H1', 1, 'Hammer', 'A steel hammer', 12.5, 15, 1.5, '', 0, 1, 10, 1, 1, 1, 1, 0, 'Sale:', 'Regular:', '1', 1, 0, 'Acme', 1, 5), " &
                        "(2, 'S1', 2, 'Spade', 'A garden spade', 20, 0, 3, '', 1, 1, 10, 1, 0, 0, 0, 0, 'Price:', '', '1', 1, 0, 'Acme', 2, 7), " &
                        "(3, 'W1', 2, 'Wrench', 'An adjustable wrench', 8, 0, 0.5, '', 0, 1, 10, 1, 0, 0, 0, 0, 'Price:', '', '1', 1, 0, 'Bolt', 3, 9)")
        ' For product 3, the KeyName '0' row is the option title (Size), and the KeyName '1' rows
        ' are its choices in Position order. Their prices 0 and 2.50 are expected in 3.html as
        ' "P31 = new Array (0.00,2.50);".
        Query("INSERT INTO Options (ID, ProductID, KeyName, Position, OptName, Price) VALUES (1, 3, '0', 1, 'Size', ''), (2, 3, '1', 1, 'Small', '0'), (3, 3, '1', 2, 'Large', '2.50')")
        ' RelKey 3 and ProKey 1 link the wrench to the hammer, so the wrench page must contain the
        ' related heading and a link to 1.html.
        Query("INSERT INTO Related (RelatedID, RelKey, ProKey) VALUES (1, 3, 1)")
        ' Method costs 5 and 10 and tax 8.25 are expected in checkout.html as ship_cost[0] and
        ' tax_rate[0]. Index 0 is also the Texas option value.
        Query("INSERT INTO Locations (ID, Location, [Met 1], [Met 2], [Met 3], [Met 4], [Met 5], [Tax 1], [Tax 2], [Tax 3], Position) VALUES (1, 'Texas', 5, 10, 0, 0, 0, 8.25, 0, 0, 1)")
        OpenMain()
        OnUi(Sub()
                 PagesTests.Main.CreatingShoppingCartToolStripMenuItem.PerformClick()
                 ' With the tree menu chosen, later pages carry d.add(...) entries, as
                 ' TheMenuStyleChangesTheCategoryMenu checks.
                 Create.StyleMenuComboBox.Text = "Tree View Menu"
                 Create.ckDisableToolbar.Checked = False
                 Create.chkCategoriesName.Checked = False
                 Create.DoNothigRadioButton.Checked = True
             End Sub)
        Return vFolder
    End Function

    ''' <summary>
    ''' File.ReadAllText throws when the page was not written, so a missing output file fails the
    ''' calling test at this point.
    ''' </summary>
    Private Shared Function Out(ByVal vFolder As String, ByVal vFile As String) As String
        Return File.ReadAllText(Path.Combine(vFolder, "Out", vFile))
    End Function

    <Fact>
    Public Sub StartWritesTheWholeSite()
        Dim vFolder As String = SampleShop()
        OnUi(Sub()
                 ' The language chosen here is why the wrench page must contain the Portuguese
                 ' heading "Produtos Relacionados".
                 Create.languageComboBox.Text = "Portuguese"
                 Create.ButtonStart.PerformClick()
             End Sub)
        Assert.Empty(Messages)
        For Each vFile As String In {"index.html", "index1.html", "toolbar.html", "basket.html", "startup.html", "aboutus.html", "checkout.html", "conditions.html", "contact.html",
                                     "status.html", "products.html", "services.html", "cat1.html", "cat2.html", "1.html", "2.html", "3.html", "sitemap.xml", "InvData.txt",
                                     "backdata.bak", "send_order.asp", "cart.js", "searchdata.js", "s3menu.css"}
            Assert.True(File.Exists(Path.Combine(vFolder, "Out", vFile)), vFile)
        Next
        ' Eight ExPages rows after a run; ASecondStartWritesTheSameFiles expects the same count
        ' after two runs.
        Assert.Equal(8, Query("SELECT * FROM ExPages").Rows.Count)
        Dim vWrench As String = Out(vFolder, "3.html")
        ' The wrench stays at $8.00 because Hand_Tools has no price change of its own. The 10 % of
        ' its parent Tools is not applied to it.
        For Each vText As String In {"<h1>Wrench</h1>", "$8.00", "<option value=""Large"">Large</option>", "P31 = new Array (0.00,2.50);", "parent.add_order", "Produtos Relacionados", "1.html"}
            Assert.Contains(vText, vWrench)
        Next
        ' The price list shows the hammer at the price its own page shows: 12.50 and the category's 10 %.
        Assert.Contains("$13.75", Out(vFolder, "1.html"))
        Assert.Contains("$13.75", Out(vFolder, "products.html"))
        ' Worked example: 12.50 × 1.10 = 13.75, so the raw 12.50 must not appear in the price
        ' list.
        Assert.DoesNotContain("$12.50", Out(vFolder, "products.html"))
        Assert.Contains("Spade", Out(vFolder, "startup.html"))
        Assert.Contains("Hammer", Out(vFolder, "startup.html"))
        Assert.Contains("<a class=""subcategory"" href=""cat2.html"">Hand Tools</a>", Out(vFolder, "cat1.html"))
        Assert.Contains("Wrench", Out(vFolder, "cat2.html"))
        Dim vCheckout As String = Out(vFolder, "checkout.html")
        For Each vText As String In {"<option value=""0"">Texas</option>", "tax_rate[0] = new Array(8.25,0,0);", "ship_cost[0] = new Array(5,10,0,0,0);", "* weight",
                                     "<option value=""1"">Ground</option><option value=""2"">Express</option>", "<option value='VISA'>VISA</option>", "if (sales_tax<0) {sales_tax=0}",
                                     "'Item:' + (i + 1) + ' - Qty:' + parent.bill_arr3[i] + ', ' + parent.bill_arr1[i] + ', Price:$'",
                                     "<form action='send_order.asp'"}
            Assert.Contains(vText, vCheckout)
        Next
        Assert.Contains("<frame name=""main"" src=""startup.html"">", Out(vFolder, "index.html"))
        Dim vSiteMap As String = Out(vFolder, "sitemap.xml")
        ' Every html page in Out must have a loc entry made from DomainName plus its file name.
        For Each vPage As String In Directory.GetFiles(Path.Combine(vFolder, "Out"), "*.html")
            Assert.Contains("<loc>http://127.0.0.1/shop/" & Path.GetFileName(vPage) & "</loc>", vSiteMap)
        Next
        Assert.Equal("Inv1=5; Inv2=7; Inv3=9;", Out(vFolder, "InvData.txt"))
        ' A shop with no domain name yet gets the same checkout page, with no message.
        File.Delete(Path.Combine(vFolder, "Out", "checkout.html"))
        OnUi(Sub()
                 Create.GeneralBindingSource.Current("DomainName") = DBNull.Value
                 Create.ButtonStart.PerformClick()
             End Sub)
        Assert.Empty(Messages)
        Assert.Contains("<option value='VISA'>VISA</option>", Out(vFolder, "checkout.html"))
    End Sub

    ''' <summary>Tools > Inventory Control > Download reads the stock back from the site Create wrote (served over HTTP at the shop's address).</summary>
    <Fact>
    Public Sub InventoryDownloadReadsBackTheStockCreateWrote()
        Dim vFolder As String = SampleShop()
        OnUi(Sub() Create.ButtonStart.PerformClick())
        ' Port 0 makes the system pick a free port. The listener is stopped so the Python server
        ' can bind that port.
        Dim vFree As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        vFree.Start()
        Dim vPort As Integer = CType(vFree.LocalEndpoint, Net.IPEndPoint).Port
        vFree.Stop()
        ' Python's http.server serves the Out folder on loopback. -u turns off output buffering,
        ' so the "Serving" line is readable at once.
        Using vSite As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u -m http.server " & vPort & " --bind 127.0.0.1 --directory " & Path.Combine(vFolder, "Out")) With
                                                  {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Try
                ' It says "Serving HTTP on ..." once it listens.
                vSite.StandardOutput.ReadLine()
                Query("UPDATE General SET DomainName = 'http://127.0.0.1:" & vPort & "/'")
                ' Zeroing the stock makes a successful download visible: only reading InvData.txt
                ' can bring back 5, 7 and 9.
                Query("UPDATE Products SET Inventory = 0")
                OnUi(Sub()
                         PagesTests.Main.InventoryControlToolStripMenuItem.PerformClick()
                         Forms.Inventory.ButtonDownload.PerformClick()
                     End Sub)
                Assert.Equal("Local inventory has been updated successfully.", Messages.Last())
                ' With no InvData.txt on the site, the download's own error is shown and the stock stays.
                File.Delete(Path.Combine(vFolder, "Out", "InvData.txt"))
                OnUi(Sub() Forms.Inventory.ButtonDownload.PerformClick())
            Finally
                ' Kill sits in Finally so the server process ends even when an assertion inside
                ' fails.
                vSite.Kill()
            End Try
        End Using
        Assert.Contains("404", Messages.Last())
        Assert.Equal({5, 7, 9}, Query("SELECT Inventory FROM Products ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray())
    End Sub

    ''' <summary>A product from an older shop has no weight, option title or display flag; a picture can turn unreadable.</summary>
    <Fact>
    Public Sub EmptyProductFieldsAndAnUnreadablePictureStillGiveThePages()
        Dim vFolder As String = SampleShop()
        ' Text under a .jpg name stands for an unreadable picture file in the Images folder.
        File.WriteAllText(Path.Combine(vFolder, "Images", "broken.jpg"), "not a picture")
        OnUi(Sub()
                 For Each vProduct As DataRow In Create.DemoStore6DataSet.Products.Rows
                     ' The changes are made in the window's data set, not the database, and Start
                     ' is expected to write them as they are.
                     If vProduct("ID") = 1 Then vProduct("Image") = "broken.jpg"
                     If vProduct("ID") = 3 Then
                         For Each vField As String In {"Weigth", "OptionTitle", "DisplayProduct"}
                             vProduct(vField) = DBNull.Value
                         Next
                     End If
                 Next
                 Create.ButtonStart.PerformClick()
             End Sub)
        Assert.Empty(Messages)
        Dim vWrench As String = Out(vFolder, "3.html")
        ' The broken picture is the hammer's, and it appears on the wrench page as the related
        ' product's 60×60 thumbnail.
        For Each vText As String In {"<h1>Wrench</h1>", "<option value=""Large"">Large</option>", "parent.add_order", "src='broken.jpg' width='60'height='60'"}
            Assert.Contains(vText, vWrench)
        Next
        Assert.Contains("<h1>Hammer</h1>", Out(vFolder, "1.html"))
    End Sub

    <Fact>
    Public Sub ASecondStartWritesTheSameFiles()
        Dim vFolder As String = SampleShop()
        Dim vOut As String = Path.Combine(vFolder, "Out")
        OnUi(Sub() Create.ButtonStart.PerformClick())
        ' Names are sorted so that GetFiles order cannot make the two listings differ.
        Dim vFirst As String() = Directory.GetFiles(vOut).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
        Dim vSiteMap As String = Out(vFolder, "sitemap.xml")
        Dim vPage As String = Out(vFolder, "3.html")
        OnUi(Sub() Create.ButtonStart.PerformClick())
        Assert.Equal(vFirst, Directory.GetFiles(vOut).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
        Assert.Equal(vSiteMap, Out(vFolder, "sitemap.xml"))
        Assert.Equal(vPage, Out(vFolder, "3.html"))
        Assert.Equal(8, Query("SELECT * FROM ExPages").Rows.Count)
    End Sub

    <Fact>
    Public Sub CancelStopsTheRun()
        Dim vFolder As String = SampleShop()
        OnUi(Sub()
                 ' LabelNames showing "Tools" means category pages are being made. Cancelling then
                 ' leaves startup.html written, but neither index.html nor sitemap.xml, and shows
                 ' no message.
                 AddHandler Create.LabelNames.TextChanged, Sub(s, e) If Create.LabelNames.Text = "Tools" Then Create.ButtonCancel.PerformClick()
                 Create.ButtonStart.PerformClick()
             End Sub)
        Assert.True(File.Exists(Path.Combine(vFolder, "Out", "startup.html")))
        Assert.False(File.Exists(Path.Combine(vFolder, "Out", "index.html")))
        Assert.False(File.Exists(Path.Combine(vFolder, "Out", "sitemap.xml")))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub TheMenuStyleChangesTheCategoryMenu()
        Dim vFolder As String = SampleShop()
        Dim vStyles() As String = {"Standard Menu", "Drop-Down Menu", "Tree View Menu", "Rollover Menu"}
        ' vMarks(i) is the markup that style vStyles(i) must put into cat2.html.
        Dim vMarks() As String = {"class=""stdmenu""", "<option value=""cat1.html"">", "d.add(2,1,'Hand Tools','cat2.html');", "<ul class=""glossymenu"">"}
        For i As Integer = 0 To vStyles.Length - 1
            OnUi(Sub()
                     Create.StyleMenuComboBox.Text = vStyles(i)
                     ' The menu width typed in the style's settings is saved by Start.
                     Create.MenuWidthTextBox1.Text = "300"
                     Create.ButtonStart.PerformClick()
                 End Sub)
            Assert.Contains(vMarks(i), Out(vFolder, "cat2.html"))
        Next
        ' Each Start saved width 300; the value is read back from the database after the last run.
        Assert.Equal(300, CInt(Query("SELECT MenuWidth FROM General").Rows(0)(0)))
        ' Each style shows its own settings group.
        Dim vGroups As New List(Of String)
        OnUi(Sub()
                 ' A control reports Visible only when its parents are shown, so the settings tab
                 ' is selected before the groups are read.
                 Create.TabControl1.SelectTab(Create.TabPage2)
                 For Each vStyle As String In vStyles
                     Create.StyleMenuComboBox.Text = vStyle
                     ' Builds one digit per group, 1 when visible, for example "0100" when only
                     ' StyleGroup2 shows.
                     vGroups.Add(String.Concat({Create.StyleGroup1, Create.StyleGroup2, Create.StyleGroup3, Create.StyleGroup4}.Select(Function(g) If(g.Visible, "1", "0"))))
                 Next
             End Sub)
        Assert.Equal({"1000", "0100", "0010", "0001"}, vGroups.ToArray())
    End Sub

    <Fact>
    Public Sub AMissingTemplateGivesTheCodesMessage()
        Dim vFolder As String = SampleShop()
        ' Without the order template, Start must report the missing file with the backslash path
        ' the code builds, and still write index.html.
        File.Delete(Path.Combine(vFolder, "Source", "Order.txt"))
        OnUi(Sub() Create.ButtonStart.PerformClick())
        Assert.Equal({"File """ & vFolder & "\Source\Order.txt"" Not Found"}, Messages.ToArray())
        Assert.True(File.Exists(Path.Combine(vFolder, "Out", "index.html")))
    End Sub

End Class
