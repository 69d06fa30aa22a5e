Option Explicit On

Imports System.IO

Partial Public Class Create
    Inherits System.Windows.Forms.Form


    Private Sub ButtonStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonStart.Click

        LoadLanguage()
        SavingSettings()
        GoSave()
        Dim vStyle As Integer

        ' Each required page type gets a row before generation, so the page steps below can rely
        ' on finding all eight.
        If ExPagesBindingSource.Find("Type", "ABOUT") = -1 Then CreateMissingPage("ABOUT") 'No rows found.
        If ExPagesBindingSource.Find("Type", "CHECK") = -1 Then CreateMissingPage("CHECK") 'No rows found.
        If ExPagesBindingSource.Find("Type", "CONDITIONS") = -1 Then CreateMissingPage("CONDITIONS") 'No rows found.
        If ExPagesBindingSource.Find("Type", "CONTACT") = -1 Then CreateMissingPage("CONTACT") 'No rows found.
        If ExPagesBindingSource.Find("Type", "STARTUP") = -1 Then CreateMissingPage("STARTUP") 'No rows found.
        If ExPagesBindingSource.Find("Type", "STATUS") = -1 Then CreateMissingPage("STATUS") 'No rows found.
        If ExPagesBindingSource.Find("Type", "PRODUCTS") = -1 Then CreateMissingPage("PRODUCTS") 'No rows found.
        If ExPagesBindingSource.Find("Type", "SERVICES") = -1 Then CreateMissingPage("SERVICES") 'No rows found.

        ' This must run before the CreateType test below, so an empty catalogue always selects the
        ' "_b" style files.
        If vProducts_Total = 0 Then
            CreateType.SelectedIndex = 1
        End If

        If vCategory_Total = 0 Then 'No category use this menu style
            StyleMenuComboBox.SelectedIndex = 0
        End If

        vStartTime = Now
        Timer1.Start()
        Timer1.Enabled = True
        ' FormClosing and the cancel button leave vCancel True, so it is cleared before each run
        ' or the first check would exit at once.
        vCancel = False 'Reset Cancel variable before run
        ' The sitemap and the stock list are rebuilt on every run, so a second run writes the same files.
        If vSiteMapHead = "" Then vSiteMapHead = vSiteMap
        vSiteMap = vSiteMapHead
        vInvData = ""
        ' The fixed 48 plus the row counts. Categories are counted twice and products three times,
        ' once for each pass that walks them. For example, 3 categories, 10 products, 4
        ' non-hyperlink pages, 2 first-page products and 1 first-page sale item give
        ' 48+3+10+4+3+10+10+2+1 = 91. The fixed OPBarAdd calls in this method add up to 40 of the
        ' 48.
        vOPBarTotal = 48 + vCategory_Total + vProducts_Total + vExPages_Total + vCategory_Total + vProducts_Total + vProducts_Total + vProductsFirstPage_Total + vOnSaleFirstPage_Total 'Total ProgressBar value to complete all tasks
        OverallProgressBar.Maximum = vOPBarTotal
        OverallProgressBar.Value = 0
        TabControl1.SelectTab(0)
        ButtonPreview.Enabled = False
        ButtonStart.Enabled = False
        TabPage1.Enabled = False
        TabPage2.Enabled = False
        TabPage3.Enabled = False
        TabPage4.Enabled = False

        If Not IsDBNull(GeneralBindingSource.Current("ItemsRow")) Then
            vStyle = CInt(GeneralBindingSource.Current("ItemsRow"))
        End If

        ' Index 1 selects the "_b" templates and any other index selects "_a". A vStyle outside 2
        ' to 4, including 0 when ItemsRow is null, falls back to Style1.
        If CreateType.SelectedIndex <> 1 Then
            vProductStyle = "Style1_a.txt"
            If vStyle = 2 Then vProductStyle = "Style2_a.txt"
            If vStyle = 3 Then vProductStyle = "Style3_a.txt"
            If vStyle = 4 Then vProductStyle = "Style4_a.txt"
            vProductExtStyle = "StyleEx_a.txt"
        Else
            vProductStyle = "Style1_b.txt"
            If vStyle = 2 Then vProductStyle = "Style2_b.txt"
            If vStyle = 3 Then vProductStyle = "Style3_b.txt"
            If vStyle = 4 Then vProductStyle = "Style4_b.txt"
            vProductExtStyle = "StyleEx_b.txt"
        End If

        ' This empties the folder that every later step writes into, so it must come before
        ' CopySupportFiles and page generation.
        ClearOutFolder() 'Erase all files from "Out" folder
        OPBarAdd(5) 'progressBar
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        CopySupportFiles() 'Copy suport files to "Out" Folder
        OPBarAdd(5)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        GetSocialNetwork()
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        ' Fields keep their values between clicks, so this is cleared before GetProductsList runs
        ' again.
        vHiddenHyperlink = ""
        vGetProductsList = GetProductsList()
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        GetCartInfo()
        OPBarAdd(1)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        BackupDataBase() 'Copy DB file for backup
        OPBarAdd(2)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        SetMetaTags() 'Search meta tags available in all pages
        OPBarAdd(1)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        SetInventoryASP() 'Create Inv.asp file
        OPBarAdd(1)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        SetSemdMail()
        OPBarAdd(1)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        CreatePagesHyperlinks()
        OPBarAdd(2)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        ' With no categories, both menus are set to empty text rather than keeping the menus from
        ' an earlier run.
        If vCategory_Total = 0 Then
            vCategoryMenuAllPages = ""
            vCategoryMenuFirtPage = ""
        Else
            CreateCategoryMenu()
        End If
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        SetPaymentLogo()
        OPBarAdd(1)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        CreateSearchData() 'Create JavaScript of Search 
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        ' All four layouts are reset. Model.html is always built, and the other layouts only when
        ' their template exists in Source.
        vStandardPage = ""
        vStandardLeftCenter = ""
        vStandardRightCenter = ""
        vStandardCenterCenter = ""
        StandardPage("Model.html") 'Create Standard Main Page
        If File.Exists(vAppPath & "\Source\LeftCenter.html") Then
            StandardPage("LeftCenter.html") 'Create Standard Main Page
        End If

        If File.Exists(vAppPath & "\Source\RightCenter.html") Then
            StandardPage("RightCenter.html") 'Create Standard Main Page
        End If

        If File.Exists(vAppPath & "\Source\CenterCenter.html") Then
            StandardPage("CenterCenter.html") 'Create Standard Main Page
        End If

        OPBarAdd(1)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        SetCheckOutInfo() 'Set Checkout info to allow it to be inserted into Static HTML files
        OPBarAdd(5)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        SetFirstPageProducts()  ' Tag all Products that should be in Firs Page
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        If vProducts_Total > 0 Then 'There is products
            GetNewProducts()
            If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button
        End If

        GetManufacturers()
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        SetOnSaleFirstPage() ' Tag all Products that should be On Sales First Page
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        SetAddOnFlashFirstPage()
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        CreateSitePages() 'recreate site
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        CreateBasketPage() 'Create basket.html
        OPBarAdd(5)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        If vCategory_Total > 0 Then
            CreateCategoriesPages()
        End If

        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button
        CreateIndexPage()
        OPBarAdd(5)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        CreateToolbarPage()
        OPBarAdd(5)
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        If vProducts_Total > 0 Then
            CreateProductsPages() 'All products pages
        End If
        If vCancel = True Then Exit Sub 'Exit process if user click in the cancel button

        ' The closing tag is added only after every page step has appended its entries.
        vSiteMap = vSiteMap & "  </urlset>"
        AuxRichText.Text = vSiteMap
        AuxRichText.SaveFile(vAppPath & "\Out\sitemap.xml", RichTextBoxStreamType.PlainText)

        ' Trim drops leading and trailing whitespace, so the file carries no blank line at either
        ' end.
        AuxRichText.Text = Trim(vInvData)
        AuxRichText.SaveFile(vAppPath & "\Out\InvData.txt", RichTextBoxStreamType.PlainText)

        ButtonPreview.Enabled = True
        ButtonStart.Enabled = True
        TabPage1.Enabled = True
        TabPage2.Enabled = True
        TabPage3.Enabled = True
        TabPage4.Enabled = True

        If vLanguage = "Portuguese" Then
            LabelNames.Text = "O site foi criado com sucesso"
            StatusStrip1.Items.Item("Status").Text = "Concluído"
        Else
            LabelNames.Text = "The site has been created successfully"
            StatusStrip1.Items.Item("Status").Text = "Finished"
        End If

        PictureBox1.Image = Nothing
        ' The bar is set straight to the maximum, so it ends full whatever the increments added up
        ' to.
        OverallProgressBar.Value = vOPBarTotal

        PercentLabel.Text = "100%"

        Timer1.Enabled = False
        Me.BringToFront()
        ButtonPreview.Focus()
        ExecuteAfter(sender, e)

    End Sub

    ''' <summary>
    ''' Setting the flag stops a running build at its next vCancel check. DoEvents lets the pending
    ''' messages run before the form closes.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        vCancel = True
        Application.DoEvents()
        Me.Close()
    End Sub

    Private Sub ButtonPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPreview.Click

        If File.Exists(vAppPath & "\Out\index.html") Then
            Browser.MdiParent = MDIMain
            Browser.Show()
            Browser.BringToFront()
            Browser.ComboBoxAddress.Text = vAppPath & "\Out\index.html"
            Browser.Go()
            Me.Close()
        Else
            If vLanguage = "Portuguese" Then
                MsgBox("Desculpe! arquivo não foi encontrado.", MsgBoxStyle.Information)
            Else
                MsgBox("Sorry! file not found.", MsgBoxStyle.Information)
            End If
        End If

    End Sub

    Private Sub Create_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        vCancel = True
        ' blank.gif must exist under vAppPath, or ImageFromFile throws FileNotFoundException and the
        ' close handler fails.
        PictureBox2.Image = ImageFromFile(vAppPath & "\blank.gif")
        PictureBox1.Image = ImageFromFile(vAppPath & "\blank.gif")
    End Sub

    Private Sub Create_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)

        Me.SocialNetworkTableAdapter.Fill(Me.DemoStore6DataSet.SocialNetwork)
        Me.AddOnTableAdapter.Fill(Me.DemoStore6DataSet.AddOn)
        Me.ChatsTableAdapter.Fill(Me.DemoStore6DataSet.Chats)
        Me.ImagesTableAdapter.Fill(Me.DemoStore6DataSet.Images)
        Me.ExImagesTableAdapter.Fill(Me.DemoStore6DataSet.ExImages)
        Me.FormFieldsTableAdapter.Fill(Me.DemoStore6DataSet.FormFields)

        Me.QueryProCatExtTableAdapter.Fill(Me.DemoStore6DataSet.QueryProCatExt)
        ' The count is taken before sorting. A Sort on a binding source does not change Count.
        vProCatExt_Total = QueryProCatExtBindingSource.Count
        QueryProCatExtBindingSource.Sort = "Position"
        Me.QueryRelatedTableAdapter.Fill(Me.DemoStore6DataSet.QueryRelated)

        Me.OptionsTableAdapter.Fill(Me.DemoStore6DataSet.Options)
        OptionsBindingSource.Sort = "Position"

        Me.ProductsTableAdapter.Fill(Me.DemoStore6DataSet.Products)
        vProducts_Total = ProductsBindingSource.Count
        ' The filters count only the flagged rows. RemoveFilter must follow, or the products
        ' source stays limited to OnSaleFirst rows.
        ProductsBindingSource.Filter = "ShowFirstPage='True'"
        vProductsFirstPage_Total = ProductsBindingSource.Count
        ProductsBindingSource.Filter = "OnSaleFirst='True'"
        vOnSaleFirstPage_Total = ProductsBindingSource.Count
        ProductsBindingSource.RemoveFilter()
        ProductsBindingSource.Sort = "Position"

        Me.DiscountsTableAdapter.Fill(Me.DemoStore6DataSet.Discounts)

        Me.LocationsTableAdapter.Fill(Me.DemoStore6DataSet.Locations)
        LocationsBindingSource.Sort = "Position"

        Me.ShippingTableAdapter.Fill(Me.DemoStore6DataSet.Shipping)

        Me.CategoryTableAdapter.Fill(Me.DemoStore6DataSet.Category)
        vCategory_Total = CategoryBindingSource.Count
        CategoryBindingSource.Sort = "Position"

        Me.ExPagesTableAdapter.Fill(Me.DemoStore6DataSet.ExPages)
        ExPagesBindingSource.Filter = "Hyperlink = False"
        ' Only pages with Hyperlink = False are counted, because only those add to the progress
        ' total.
        vExPages_Total = ExPagesBindingSource.Count 'make a copies of rows where Hyperlink = False to add this value in the ProgressBar
        ExPagesBindingSource.RemoveFilter()
        ExPagesBindingSource.Sort = "Position"

        Me.GeneralTableAdapter.Fill(Me.DemoStore6DataSet.General)
        'Loading form fields before start
        LoadingSettings()

        ' This keeps page script errors in the preview from opening dialogs.
        WebBrowser1.ScriptErrorsSuppressed = True
        ' AuxRichText is the buffer the generated files are saved from; wrapped, Mono would save each
        ' wrapped piece of a long line as a line of its own.
        AuxRichText.WordWrap = False
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage

        ' Setting CreateType does not raise the style menu's event, so the handler is called
        ' directly to apply its initial state.
        CreateType.SelectedIndex = 0
        Call StyleMenuComboBox_SelectedIndexChanged(sender, e)

        If File.Exists(vAppPath & "\Source\Settings.ini") Then
            ' If Settings.ini is missing, vTextBoxSize stays Nothing and the size attribute below
            ' is written with no value.
            vTextBoxSize = Get_Txt_Info(vAppPath & "\Source\Settings.ini", 8)
        End If

        vSearchForm = "<form name=""jse_Form"" onsubmit=""search_form(jse_Form);return false""><table border=""0"" id=""SearchForm"" cellspacing=""0"" cellpadding=""0""><tr><td><input type=""text"" size=""" & vTextBoxSize & """ name=""d""></td><td> <input type=""button"" value=""  Ok  "" onclick=""search_form(jse_Form)""></td></tr></table></form>"

        If FolderExists(vAppPath & "\Out") = False Then
            ' A failure here is ignored. Later file operations into the folder would then raise
            ' their own errors.
            Try
                Directory.CreateDirectory(vAppPath & "\Out")
            Catch
            End Try
            Application.DoEvents()
        End If

        If FolderExists(vAppPath & "\Source") = False Then
            Try
                Directory.CreateDirectory(vAppPath & "\Source")
            Catch
            End Try
            Application.DoEvents()
        End If

        ' With no Model.html, Source is treated as incomplete. It is emptied first and then
        ' refilled from the default theme archive, so no mixed theme files remain.
        If File.Exists(vAppPath & "\Source\Model.html") = False Then
            PictureBox2.Image = ImageFromFile(vAppPath & "\blank.gif")
            PictureBox1.Image = ImageFromFile(vAppPath & "\blank.gif")
            Dim ZipHelper1 As ZipHelper = New ZipHelper
            DeleteAllFiles(vAppPath & "\Source\*")
            Application.DoEvents()
            ZipHelper1.ExtractFilesFromZip(vAppPath & "\Model\ScSv6 Themes\001 ScSv6 Theme.zip", vAppPath & "\Source\", "") 'restore theme to default
        End If

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        WebBCompleted = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Elapsed time value to calculate how long it takes to process all the information to create a shop.
        Dim sp2 As System.TimeSpan = Now.Subtract(vStartTime)
        ' The elapsed seconds are added to midnight and formatted as a clock. For example, 3725 s
        ' shows 01:02:05. A run longer than 24 hours wraps back past 00.
        lblElapsedTime.Text = Format(DateAdd("s", sp2.TotalSeconds, "00:00:00"), "HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Copies everything the finished site needs as is into Out: theme files from Source, catalogue
    ''' images, blank.gif and the tooltip files. Any exception stops the remaining copies.
    ''' </summary>
    Sub CopySupportFiles()

        Try

            Dim i As Integer
            Dim MyDir As System.IO.DirectoryInfo
            Dim vFileName, vSource, vExt As String
            Dim vArquivo As System.IO.FileInfo


            If vLanguage = "Portuguese" Then
                StatusStrip1.Items.Item("Status").Text = "Copiando arquivos de imagem de apoio"
            Else
                StatusStrip1.Items.Item("Status").Text = "Copying image and support files"
            End If

            Application.DoEvents()

            vFileName = ""

            MyDir = New System.IO.DirectoryInfo(vAppPath & "\Source")
            Dim vAllFiles() As System.IO.FileInfo = MyDir.GetFiles("*.*")
            vSource = ""
            vExt = ""

            ToolStripProgressBar1.Value = 0
            ToolStripProgressBar1.Maximum = vAllFiles.Length

            For Each vArquivo In vAllFiles
                vSource = ""
                vSource = vAppPath & "\Source\" & vArquivo.Name
                vExt = ""
                vExt = LCase(vArquivo.Extension)
                LabelNames.Text = vArquivo.Name
                Application.DoEvents()

                ' .html and .txt files in Source are templates, such as Model.html and the
                ' Style*.txt names chosen for the build, and are read to build pages rather than
                ' copied. The extension is lower-cased, so ".HTML" is also skipped, but ".htm" is
                ' copied.
                If vExt <> ".html" And vExt <> ".txt" Then
                    File.Copy(vSource, vAppPath & "\Out\" & vArquivo.Name, True)
                End If

                ' Going past Maximum would throw ArgumentOutOfRangeException.
                If ToolStripProgressBar1.Value + 1 <= ToolStripProgressBar1.Maximum Then
                    ToolStripProgressBar1.Value = ToolStripProgressBar1.Value + 1
                End If
                Application.DoEvents()

            Next

            ImagesBindingSource.RemoveFilter()
            ' The loop advances Current with MoveNext, so it has to start from the first row.
            ImagesBindingSource.MoveFirst()

            For i = 0 To ImagesBindingSource.Count - 1
                Dim vCatImageName As String = ""
                If Not IsDBNull(ImagesBindingSource.Current("Name")) Then
                    vCatImageName = CStr(ImagesBindingSource.Current("Name"))
                End If

                ' A null name leaves only the Images folder path. File.Exists returns False for a
                ' folder, so that row is skipped.
                If File.Exists(vAppPath & "\Images\" & vCatImageName) = True Then
                    File.Copy(vAppPath & "\Images\" & vCatImageName, vAppPath & "\Out\" & vCatImageName, True)
                End If

                ImagesBindingSource.MoveNext()
            Next i

            If File.Exists(vAppPath & "\blank.gif") = True Then
                File.Copy(vAppPath & "\blank.gif", vAppPath & "\Out\blank.gif", True)
            End If

            Dim ZipHelper1 As ZipHelper = New ZipHelper
            ZipHelper1.ExtractFilesFromZip(vAppPath & "\Flash\tooltips.dat", vAppPath & "\Out\", "") 'Tooltips

        Catch ex As Exception
            ' During a cancel or close, the error is not shown.
            If vCancel = False Then
                If vCancel = False Then
                    MsgBox("Local-1:" & ex.Message)
                End If
            End If
        End Try

    End Sub

End Class
