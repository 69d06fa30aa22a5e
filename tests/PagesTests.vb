''' <summary>The site's pages: the File menu's standard pages, the page manager, the editor's add-ons, confirmation pages, links, images and themes.</summary>
Public Class PagesTests

    Friend Shared ReadOnly Property Main As MDIMain
        Get
            ' Declared Friend so that OrdersTests can share this default instance.
            Return VALVOFEN.My.MyProject.Forms.MDIMain
        End Get
    End Property

    Private Shared ReadOnly Property Editor As PageEditor
        Get
            ' Tests read the editor through this default instance after a menu click or button has
            ' opened it.
            Return VALVOFEN.My.MyProject.Forms.PageEditor
        End Get
    End Property

    Private Shared Function Page(ByVal vType As String) As DataRow
        ' Returns the first ExPages row of the given Type. The type is concatenated into the SQL,
        ' so callers pass only fixed type names, and a type with no row throws at Rows(0).
        Return Query("SELECT * FROM ExPages WHERE Type = '" & vType & "'").Rows(0)
    End Function

    <Fact>
    Public Sub EachStandardPageOpensFromItsMenuItemAndIsSaved()
        NewAppFolder()
        OpenMain()
        ' The types are listed in the same order as the menu items below, so index i ties each
        ' item to the type its saved text should land under.
        Dim vTypes() As String = {"STARTUP", "CONTACT", "CHECK", "ABOUT", "PRODUCTS", "CONDITIONS", "STATUS"}
        Dim vTabs As New List(Of String), vOpened As New List(Of String)
        OnUi(Sub()
                 Dim vItems() As ToolStripMenuItem = {Main.StoreFirstPageToolStripMenuItem, Main.ContactUsPageToolStripMenuItem, Main.CheckOutPageToolStripMenuItem,
                     Main.AboutUsPageToolStripMenuItem, Main.PriceListPageToolStripMenuItem, Main.ConditionsPageToolStripMenuItem, Main.OrderStatusPageToolStripMenuItem}
                 For i As Integer = 0 To vItems.Length - 1
                     vItems(i).PerformClick()
                     ' Records the add-on tab count and whether the tab strip is visible, before
                     ' the page text is replaced.
                     vTabs.Add(Editor.AddOnTab.TabPages.Count & If(Editor.AddOnTab.Visible, "shown", "hidden"))
                     ' Each page gets text naming its type, then Apply saves it, so the later
                     ' reads can tell which page each button opened.
                     Editor.AxHTMLed1.DocumentHTML = "<p>" & vTypes(i) & " text</p>"
                     Editor.ButtonApply.PerformClick()
                 Next
                 ' The toolbar's page buttons 10-14 open the first five.
                 For Each vButton As ToolStripItem In {Main._Toolbar1_Button10, Main._Toolbar1_Button11, Main._Toolbar1_Button12, Main._Toolbar1_Button13, Main._Toolbar1_Button14}
                     ' The fifth expected text is the conditions page's, so Button14 opens
                     ' Conditions, not the price list.
                     vButton.PerformClick()
                     vOpened.Add(Editor.AxHTMLed1.DocumentHTML)
                 Next
             End Sub)
        Assert.Equal({"STARTUP", "CONTACT", "CHECK", "ABOUT", "CONDITIONS"}.Select(Function(t) "<p>" & t & " text</p>").ToArray(), vOpened.ToArray())
        For Each vType As String In vTypes
            ' Each of the seven types kept the text written for it.
            Assert.Equal("<p>" & vType & " text</p>", Page(vType)("PageText"))
        Next
        ' LCase lets the name match whatever capitals the program stores.
        Assert.Equal("about us", LCase(Page("ABOUT")("Name")))
        Assert.Equal("status.html", Page("STATUS")("URL"))
        ' First page: flash and web form; contact: web form and chat; about: web form only; the rest none.
        Assert.Equal({"2shown", "2shown", "3hidden", "1shown", "3shown", "3hidden", "3hidden"}, vTabs.ToArray())
    End Sub

    <Fact>
    Public Sub PageManagerAddsReordersEditsAndDeletesPagesAndLinks()
        NewAppFolder()
        OpenMain()
        Dim vReached As Boolean
        OnUi(Sub()
                 Main.WebSitePageManagerToolStripMenuItem.PerformClick()
                 Dim vPages = VALVOFEN.My.MyProject.Forms.SitePages
                 ' A new page is made from the manager and saved with OK. It becomes EXTRA1, with
                 ' the URL page1.html.
                 vPages.PageToolStripMenuItem1.PerformClick()
                 Editor.NameTextBox.Text = "Our Story"
                 Editor.AxHTMLed1.DocumentHTML = "<p>story</p>"
                 Editor.ButtonOK.PerformClick()
                 vPages.HyperlinkToolStripMenuItem1.PerformClick()
                 Dim vLink = VALVOFEN.My.MyProject.Forms.Hyperlink
                 ' Its buttons lie inside the window, which the form holds at 494 by 202.
                 vReached = {vLink.ButtonOK, vLink.ButtonCancel, vLink.ButtonApply}.All(Function(b) vLink.ClientRectangle.Contains(b.Bounds))
                 vLink.LinkTypeTextBox.Text = "_blank"
                 vLink.NameTextBox.Text = "Partner"
                 vLink.URLTextBox.Text = "http://127.0.0.1/partner"
                 ' OK saves the link as type HYPERLINK2, which the asserts look up.
                 vLink.ButtonOK.PerformClick()
                 ' The link moves above the page.
                 vPages.ExPagesBindingSource.Position = vPages.ExPagesBindingSource.Find("Name", "Partner")
                 ' Up moves Partner above the page, giving position 1 to the link and 2 to Our
                 ' Story, and Save writes both.
                 vPages.UpToolStripButton.PerformClick()
                 vPages.SaveToolStripButton.PerformClick()
                 vPages.ExPagesBindingSource.Position = vPages.ExPagesBindingSource.Find("Name", "Our Story")
                 ' Edit reopens the page in the editor. Only the name changes, so the URL stays
                 ' page1.html.
                 vPages.ButtonEdit.PerformClick()
                 Editor.NameTextBox.Text = "Our History"
                 Editor.ButtonOK.PerformClick()
             End Sub)
        Assert.True(vReached)
        Assert.Equal(1, Page("HYPERLINK2")("Position"))
        Assert.Equal("http://127.0.0.1/partner", Page("HYPERLINK2")("URL"))
        Assert.Equal(2, Page("EXTRA1")("Position"))
        Assert.Equal("Our History", Page("EXTRA1")("Name"))
        Assert.Equal("page1.html", Page("EXTRA1")("URL"))
        Dim vAll As Integer
        OnUi(Sub()
                 Dim vPages = VALVOFEN.My.MyProject.Forms.SitePages
                 ' All shows every ExPages row, here the page and the link, hence the count of 2.
                 vPages.ComboBoxType.SelectedItem = "All"
                 vAll = vPages.ExPagesBindingSource.Count
                 vPages.ExPagesBindingSource.Position = vPages.ExPagesBindingSource.Find("Name", "Partner")
                 ' Delete asks for confirmation, naming the link, and then removes the HYPERLINK2
                 ' row.
                 vPages.ButtonDelete.PerformClick()
                 ' A second page, Shipping, is added before Cancel closes the manager.
                 vPages.PageToolStripMenuItem1.PerformClick()
                 Editor.NameTextBox.Text = "Shipping"
                 Editor.ButtonOK.PerformClick()
                 vPages.ButtonCancel.PerformClick()
             End Sub)
        Assert.Contains("Are you sure you want to delete (Partner) ?", Messages)
        Assert.Equal(0, Query("SELECT * FROM ExPages WHERE Type = 'HYPERLINK2'").Rows.Count)
        Assert.Equal(2, vAll)
        ' Closing renumbers the pages 1..n.
        Assert.Equal({1, 2}, Query("SELECT Position FROM ExPages ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray())
        ' A new page saved with the navigator's own Save button stays when its editor and the manager close.
        OnUi(Sub()
                 Main.WebSitePageManagerToolStripMenuItem.PerformClick()
                 Dim vPages = VALVOFEN.My.MyProject.Forms.SitePages
                 vPages.PageToolStripMenuItem1.PerformClick()
                 vPages.NameTextBox.Text = "Returns"
                 ' The name goes into the manager's own NameTextBox. The expected EXTRA4 row with
                 ' page4.html is what this Save gave the new page.
                 vPages.ExPagesBindingNavigatorSaveItem.PerformClick()
                 ' Editor.Close is a plain close, neither OK nor Cancel, so only the earlier Save
                 ' keeps the page.
                 Editor.Close()
                 vPages.ButtonCancel.PerformClick()
             End Sub)
        Assert.Equal("page4.html", Page("EXTRA4")("URL"))
    End Sub

    <Fact>
    Public Sub PageAddOnsAreSavedWithThePage()
        NewAppFolder()
        OpenMain()
        OnUi(Sub()
                 Main.StoreFirstPageToolStripMenuItem.PerformClick()
                 ' Flash size and background colour are set on the first page. The values reach
                 ' the AddOn table as text, checked below as True, 400, 300, True and #FF0000.
                 Editor.FlashEnableSizeCheckBox.Checked = True
                 Editor.FlashWidthTextBox.Text = "400"
                 Editor.FlashHeightTextBox.Text = "300"
                 Editor.FlashEnableBgColorCheckBox.Checked = True
                 Editor.FlashBgColorTextBox.Text = "#FF0000"
                 ' New Form adds a web form to the page text, marked with the WEB-START-FORM
                 ' comment. Its email, subject, confirmation page and SMTP boxes are filled in
                 ' next.
                 Editor.NewFormButton.PerformClick()
                 Editor.EmailTextBox.Text = "shop@example.com"
                 Editor.SubjectTextBox.Text = "Question"
                 Editor.ConfirmationTextBox.Text = "thanks.html"
                 Editor.SmtpFormTextBox.Text = "127.0.0.1"
                 ' A single Apply saves both the page and its add-on settings.
                 Editor.ButtonApply.PerformClick()
                 Main.ContactUsPageToolStripMenuItem.PerformClick()
                 Editor.AddOnTab.SelectedTab = Editor.TabPage10
                 ' The ID box stays disabled until the enable box is ticked.
                 Assert.False(Editor.MsnIDTextBox.Enabled)
                 Editor.MsnEnableCheckBox.Checked = True
                 Assert.True(Editor.MsnIDTextBox.Enabled)
                 Editor.MsnIDTextBox.Text = "shop@messenger"
                 Editor.Msn2ChatCheckBox.Checked = True
                 ' The chat settings are read back from the Chats table, not from ExPages.
                 Editor.ButtonApply.PerformClick()
             End Sub)
        Dim vAddOn As DataRow = Query("SELECT * FROM AddOn").Rows(0)
        Assert.Equal({"True", "400", "300", "True", "#FF0000"}, {vAddOn("FlashEnableSize"), vAddOn("FlashWidth"), vAddOn("FlashHeight"), vAddOn("FlashEnableBgColor"), vAddOn("FlashBgColor")}.Select(Function(v) CStr(v)).ToArray())
        Assert.Contains("<!--WEB-START-FORM-SCS-->", CStr(Page("STARTUP")("PageText")))
        ' The form's email field appears in the page text as name=email.
        Assert.Contains("name=email", CStr(Page("STARTUP")("PageText")))
        Assert.Equal("shop@example.com", Page("STARTUP")("Email"))
        Assert.Equal("thanks.html", Page("STARTUP")("ConfURL"))
        Dim vChats As DataRow = Query("SELECT * FROM Chats").Rows(0)
        Assert.Equal({"True", "shop@messenger", "True"}, {CStr(vChats("MsnEnable")), CStr(vChats("MsnID")), CStr(vChats("Msn2Chat"))})
    End Sub

    <Fact>
    Public Sub ConfirmationPagesArePickedOrCreated()
        NewAppFolder()
        OpenMain()
        Dim vCreated As String = "", vPicked As String = "", vPayPal As String = ""
        OnUi(Sub()
                 Main.ContactUsPageToolStripMenuItem.PerformClick()
                 ' With no confirmation page yet, Create makes one and writes its URL, page1.html,
                 ' back into the editor's box.
                 Editor.GetPageButton.PerformClick()
                 VALVOFEN.My.MyProject.Forms.GetConfirmationPage.CreateButton.PerformClick()
                 vCreated = Editor.ConfirmationTextBox.Text
                 Editor.GetPageButton.PerformClick()
                 Dim vPicker = VALVOFEN.My.MyProject.Forms.GetConfirmationPage
                 ' The picker's SelectOK is pressed once unless it already reads Insert, so the
                 ' later click inserts the chosen row.
                 If vPicker.SelectOK.Text <> "Insert" Then vPicker.SelectOK.PerformClick()
                 ' contact.html is a standard page, which shows that an existing page can be
                 ' picked as well as a new one created.
                 vPicker.ExPagesBindingSource.Position = vPicker.ExPagesBindingSource.Find("URL", "contact.html")
                 vPicker.SelectOK.PerformClick()
                 vPicked = Editor.ConfirmationTextBox.Text
                 ' The PayPal return page, from General Information's button.
                 Main.GeneralInformationToolStripMenuItem.PerformClick()
                 VALVOFEN.My.MyProject.Forms.GeneralInformation.TabControl1.SelectedTab = VALVOFEN.My.MyProject.Forms.GeneralInformation.TabPage2
                 VALVOFEN.My.MyProject.Forms.GeneralInformation.EnablePayPalCheckBox.Checked = True
                 VALVOFEN.My.MyProject.Forms.GeneralInformation.optPayPalCheckout.Checked = True
                 ' The payment options on TabPage2 are switched on before GetPageButton1 is used
                 ' to create the return page.
                 VALVOFEN.My.MyProject.Forms.GeneralInformation.GetPageButton1.PerformClick()
                 VALVOFEN.My.MyProject.Forms.GetConfirmationPage.CreateButton.PerformClick()
                 ' The created return page's URL lands in GroupName2TextBox. Being the second page
                 ' created in this test, it is page2.html.
                 vPayPal = VALVOFEN.My.MyProject.Forms.GeneralInformation.GroupName2TextBox.Text
             End Sub)
        Assert.Equal("page1.html", vCreated)
        Assert.Equal("Confirmation", Page("EXTRA1")("Name"))
        Assert.Equal("True", CStr(Page("EXTRA1")("DisableLink")))
        Assert.Equal("contact.html", vPicked)
        Assert.Equal("page2.html", vPayPal)
        Assert.Equal("Payment Confirmation", Page("EXTRA2")("Name"))
    End Sub

    <Fact>
    Public Sub LinksAndTheImageListAreEditedAndSaved()
        NewAppFolder()
        OpenMain()
        ' Two rows are seeded: one link with Hyperlink 1 and one page with Hyperlink 0. A view of
        ' links alone therefore shows one row.
        Query("INSERT INTO ExPages (ID, Position, Name, Type, URL, Hyperlink, LinkType, DisableLink, TopLink, HTML) VALUES " &
              "(1, 1, 'Partner', 'HYPERLINK1', 'http://127.0.0.1/a', 1, '_blank', 0, 0, 0), (2, 2, 'Contact Us', 'CONTACT', 'contact.html', 0, '', 0, 0, 1)")
        Dim vRows As Integer
        Dim vPicked As String = Picture("banner2.gif")
        OnUi(Sub()
                 ' The page manager as General Information's Extra Links opens it: the links alone.
                 Main.GeneralInformationToolStripMenuItem.PerformClick()
                 VALVOFEN.My.MyProject.Forms.GeneralInformation.ButtonExtraLinks.PerformClick()
                 vRows = VALVOFEN.My.MyProject.Forms.SitePages.ExPagesDataGridView.RowCount
                 ' Edit on the single link row opens Hyperlink, and OK saves the new URL and the
                 ' TopLink tick.
                 VALVOFEN.My.MyProject.Forms.SitePages.ButtonEdit.PerformClick()
                 Dim vLink = VALVOFEN.My.MyProject.Forms.Hyperlink
                 vLink.URLTextBox.Text = "http://127.0.0.1/b"
                 vLink.TopLinkCheckBox.Checked = True
                 vLink.ButtonOK.PerformClick()
                 Main.ImageControlListToolStripMenuItem.PerformClick()
                 Dim vList = VALVOFEN.My.MyProject.Forms.ImageControl
                 ' New adds a row named banner.gif. Edit then picks banner2.gif through the file
                 ' dialog, which replaces the name, copies the picture into Images and stores
                 ' Location EXTRA.
                 vList.NewToolbarButton.PerformClick()
                 VALVOFEN.My.MyProject.Forms.ImageControlEditor.FileNameTextBox.Text = "banner.gif"
                 VALVOFEN.My.MyProject.Forms.ImageControlEditor.ButtonOK.PerformClick()
                 vList.EditToolbarButton.PerformClick()
                 AnswerFileDialog(vPicked)
                 VALVOFEN.My.MyProject.Forms.ImageControlEditor.ButtonGetImageS.PerformClick()
                 VALVOFEN.My.MyProject.Forms.ImageControlEditor.ButtonOK.PerformClick()
                 ' Edit while New's row waits in its editor leaves that row new, so the next New takes the next ID.
                 For Each vName As String In {"top.gif", "side.gif"}
                     vList.NewToolbarButton.PerformClick()
                     vList.EditToolbarButton.PerformClick()
                     VALVOFEN.My.MyProject.Forms.ImageControlEditor.FileNameTextBox.Text = vName
                     VALVOFEN.My.MyProject.Forms.ImageControlEditor.ButtonOK.PerformClick()
                 Next
             End Sub)
        Assert.Empty(Messages)
        ' banner.gif was renamed by the pick, so ordered by ID the names are banner2.gif, top.gif
        ' and side.gif.
        Assert.Equal({"banner2.gif", "top.gif", "side.gif"}, Query("SELECT Name FROM Images ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
        Assert.Equal(1, vRows)
        Assert.Equal("http://127.0.0.1/b", Page("HYPERLINK1")("URL"))
        Assert.Equal("True", CStr(Page("HYPERLINK1")("TopLink")))
        Dim vImage As DataRow = Query("SELECT * FROM Images").Rows(0)
        Assert.Equal({"banner2.gif", "EXTRA"}, {vImage("Name"), vImage("Location")})
        Assert.True(File.Exists(Path.Combine(vAppPath, "Images", "banner2.gif")))
        ' A picture that cannot be copied into Images (the folder is gone) is reported and not named.
        Directory.Delete(Path.Combine(vAppPath, "Images"), True)
        Dim vNamed As String = Nothing
        AnswerFileDialog(vPicked)
        OnUi(Sub()
                 VALVOFEN.My.MyProject.Forms.ImageControl.NewToolbarButton.PerformClick()
                 VALVOFEN.My.MyProject.Forms.ImageControlEditor.ButtonGetImageS.PerformClick()
                 vNamed = VALVOFEN.My.MyProject.Forms.ImageControlEditor.FileNameTextBox.Text
             End Sub)
        Assert.Equal("", vNamed)
        ' The message is matched only on whether it mentions Images.
        Assert.Contains(Messages, Function(m) m.Contains("Images"))
    End Sub

    <Fact>
    Public Sub ImagesOfAPageJoinTheImageList()
        NewAppFolder()
        OpenMain()
        OnUi(Sub()
                 Main.AboutUsPageToolStripMenuItem.PerformClick()
                 ' One picture is given as a file URL under the program's Images folder, the other
                 ' as a web address.
                 Editor.AxHTMLed1.DocumentHTML = "<img src=""file:///" & Replace(vAppPath, "\", "/") & "/Images/team.jpg""><img src='http://127.0.0.1/far.png'>"
                 Editor.ButtonApply.PerformClick()
             End Sub)
        ' The local src becomes the bare file name team.jpg. The web one is left as it was, single
        ' quotes included.
        Assert.Equal("<img src=""team.jpg""><img src='http://127.0.0.1/far.png'>", Page("ABOUT")("PageText"))
        ' Only the local picture, team.jpg, joins the image list.
        Assert.Equal({"team.jpg"}, Query("SELECT Name FROM Images").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub ThemesAreInstalledEditedSavedRenamedAndDeleted()
        Dim vFolder As String = NewAppFolder()
        OpenMain()
        ' The program's folder holds its theme in Model\ScSv6 Themes, and the folder for the user's own themes.
        Directory.CreateDirectory(Path.Combine(vFolder, "Model", "Costume Themes"))
        Answers.Enqueue(MsgBoxResult.No)
        ' The rename asks for the new name.
        DialogHandler = Function(f)
                            Dim vBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                            If vBox Is Nothing Then Return False
                            vBox.Text = "Crimson"
                            f.AcceptButton.PerformClick()
                            Return True
                        End Function
        Dim vCostume As String = Path.Combine(vFolder, "Model", "Costume Themes")
        Dim vAfterSave As String = ""
        Dim vModel As String = Path.Combine(vFolder, "Source", "Model.html")
        ' Comparing raw bytes checks that Apply without edits left Model.html exactly as
        ' installed, not merely with the same text.
        Dim vInstalled As Byte() = Nothing, vApplied As Byte() = Nothing
        OnUi(Sub()
                 Main.TemplatesToolStripMenuItem.PerformClick()
                 Dim vThemes = VALVOFEN.My.MyProject.Forms.Templates
                 vThemes.ListBox1.SelectedItem = "001 ScSv6 Theme.zip"
                 ' Installing the bundled theme fills Source\Model.html. Delete on that original
                 ' theme is then refused with a message.
                 vThemes.ButtonInstall.PerformClick()
                 vThemes.ButtonDelete.PerformClick()
                 vInstalled = File.ReadAllBytes(vModel)
                 vThemes.ButtonEdit.PerformClick()
                 Dim vEditor = VALVOFEN.My.MyProject.Forms.TemplateEditor
                 ' Apply with no change leaves the file as it was.
                 vEditor.ButtonApply.PerformClick()
                 vApplied = File.ReadAllBytes(vModel)
                 vEditor.AxHTMLed1.DocumentHTML = "<html><body>Red</body></html>"
                 vEditor.NameTextBox.Text = "Red"
                 ' Saving under the name Red writes the edited page to Model.html and packs
                 ' Red.zip into Costume Themes.
                 vEditor.ButtonSave.PerformClick()
                 vAfterSave = File.ReadAllText(vModel)
                 vThemes.ListBox1.SelectedItem = "Red.zip"
                 ' Rename takes the new name from the dialog handler above, turning Red.zip into
                 ' Crimson.zip.
                 vThemes.ButtonRename.PerformClick()
             End Sub)
        Assert.Equal(vInstalled, vApplied)
        Assert.Contains("Red", vAfterSave)
        ' The install message is the first one shown in this test.
        Assert.Contains("Template successfully installed.", Messages(0))
        Assert.Contains("Sorry, you cannot delete an original SCS template", Messages)
        Assert.True(File.Exists(Path.Combine(vCostume, "Crimson.zip")))
        Assert.False(File.Exists(Path.Combine(vCostume, "Red.zip")))
        Dim vUnpacked As String = Path.Combine(vFolder, "unpacked")
        ' Unpacking Crimson.zip shows that the renamed theme still holds the Red page.
        Call New ZipHelper().ExtractFilesFromZip(Path.Combine(vCostume, "Crimson.zip"), vUnpacked, "")
        Assert.Contains("Red", File.ReadAllText(Path.Combine(vUnpacked, "Model.html")))
        OnUi(Sub()
                 VALVOFEN.My.MyProject.Forms.Templates.ListBox1.SelectedItem = "Crimson.zip"
                 ' Deleting a user's theme, unlike the original, removes its file.
                 VALVOFEN.My.MyProject.Forms.Templates.ButtonDelete.PerformClick()
             End Sub)
        Assert.False(File.Exists(Path.Combine(vCostume, "Crimson.zip")))
    End Sub

    <Fact>
    Public Sub APageWithoutANameAndLettersInTheFlashSizeAreRefused()
        NewAppFolder()
        OpenMain()
        ' The event args are made outside the UI block so that Handled can be read after it.
        Dim vLetter As New KeyPressEventArgs("a"c), vDigit As New KeyPressEventArgs("5"c)
        OnUi(Sub()
                 Main.StoreFirstPageToolStripMenuItem.PerformClick()
                 ' An empty name makes Apply refuse, so the page keeps its stored name, First
                 ' Page, and gets no text.
                 Editor.NameTextBox.Text = ""
                 Editor.AxHTMLed1.DocumentHTML = "<p>unnamed</p>"
                 Editor.ButtonApply.PerformClick()
                 ' OnKeyPress is protected, so reflection raises the key press on each box
                 ' directly. Handled set to True means the key was refused.
                 Dim vOnKeyPress = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                 vOnKeyPress.Invoke(Editor.FlashWidthTextBox, {vLetter})
                 vOnKeyPress.Invoke(Editor.FlashHeightTextBox, {vDigit})
             End Sub)
        Assert.Contains("The link must have a name.", Messages)
        Assert.Equal("First Page", Page("STARTUP")("Name"))
        Assert.True(IsDBNull(Page("STARTUP")("PageText")) OrElse CStr(Page("STARTUP")("PageText")) = "")
        Assert.True(vLetter.Handled)
        Assert.False(vDigit.Handled)
    End Sub

    ''' <summary>Shows the main window as the program starts it, going on free in a 30-day trial.</summary>
End Class
