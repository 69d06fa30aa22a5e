Partial Public Class Create
    Inherits System.Windows.Forms.Form

    ' The sitemap header as the form starts, so that every run begins a new sitemap.
    Dim vSiteMapHead As String = ""

#Region "Helpers"
    ''' <summary>Shows the step in the status bar, in the program's language.</summary>
    Private Sub ShowStatus(ByVal vEnglish As String, ByVal vPortuguese As String)
        StatusStrip1.Items("Status").Text = Txt(vEnglish, vPortuguese)
        Application.DoEvents()
    End Sub

    Private Function Txt(ByVal vEnglish As String, ByVal vPortuguese As String) As String
        If vLanguage = "Portuguese" Then Return vPortuguese
        Return vEnglish
    End Function

    ''' <summary>A field's text; DBNull and Nothing give "".</summary>
    Private Function DbText(ByVal vValue As Object) As String
        If vValue Is Nothing OrElse IsDBNull(vValue) Then Return ""
        Return CStr(vValue)
    End Function

    Private Function DbFlag(ByVal vValue As Object) As Boolean
        Return Not (vValue Is Nothing OrElse IsDBNull(vValue)) AndAlso CBool(vValue)
    End Function

    ''' <summary>A field as a JavaScript number ("0" when empty), whatever the regional settings.</summary>
    Private Function JsNum(ByVal vValue As Object) As String
        Return Val(FixNum(DbText(vValue))).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Text made safe inside a single-quoted JavaScript string.</summary>
    Private Function JsText(ByVal vText As String) As String
        Return Replace(Replace(Replace(Replace(vText, "\", "\\"), "'", "\'"), vbCr, " "), vbLf, " ")
    End Function

    Private Function General(ByVal vField As String) As String
        Return DbText(GeneralBindingSource.Current(vField))
    End Function

    ''' <summary>Adds a page of the Out folder to the sitemap, under the shop's domain.</summary>
    Private Sub AddToSiteMap(ByVal vFile As String)
        Dim vDomain As String = General("DomainName")
        If Strings.Right(vDomain, 1) <> "/" Then vDomain &= "/"
        vSiteMap &= "  <url><loc>" & vDomain & vFile & "</loc></url>" & vbNewLine
    End Sub

    ''' <summary>
    ''' Writes Out\vFile from the standard page of the layout (LinkType "1"-"4" or a category's
    ''' layout caption; Model.html when that layout has no template), with this page's title, menus,
    ''' cart and content; vHead goes at the end of the head. The first page gets the first-page menus
    ''' and the empty cart.
    ''' </summary>
    Private Sub SavePage(ByVal vFile As String, ByVal vLayout As String, ByVal vTitle As String, ByVal vContent As String, ByVal vFirstPage As Boolean, Optional ByVal vHead As String = "")
        Dim vPage As String = vStandardPage
        Select Case vLayout
            Case "1", "1 column", "1 coluna"
                If vStandardCenterCenter <> "" Then vPage = vStandardCenterCenter
            Case "2", "2 columns left menu", "2 colunas menu à esquerda"
                If vStandardLeftCenter <> "" Then vPage = vStandardLeftCenter
            Case "3", "2 columns right menu", "2 colunas menu à direita"
                If vStandardRightCenter <> "" Then vPage = vStandardRightCenter
        End Select
        vPage = Replace(vPage, "</head>", vHead & "</head>")
        vPage = Replace(vPage, "VARI=PageTitle", GetHtmlBodyText(vTitle))
        vPage = Replace(vPage, "VARI=Manufacturers", vManufacturers)
        If vFirstPage Then
            vPage = Replace(vPage, "VARI=PagesMenu", vPagesMenuFirtPage)
            vPage = Replace(vPage, "VARI=CategoryMenu", vCategoryMenuFirtPage)
            vPage = Replace(vPage, "VARI=Cart", vCartFirstPage)
        Else
            vPage = Replace(vPage, "VARI=PagesMenu", vPagesMenuAllPages)
            vPage = Replace(vPage, "VARI=CategoryMenu", vCategoryMenuAllPages)
            vPage = Replace(vPage, "VARI=Cart", vCartInfo)
        End If
        vPage = Replace(vPage, "VARI=Content", vContent)
        System.IO.File.WriteAllText(vAppPath & "\Out\" & vFile, vPage)
        AddToSiteMap(vFile)
    End Sub

    ''' <summary>
    ''' The category's page name: its name made file-safe when "categories names" is checked,
    ''' otherwise cat&lt;CatCtrl&gt;.html (a number alone would clash with the product pages).
    ''' </summary>
    Private Function CategoryFile(ByVal vCategory As DataRow) As String
        If chkCategoriesName.Checked Then Return System.Text.RegularExpressions.Regex.Replace(DbText(vCategory("Category")), "[^A-Za-z0-9_-]", "_") & ".html"
        Return "cat" & vCategory("CatCtrl") & ".html"
    End Function

    ''' <summary>The IDs of a category's products: its own, then those added to it through CatExt.</summary>
    Private Function CategoryProducts(ByVal vCatCtrl As Integer) As List(Of Integer)
        Dim vIDs As New List(Of Integer)
        For Each vRow As DataRow In DemoStore6DataSet.Products.Select("CatCtrl=" & vCatCtrl, "Position")
            vIDs.Add(vRow("ID"))
        Next
        For Each vRow As DataRow In DemoStore6DataSet.QueryProCatExt.Select("CategoryID=" & vCatCtrl, "Position")
            If Not vIDs.Contains(vRow("ID")) Then vIDs.Add(vRow("ID"))
        Next
        Return vIDs
    End Function

    ''' <summary>The products' blocks from the style template, ItemsRow (or vColumns) to a row.</summary>
    Private Function ProductsGrid(ByVal vIDs As List(Of Integer), ByVal vStyle As String, Optional ByVal vColumns As Integer = 0) As String
        If vIDs.Count = 0 Then Return ""
        If vColumns < 1 Then vColumns = Val(General("ItemsRow"))
        If vColumns < 1 Then vColumns = 1
        Dim vGrid As String = "<table class=""products"" width=""100%"" border=""0"" cellspacing=""4""><tr>" & vbCrLf
        For i As Integer = 0 To vIDs.Count - 1
            If vCancel Then Exit For
            If i > 0 And i Mod vColumns = 0 Then vGrid &= "</tr><tr>" & vbCrLf
            vGrid &= "<td valign=""top"" width=""" & 100 \ vColumns & "%"">" & GetProductInfo(vStyle, vIDs(i), "Category") & "</td>" & vbCrLf
        Next
        Return vGrid & "</tr></table>" & vbCrLf
    End Function

    ''' <summary>"2 (10pt)" and a bold flag as CSS.</summary>
    Private Function MenuFont(ByVal vSize As String, ByVal vBold As Boolean) As String
        Dim vPoints As Integer = Val(Mid(vSize, InStr(vSize, "(") + 1))
        If vPoints < 1 Then vPoints = 10
        Return "font-size:" & vPoints & "pt;" & If(vBold, "font-weight:bold;", "")
    End Function

    ''' <summary>
    ''' The menu entries of the categories under vParent (0 = top level) and, nested, of theirs, in
    ''' the markup of the chosen menu style. One progress unit per category.
    ''' </summary>
    Private Function MenuBranch(ByVal vParent As Integer, ByVal vLevel As Integer, ByVal vStyle As String) As String
        Dim vMenu As String = ""
        Dim vFilter As String = "(TreeID=" & vParent & If(vParent = 0, " Or TreeID Is Null", "") & ") And CatCtrl<>" & vParent
        For Each vRow As DataRow In DemoStore6DataSet.Category.Select(vFilter, "Position")
            If vCancel Then Exit For
            Dim vID As Integer = vRow("CatCtrl")
            Dim vName As String = Replace(DbText(vRow("Category")), "_", " ")
            If ckTotalProCategory.Checked Then vName &= " (" & CategoryProducts(vID).Count & ")"
            Dim vFile As String = CategoryFile(vRow)
            Dim vSub As String = MenuBranch(vID, vLevel + 1, vStyle)
            Select Case vStyle
                Case "Drop-Down Menu"
                    vMenu &= "<option value=""" & vFile & """>" & StrDup(vLevel * 2, "-") & " " & vName & "</option>" & vbCrLf
                    If DropDownInsertSubChk.Checked Then vMenu &= vSub
                Case "Tree View Menu"
                    vMenu &= "d.add(" & vID & "," & vParent & ",'" & JsText(vName) & "','" & vFile & "');" & vbCrLf & vSub
                Case "Rollover Menu", "Pulldown Menu"
                    Dim vList As String = If(vStyle = "Rollover Menu", "ul", "ol")
                    If vSub <> "" Then vSub = "<" & vList & ">" & vSub & "</" & vList & ">"
                    vMenu &= "<li><a href=""" & vFile & """>" & vName & "</a>" & vSub & "</li>" & vbCrLf
                Case Else
                    Dim vImage As String = "colormenu1.gif"
                    If InStr(StandardMenuColor.Text, "Green") > 0 Then vImage = "greenmenu1.gif"
                    If InStr(StandardMenuColor.Text, "Blue") > 0 Then vImage = "bluenmenu1.gif"
                    If InStr(StandardMenuColor.Text, "Black") > 0 Then vImage = "blackmenu1.gif"
                    vMenu &= "<div class=""stdmenu"" style=""background-image:url(" & vImage & ");padding:" & Val(StandardHeight.Text) & "px 4px " & Val(StandardHeight.Text) & "px " & 4 + 12 * vLevel & "px;" & MenuFont(StandardFontSize.Text, StandardBold.Checked) & """><a href=""" & vFile & """>" & vName & "</a></div>" & vbCrLf & vSub
            End Select
            OPBarAdd(1)
        Next
        Return vMenu
    End Function
#End Region

#Region "Progress, folders and missing pages"
    ''' <summary>Advances the overall progress bar by vStep, never past its maximum.</summary>
    Public Sub OPBarAdd(ByVal vStep As Integer)
        OverallProgressBar.Value = Math.Min(OverallProgressBar.Value + vStep, OverallProgressBar.Maximum)
        If OverallProgressBar.Maximum > 0 Then PercentLabel.Text = OverallProgressBar.Value * 100 \ OverallProgressBar.Maximum & "%"
        Application.DoEvents()
    End Sub

    ''' <summary>Deletes every file of the Out folder before a run.</summary>
    Public Sub ClearOutFolder()
        Try
            ShowStatus("Deleting old files", "Apagando arquivos antigos")
            DeleteAllFiles(vAppPath & "\Out\*")
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-30:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a standard page (STARTUP, ABOUT, CHECK, CONDITIONS, CONTACT, STATUS, PRODUCTS or
    ''' SERVICES) to the ExPages table behind this form's own binding source, as MDIMain's
    ''' CreateMissingPage does through SitePages: ID one above the highest, placed last, named in the
    ''' program's language, and saved at once.
    ''' </summary>
    Public Sub CreateMissingPage(ByVal vPageName As String)
        Try
            Dim vPages() As String = {"STARTUP|First Page|Primeira Página|startup.html", "ABOUT|About Us|Quem Somos|aboutus.html", "CHECK|Check Out|Concluir Compra|checkout.html", "CONDITIONS|Conditions|Condições|conditions.html", "CONTACT|Contact Us|Fale Conosco|contact.html", "STATUS|Order Status|Situação do Pedido|status.html", "PRODUCTS|Products List|Lista de Produtos|products.html", "SERVICES|Services|Serviços|services.html"}
            Dim vPage() As String = {vPageName, "", "", ""}
            For Each vItem As String In vPages
                If Split(vItem, "|")(0) = vPageName Then vPage = Split(vItem, "|")
            Next
            Dim vMaxID As Object = DemoStore6DataSet.ExPages.Compute("Max(ID)", "")
            Dim vPosition As Integer = ExPagesBindingSource.Count + 1
            Dim vRow As DataRow = DemoStore6DataSet.ExPages.NewRow()
            vRow("ID") = If(IsDBNull(vMaxID), 0, CInt(vMaxID)) + 1
            vRow("Position") = vPosition
            vRow("Type") = vPageName
            vRow("Name") = Txt(vPage(1), vPage(2))
            vRow("URL") = vPage(3)
            vRow("PageText") = ""
            If vPageName = "STATUS" Then vRow("PageText") = Txt("<P align=center><TABLE><TBODY><TR><TD colSpan=3><P class=para><DIV class=para><FONT face=Verdana size=2>To receive the status of any order, please fill in the fields below. </FONT></DIV><DIV class=para><FONT face=Verdana size=2>For Security purposes you are required to provide two pieces of information pertaining to your order. </FONT></DIV><P><FONT face=Verdana size=2></FONT></P><P class=para><B><FONT color=#ff0000 size=3>*</FONT></B><FONT face=Verdana size=2> All fields are required. <BR><BR></FONT></P></TD></TR></TBODY></TABLE><BR><IFRAME style='WIDTH: 471px; HEIGHT: 301px' border=0 marginWidth=0 marginHeight=0 src='https://www.orderstatus.example/clients/get_status.asp' frameBorder=0></IFRAME></P>", "<P align=center><TABLE><TBODY><TR><TD colSpan=3><P class=para><DIV class=para><FONT face=Verdana size=2>Para receber o status de qualquer ordem, por favor preencha os campos abaixo. </FONT></DIV><DIV class=para><FONT face=Verdana size=2>Para fins de segurança que são obrigados a fornecer duas informações referentes ao seu fim. </FONT></DIV><P><FONT face=Verdana size=2></FONT></P><P class=para><B><FONT color=#ff0000 size=3>*</FONT></B><FONT face=Verdana size=2> Campos obrigatórios. <BR><BR></FONT></P></TD></TR></TBODY></TABLE><BR><IFRAME style='WIDTH: 471px; HEIGHT: 301px' border=0 marginWidth=0 marginHeight=0 src='https://www.orderstatus.example/clients/get_status.asp' frameBorder=0></IFRAME></P>")
            vRow("HTML") = False
            vRow("Hyperlink") = False
            vRow("TopLink") = False
            vRow("DisableLink") = False
            If IO.File.Exists(vAppPath & "\Page.bmp") Then vRow("Icon") = IO.File.ReadAllBytes(vAppPath & "\Page.bmp")
            DemoStore6DataSet.ExPages.Rows.Add(vRow)
            TableAdapterManager.UpdateAll(DemoStore6DataSet)
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-31:" & ex.Message)
        End Try
    End Sub
#End Region

#Region "Site-wide parts"
    ''' <summary>
    ''' The Facebook like and Twitter share buttons of the SocialNetwork row (none when it has no
    ''' row); GetProductInfo fills their VARI=URL, VARI=TotalURL and VARI=PageName per product.
    ''' </summary>
    Public Sub GetSocialNetwork()
        Try
            vSocialNetwork = ""
            If SocialNetworkBindingSource.Count > 0 Then
                Dim vRow As DataRowView = SocialNetworkBindingSource.Current
                If DbFlag(vRow("FB_Enable")) Then
                    vSocialNetwork = "<iframe src=""https://www.facebook.com/plugins/like.php?href=VARI=URL&amp;layout=" & DbText(vRow("FB_LayoutStyle")) & "&amp;show_faces=" & LCase(DbFlag(vRow("FB_ShowFaces"))) & "&amp;width=" & Val(DbText(vRow("FB_Width"))) & "&amp;action=" & DbText(vRow("FB_VerbDisplay")) & "&amp;font=" & DbText(vRow("FB_Font")) & "&amp;colorscheme=" & DbText(vRow("FB_ColorScheme")) & """ scrolling=""no"" frameborder=""0"" style=""border:none; overflow:hidden; width:" & Val(DbText(vRow("FB_Width"))) & "px; height:25px;""></iframe>" & vbCrLf
                End If
                If DbFlag(vRow("TW_Enable")) Then
                    ' TW_count holds the caption shown in the form, in either language.
                    Dim vCount As String = "none"
                    If InStr(DbText(vRow("TW_count")), "Horizontal") > 0 Then vCount = "horizontal"
                    If InStr(DbText(vRow("TW_count")), "Vertical") > 0 Then vCount = "vertical"
                    vSocialNetwork &= "<a href=""https://twitter.com/share"" class=""twitter-share-button"" data-url=""VARI=TotalURL"" data-text=""" & DbText(vRow("TW_text")) & " VARI=PageName"" data-via=""" & DbText(vRow("TW_via")) & """ data-related=""" & DbText(vRow("TW_related")) & """ data-count=""" & vCount & """>Tweet</a><script type=""text/javascript"" src=""https://platform.twitter.com/widgets.js""></script>" & vbCrLf
                End If
            End If
            OPBarAdd(1)
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-32:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the shop (name and e-mail) and every product with its price and options, adds a plain
    ''' link per product to vHiddenHyperlink and an "Inv<ID>=<stock>; " entry per product to vInvData, the
    ''' stock list send_order.asp checks orders against. One progress unit per product.
    ''' </summary>
    Public Function GetProductsList() As String
        GetProductsList = General("CompanyName") & " <" & General("Email") & ">" & vbCrLf
        Try
            ShowStatus("Reading products", "Lendo produtos")
            For Each vRow As DataRow In DemoStore6DataSet.Products.Select("", "Position")
                If vCancel Then Exit Function
                Dim vID As String = DbText(vRow("ID"))
                GetProductsList &= vID & "|" & DbText(vRow("ItemN")) & "|" & DbText(vRow("Name")) & "|" & JsNum(vRow("Special Price")) & vbCrLf
                For Each vOption As DataRow In DemoStore6DataSet.Options.Select("ProductID=" & vID, "Position")
                    GetProductsList &= "  " & DbText(vOption("OptName")) & "|" & DbText(vOption("Price")) & vbCrLf
                Next
                vHiddenHyperlink &= "<a href=""" & vID & ".html"">" & DbText(vRow("Name")) & "</a>" & vbCrLf
                vInvData &= "Inv" & vID & "=" & CInt(Val(DbText(vRow("Inventory")))) & "; "
                OPBarAdd(1)
            Next
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-33:" & ex.Message)
        End Try
    End Function

    Public Sub SetMetaTags()
        vMetaTag = "<meta name=""keywords"" content=""" & Replace(Replace(General("Keywords"), """", "'"), vbCrLf, " ") & """>" & vbCrLf & _
            "<meta name=""description"" content=""" & Replace(General("CompanyName"), """", "'") & """>" & vbCrLf
    End Sub

    ''' <summary>
    ''' The page menus from ExPages in Position order: every page and link not marked DisableLink
    ''' (those pages are still written); the first page's menu leaves out the first page itself;
    ''' the toolbar gets the TopLink entries. A link's LinkType (New Window, Same Page, Whole Page)
    ''' gives its target.
    ''' </summary>
    Public Sub CreatePagesHyperlinks()
        Try
            ShowStatus("Creating pages menu", "Criando menu de páginas")
            Dim vAll As New List(Of String), vFirst As New List(Of String), vToolbar As New List(Of String)
            vFirstHyperlink = "startup.html"
            For Each vRow As DataRow In DemoStore6DataSet.ExPages.Select("", "Position")
                Dim vLink As String = "<a href=""" & DbText(vRow("URL")) & """"
                If DbFlag(vRow("Hyperlink")) Then
                    Dim vTarget As String = DbText(vRow("LinkType"))
                    If vTarget = "New Window" Or vTarget = "Nova Janela" Then vTarget = "_blank"
                    If vTarget = "Whole Page" Or vTarget = "Página Inteira" Then vTarget = "_top"
                    If vTarget = "_blank" Or vTarget = "_top" Then vLink &= " target=""" & vTarget & """"
                End If
                vLink &= ">" & DbText(vRow("Name")) & "</a>"
                If DbText(vRow("Type")) = "STARTUP" Then vFirstHyperlink = DbText(vRow("URL"))
                If Not DbFlag(vRow("DisableLink")) Then
                    vAll.Add(vLink)
                    If DbText(vRow("Type")) <> "STARTUP" Then vFirst.Add(vLink)
                    If DbFlag(vRow("TopLink")) Then vToolbar.Add(vLink)
                End If
            Next
            vPagesMenuAllPages = String.Join(" | ", vAll)
            vPagesMenuFirtPage = String.Join(" | ", vFirst)
            vPagesTollbarMenu = String.Join(" | ", vToolbar)
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-34:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The category menu in the chosen style: Standard (indented links), Drop-Down (a select;
    ''' sub-categories only when asked), Tree View (s3menu.js), Rollover (s4menu.js) or Pulldown
    ''' (s5menu.js); the same menu serves the first page and the others.
    ''' </summary>
    Public Sub CreateCategoryMenu()
        Try
            ShowStatus("Creating categories menu", "Criando menu de categorias")
            Dim vStyle As String = StyleMenuComboBox.Text
            Dim vMenu As String = MenuBranch(0, 0, vStyle)
            Select Case vStyle
                Case "Drop-Down Menu"
                    vMenu = "<select onchange=""if (this.value!='') location.href=this.value;"" style=""" & MenuFont(DropDownFontSize.Text, DropDownBold.Checked) & """><option value="""">" & MenuTitleDropDown.Text & "</option>" & vbCrLf & vMenu & "</select>"
                Case "Tree View Menu"
                    vMenu = "<script type=""text/javascript"">" & vbCrLf & "d = new dTree('d');" & vbCrLf & "d.add(0,-1,'" & JsText(TreeViewMenuTitle.Text) & "');" & vbCrLf & vMenu & "document.write(d);" & vbCrLf & "</script>" & vbCrLf
                    If CloseOpenCheckBox.Checked Then vMenu &= "<p><a href=""javascript: d.openAll();"">" & Txt("open all", "abrir tudo") & "</a> | <a href=""javascript: d.closeAll();"">" & Txt("close all", "fechar tudo") & "</a></p>"
                Case "Rollover Menu"
                    vMenu = "<ul class=""glossymenu"">" & vbCrLf & vMenu & "</ul>"
                Case "Pulldown Menu"
                    vMenu = "<ul id=""menu"">" & vbCrLf & vMenu & "</ul><script type=""text/javascript"">s5menu(" & Val(PulldownSpeed.Text) & "," & LCase(CloseOpenCheckPulldown.Checked) & ");</script>"
            End Select
            vCategoryMenuAllPages = "<div class=""catmenu"" style=""width:" & Math.Max(Val(General("MenuWidth")), 150) & "px"">" & vMenu & "</div>"
            vCategoryMenuFirtPage = vCategoryMenuAllPages
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-35:" & ex.Message)
        End Try
    End Sub

    ''' <summary>The payment methods of General.Payment, as Source\&lt;name&gt;.gif when the theme has one.</summary>
    Public Sub SetPaymentLogo()
        vPaymentLogo = ""
        Dim vPayment As String = UCase(General("Payment"))
        If DbFlag(GeneralBindingSource.Current("EnablePayPal")) And InStr(vPayment, "PAYPAL") = 0 Then vPayment = "PAYPAL^" & vPayment
        For Each vName As String In Split(vPayment, "^")
            If Trim(vName) = "" Then Continue For
            If IO.File.Exists(vAppPath & "\Source\" & LCase(Trim(vName)) & ".gif") Then
                vPaymentLogo &= "<img src=""" & LCase(Trim(vName)) & ".gif"" alt=""" & Trim(vName) & """ border=""0""> "
            Else
                vPaymentLogo &= "<span class=""payment"">" & Trim(vName) & "</span> "
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes Out\searchdata.js, the product index search.js looks through (names, item numbers and
    ''' brands, plus the start of the description unless the search is optimized), and puts both
    ''' scripts in vSearchData for the page head. One progress unit per product.
    ''' </summary>
    Public Sub CreateSearchData()
        Try
            ShowStatus("Creating search data", "Criando dados de busca")
            Dim vData As String = "var sd_text = new Array('" & JsText(vSearchTEXT) & "','" & JsText(vShowingTEXT) & "','" & JsText(vResultsTEXT) & "','" & JsText(vOfTEXT) & "');" & vbCrLf & "var sd = new Array();" & vbCrLf
            Dim i As Integer = 0
            For Each vRow As DataRow In DemoStore6DataSet.Products.Select("", "Position")
                If vCancel Then Exit Sub
                Dim vWords As String = DbText(vRow("ItemN")) & " " & DbText(vRow("Brand"))
                If Not ckOptimizeSearch.Checked Then vWords &= " " & Strings.Left(GetHtmlBodyText(DbText(vRow("Description"))), 200)
                vData &= "sd[" & i & "] = new Array('" & vRow("ID") & ".html','" & JsText(GetHtmlBodyText(DbText(vRow("Name")))) & "','" & JsText(vWords) & "');" & vbCrLf
                i += 1
                OPBarAdd(1)
            Next
            IO.File.WriteAllText(vAppPath & "\Out\searchdata.js", vData)
            vSearchData = "<script type=""text/javascript"" src=""searchdata.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""search.js""></script>" & vbCrLf
            OPBarAdd(1)
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-36:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the site-wide parts of the layout template Source\vTemplate (head with meta tags, menu
    ''' scripts, search and stock data; logo, shop name, address, search box, viewed products,
    ''' payment methods) and keeps it for the pages; their own parts (VARI=PageTitle, PagesMenu,
    ''' CategoryMenu, Cart, Manufacturers, Content) are filled by SavePage.
    ''' </summary>
    Public Sub StandardPage(ByVal vTemplate As String)
        Try
            If Not IO.File.Exists(vAppPath & "\Source\" & vTemplate) Then
                MsgBox(Txt("File """ & vAppPath & "\Source\" & vTemplate & """ Not Found", "Arquivo """ & vAppPath & "\Source\" & vTemplate & """ Não Encontrado"))
                Exit Sub
            End If
            ShowStatus("Creating standard page", "Criando página padrão")
            Dim vPage As String = IO.File.ReadAllText(vAppPath & "\Source\" & vTemplate)
            Dim vHead As String = ""
            ' Without frames each page carries the cart itself (cart.js keeps it between pages).
            If CreateType.SelectedIndex = 2 Then vHead = "<script type=""text/javascript"" src=""cart.js""></script>" & vbCrLf
            vHead &= StyleMenuJavascrip(vMetaTag) & vbCrLf & vSearchData & "<script type=""text/javascript"">var PayPalBusiness = '" & JsText(General("Email")) & "';</script>" & vbCrLf
            If DbFlag(GeneralBindingSource.Current("EnableInventory")) Then
                ' Product buttons test the stock variables Inv<ID> (GetProductVARI).
                vHead &= "<script type=""text/javascript"">" & Replace(vInvData, "Inv", "var Inv") & "</script>" & vbCrLf
            End If
            Dim vLogo As String = General("LogoImage")
            If vLogo <> "" And vLogo <> "blank.gif" And IO.File.Exists(vAppPath & "\Images\" & vLogo) Then
                IO.File.Copy(vAppPath & "\Images\" & vLogo, vAppPath & "\Out\" & vLogo, True)
                vLogo = "<img src=""" & vLogo & """ border=""0""" & If(chkStretchLogo.Checked, " width=""100%""", "") & ">"
            Else
                vLogo = ""
            End If
            Dim vAddress As New List(Of String)
            For Each vField As String In {"Address", "City", "State", "Zip", "Country", "Phone", "Fax", "Email"}
                If General(vField) <> "" Then vAddress.Add(General(vField))
            Next
            vPage = Replace(vPage, "VARI=Head", vHead)
            vPage = Replace(vPage, "VARI=CompanyName", General("CompanyName"))
            vPage = Replace(vPage, "VARI=Logo", vLogo)
            vPage = Replace(vPage, "VARI=Address", String.Join(" - ", vAddress))
            vPage = Replace(vPage, "VARI=SearchForm", vSearchForm)
            vPage = Replace(vPage, "VARI=ViewedProducts", "<script type=""text/javascript"">ShowViewed('" & JsText(vClearViewedList) & "');</script>")
            vPage = Replace(vPage, "VARI=PaymentLogo", vPaymentLogo)
            Select Case vTemplate
                Case "LeftCenter.html"
                    vStandardLeftCenter = vPage
                Case "RightCenter.html"
                    vStandardRightCenter = vPage
                Case "CenterCenter.html"
                    vStandardCenterCenter = vPage
                Case Else
                    vStandardPage = vPage
            End Select
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-37:" & ex.Message)
        End Try
    End Sub
#End Region

#Region "First page parts"
    ''' <summary>The products shown on the first page, in the style template. One unit per product.</summary>
    Public Sub SetFirstPageProducts()
        Try
            ShowStatus("Creating first page products", "Criando produtos da primeira página")
            Dim vIDs As New List(Of Integer)
            For Each vRow As DataRow In DemoStore6DataSet.Products.Select("ShowFirstPage = True", "Position")
                vIDs.Add(vRow("ID"))
                OPBarAdd(1)
            Next
            vFirstPageProducts = ProductsGrid(vIDs, vProductStyle)
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-38:" & ex.Message)
        End Try
    End Sub

    ''' <summary>The on-sale products shown on the first page (Onsale.txt). One unit per product.</summary>
    Public Sub SetOnSaleFirstPage()
        Try
            Dim vIDs As New List(Of Integer)
            For Each vRow As DataRow In DemoStore6DataSet.Products.Select("OnSaleFirst = True", "Position")
                vIDs.Add(vRow("ID"))
                OPBarAdd(1)
            Next
            vOnSaleFirstPage = ProductsGrid(vIDs, "Onsale.txt")
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-39:" & ex.Message)
        End Try
    End Sub

    ''' <summary>The newest products (the five highest IDs, as the table keeps no dates), as links.</summary>
    Public Sub GetNewProducts()
        vNewProducts = ""
        Dim vRows() As DataRow = DemoStore6DataSet.Products.Select("", "ID DESC")
        For i As Integer = 0 To Math.Min(4, vRows.Length - 1)
            vNewProducts &= "<li><a href=""" & vRows(i)("ID") & ".html"">" & DbText(vRows(i)("Name")) & "</a></li>" & vbCrLf
        Next
        vNewProducts = "<div class=""newproducts""><b>" & Txt("New Products", "Novos Produtos") & "</b><ul>" & vNewProducts & "</ul></div>" & vbCrLf
        OPBarAdd(1)
    End Sub

    ''' <summary>A list of the products' brands; choosing one searches the shop for it.</summary>
    Public Sub GetManufacturers()
        Dim vBrands As New List(Of String)
        For Each vRow As DataRow In DemoStore6DataSet.Products.Select("Brand <> ''", "Brand")
            If Not vBrands.Contains(Trim(vRow("Brand"))) Then vBrands.Add(Trim(vRow("Brand")))
        Next
        vManufacturers = ""
        If vBrands.Count > 0 Then
            vManufacturers = "<select onchange=""document.jse_Form.d.value=this.value; search_form(document.jse_Form);""><option value="""">" & vAllManufacturers & "</option>"
            For Each vBrand As String In vBrands
                vManufacturers &= "<option value=""" & Replace(vBrand, """", "&quot;") & """>" & vBrand & "</option>"
            Next
            vManufacturers &= "</select>"
        End If
        OPBarAdd(1)
    End Sub

    ''' <summary>
    ''' The first page's animation: the Slide Show 1 or 2 markup of the on-sale first-page products
    ''' (AddJava adds their scripts); the Flash galleries need .swf players the program does not ship,
    ''' so they show nothing. vAddOnFlash2 carries the marquee text.
    ''' </summary>
    Public Sub SetAddOnFlashFirstPage()
        Try
            vAddOnFlash1 = ""
            vAddOnFlash2 = ""
            Dim vAddOn As DataRowView = AddOnBindingSource.Current
            Dim vName As String = Trim(DbText(vAddOn("FlashName")))
            Dim vSlides As String = ""
            If DbFlag(vAddOn("FlashEnable")) And (vName = "Slide Show 1" Or vName = "Slide Show 2") Then
                For Each vRow As DataRow In DemoStore6DataSet.Products.Select("OnSaleFirst = True", "Position")
                    If vName = "Slide Show 1" Then
                        vSlides &= "<li>" & GetProductInfo("Onsale.txt", vRow("ID"), "Category") & "</li>" & vbCrLf
                    Else
                        vSlides &= "<a href=""" & vRow("ID") & ".html""><img src=""" & DbText(vRow("Image")) & """ border=""0"" rel=""<h3>" & Replace(DbText(vRow("Name")), """", "'") & "</h3>""></a>" & vbCrLf
                    End If
                Next
                If vName = "Slide Show 1" Then
                    vAddOnFlash1 = "<div class=""anythingSlider""><div class=""wrapper""><ul>" & vbCrLf & vSlides & "</ul></div></div>" & vbCrLf
                Else
                    vAddOnFlash1 = "<div id=""gallery"">" & vbCrLf & vSlides & "<div class=""caption""><div class=""content""></div></div></div>" & vbCrLf
                End If
            End If
            If DbFlag(vAddOn("EnableMarquee")) Then
                vAddOnFlash2 = "<marquee direction=""" & LCase(DbText(vAddOn("MarqueeOption"))) & """>" & DbText(vAddOn("MarqueeText")) & "</marquee>" & vbCrLf
            End If
            OPBarAdd(1)
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-40:" & ex.Message)
        End Try
    End Sub
#End Region

#Region "Pages"
    ''' <summary>
    ''' Writes each page of ExPages (not the links) to its URL in its layout: the first page with its
    ''' products and slide show, the checkout page, the price list, the contact page with the chat
    ''' links; a web form between the WEB-START/END-FORM marks posts to send_mail.asp|php. One unit
    ''' per page.
    ''' </summary>
    Public Sub CreateSitePages()
        Try
            For Each vRow As DataRow In DemoStore6DataSet.ExPages.Select("Hyperlink = False Or Hyperlink Is Null", "Position")
                If vCancel Then Exit Sub
                If DbText(vRow("URL")) = "" Then Continue For
                ShowStatus("Creating site pages", "Criando páginas do site")
                LabelNames.Text = DbText(vRow("Name"))
                Dim vType As String = UCase(DbText(vRow("Type")))
                Dim vText As String = DbText(vRow("PageText"))
                Dim vHead As String = ""
                Select Case vType
                    Case "STARTUP"
                        vText &= vAddOnFlash1 & vOnSaleFirstPage & vFirstPageProducts & vNewProducts & vAddOnFlash2
                        vHead = AddJava("")
                    Case "CHECK"
                        vText &= vCheckOutInfo
                    Case "PRODUCTS"
                        If vProducts_Total > 0 Then vText &= GetListHead() & GetPriceList() & "</center></div>"
                    Case "CONTACT"
                        Dim vChats() As String = {"Msn", "MSN", "msnim:chat?contact=", "Aol", "AIM", "aim:goim?screenname=", "Goo", "Google Talk", "gtalk:chat?jid=", "Sky", "Skype", "skype:", "Yah", "Yahoo!", "ymsgr:sendim?"}
                        For i As Integer = 0 To vChats.Length - 1 Step 3
                            If ChatsBindingSource.Count > 0 AndAlso DbFlag(ChatsBindingSource.Current(vChats(i) & "Enable")) Then
                                vText &= "<p><a href=""" & vChats(i + 2) & DbText(ChatsBindingSource.Current(vChats(i) & "ID")) & """>" & vChats(i + 1) & " chat</a></p>" & vbCrLf
                            End If
                        Next
                End Select
                If InStr(vText, "<!--WEB-START-FORM-SCS-->") > 0 Then
                    vText = Replace(vText, "<!--WEB-START-FORM-SCS-->", "<form method=""post"" action=""" & If(DbText(AddOnBindingSource.Current("ScriptType")) = "PHP Script", "send_mail.php", "send_mail.asp") & """><input type=""hidden"" name=""scs_to"" value=""" & DbText(vRow("Email")) & """><input type=""hidden"" name=""scs_subject"" value=""" & DbText(vRow("Subject")) & """><input type=""hidden"" name=""scs_conf"" value=""" & DbText(vRow("ConfURL")) & """>")
                    vText = Replace(vText, "<!--WEB-END-FORM-SCS-->", "</form>")
                End If
                SavePage(DbText(vRow("URL")), DbText(vRow("LinkType")), DbText(vRow("Name")), vText, vType = "STARTUP", vHead)
                OPBarAdd(1)
            Next
            OPBarAdd(1)
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-41:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The price list rows under GetListHead: the chosen columns (item, name, regular and sale
    ''' price), by category with a count each when "category" / "total" are checked, and the number
    ''' of products at the end when "general total" is.
    ''' </summary>
    Private Function GetPriceList() As String
        Dim vFont As String = If(chkSmallFont.Checked, "<font face='Arial' size='1'>", "<font face='Arial' size='2'>")
        Dim vCurrency As String = General("CurrencyType")
        Dim vGroups As New List(Of DataRow())
        If chkCategory.Checked Then
            For Each vCategory As DataRow In DemoStore6DataSet.Category.Select("", "Position")
                vGroups.Add(DemoStore6DataSet.Products.Select("CatCtrl=" & vCategory("CatCtrl"), "Position"))
            Next
        Else
            vGroups.Add(DemoStore6DataSet.Products.Select("", "Position"))
        End If
        Dim vList As String = "<table border='0' width='100%' cellspacing='0' cellpadding='2'>" & vbCrLf
        Dim vTotal As Integer = 0
        For Each vGroup As DataRow() In vGroups
            If vGroup.Length = 0 Then Continue For
            If chkCategory.Checked Then vList &= "<tr><td colspan='6'><br><b>" & vFont & Replace(DbText(DemoStore6DataSet.Category.Select("CatCtrl=" & vGroup(0)("CatCtrl"))(0)("Category")), "_", " ") & "</font></b></td></tr>" & vbCrLf
            For Each vRow As DataRow In vGroup
                vList &= "<tr>"
                If chkItem.Checked Then vList &= "<td width='100'>" & vFont & DbText(vRow("ItemN")) & "</font></td>"
                If chkName.Checked Then vList &= "<td width='280'>" & vFont & "<a href='" & vRow("ID") & ".html'>" & DbText(vRow("Name")) & "</a></font></td>"
                If chkMsrp.Checked Then vList &= "<td width='80' align='right'>" & vFont & If(Val(JsNum(vRow("Sales Price"))) > 0, vCurrency & FormatNumber(Val(JsNum(vRow("Sales Price"))), 2), "") & "</font></td>"
                ' The sale price with its category's Change (%), as the product's own page shows it.
                Dim vPrice As Double = Val(JsNum(vRow("Special Price")))
                For Each vCategory As DataRow In DemoStore6DataSet.Category.Select("CatCtrl=" & Val(DbText(vRow("CatCtrl"))) & " And ChPrice > 0")
                    If DbText(vCategory("ChType")) = "Increase" Or DbText(vCategory("ChType")) = "Aumentar" Then vPrice += vPrice * vCategory("ChPrice")
                    If DbText(vCategory("ChType")) = "Decrease" Or DbText(vCategory("ChType")) = "Diminuir" Then vPrice -= vPrice * vCategory("ChPrice")
                Next
                If chkSales.Checked Then vList &= "<td width='80' align='right'>" & vFont & vCurrency & FormatNumber(vPrice, 2) & "</font></td>"
                vList &= "</tr>" & vbCrLf
            Next
            vTotal += vGroup.Length
            If chkCategory.Checked And chkTotal.Checked Then vList &= "<tr><td colspan='6' align='right'>" & vFont & "Total: " & vGroup.Length & "</font></td></tr>" & vbCrLf
        Next
        If chkGeneralTotal.Checked Then vList &= "<tr><td colspan='6' align='right'><br><b>" & vFont & "Total: " & vTotal & "</font></b></td></tr>" & vbCrLf
        Return vList & "</table>" & vbCrLf
    End Function

    ''' <summary>basket.html: the cart's items (vCartInfo) and the way to the checkout page, which waits for the minimum order.</summary>
    Public Sub CreateBasketPage()
        Try
            ShowStatus("Creating basket page", "Criando página do carrinho")
            Dim vCheckOut As String = "checkout.html"
            Dim vRows() As DataRow = DemoStore6DataSet.ExPages.Select("Type = 'CHECK'")
            If vRows.Length > 0 Then vCheckOut = DbText(vRows(0)("URL"))
            Dim vMinimum As String = JsNum(GeneralBindingSource.Current("MiniOrder"))
            vBasketInfo = "<h2>" & Txt("Shopping Cart", "Carrinho de Compras") & "</h2>" & vbCrLf & "<div class=""cart"">" & vCartInfo & "</div>" & vbCrLf & "<p><a href=""" & vCheckOut & """"
            If Val(vMinimum) > 0 Then vBasketInfo &= " onclick=""if (parent.total_price &lt; " & vMinimum & ") {alert('" & Txt("Minimum order: ", "Pedido mínimo: ") & vMinimum & "'); return false;}"""
            vBasketInfo &= ">" & Txt("Check Out", "Concluir Compra") & "</a></p>" & vbCrLf
            SavePage("basket.html", "", Txt("Shopping Cart", "Carrinho de Compras"), vBasketInfo, False)
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-42:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One page per category (more when it has over ItemsPerScreen products: name_2.html, …) in its
    ''' layout: picture, description, sub-categories, on-sale products, then the products in the style
    ''' template, one to a row for "Single Line", in the category's border and colours. One unit per
    ''' category.
    ''' </summary>
    Public Sub CreateCategoriesPages()
        Try
            Dim vPerPage As Integer = Val(General("ItemsPerScreen"))
            If vPerPage < 1 Then vPerPage = 1000
            For Each vCategory As DataRow In DemoStore6DataSet.Category.Select("", "Position")
                If vCancel Then Exit Sub
                Dim vCatCtrl As Integer = vCategory("CatCtrl")
                Dim vName As String = Replace(DbText(vCategory("Category")), "_", " ")
                ShowStatus("Creating categories pages", "Criando páginas das categorias")
                LabelNames.Text = vName
                Dim vTop As String = "<h1>" & vName & "</h1>" & vbCrLf
                Dim vImage As String = DbText(vCategory("LImage"))
                If vImage = "" Or vImage = "blank.gif" Then vImage = DbText(vCategory("Image"))
                If vImage <> "" And IO.File.Exists(vAppPath & "\Images\" & vImage) Then
                    IO.File.Copy(vAppPath & "\Images\" & vImage, vAppPath & "\Out\" & vImage, True)
                    vTop &= "<img src=""" & vImage & """ border=""0"" align=""left"">" & vbCrLf
                End If
                vTop &= If(DbText(vCategory("DescMain")) <> "", DbText(vCategory("DescMain")), DbText(vCategory("Description"))) & "<br clear=""all"">" & vbCrLf
                For Each vChild As DataRow In DemoStore6DataSet.Category.Select("TreeID=" & vCatCtrl & " And CatCtrl<>" & vCatCtrl, "Position")
                    vTop &= "<a class=""subcategory"" href=""" & CategoryFile(vChild) & """>" & Replace(DbText(vChild("Category")), "_", " ") & "</a> " & vbCrLf
                Next
                SetOnSaleCategory(vCatCtrl)
                ProductsBindingSource.RemoveFilter()
                vTop &= vOnSaleCategory
                Dim vIDs As List(Of Integer) = CategoryProducts(vCatCtrl)
                Dim vPages As Integer = Math.Max(1, (vIDs.Count + vPerPage - 1) \ vPerPage)
                Dim vStyle As String = "border:" & Val(DbText(vCategory("BorderSize"))) & "px solid " & If(DbText(vCategory("BorderColor")) <> "", DbText(vCategory("BorderColor")), "#c0c0c0") & ";"
                If DbText(vCategory("BgColor")) <> "" Then vStyle &= "background-color:" & DbText(vCategory("BgColor")) & ";"
                For vPage As Integer = 1 To vPages
                    Dim vNavigation As String = ""
                    For n As Integer = 1 To vPages
                        If vPages > 1 Then vNavigation &= If(n = vPage, "<b>" & n & "</b> ", "<a href=""" & Replace(CategoryFile(vCategory), ".html", If(n = 1, "", "_" & n) & ".html") & """>" & n & "</a> ")
                    Next
                    Dim vFirst As Integer = (vPage - 1) * vPerPage
                    Dim vGrid As String = ProductsGrid(vIDs.GetRange(vFirst, Math.Min(vPerPage, vIDs.Count - vFirst)), vProductStyle, If(DbText(vCategory("DisplayMode")) = "Single Line", 1, 0))
                    SavePage(Replace(CategoryFile(vCategory), ".html", If(vPage = 1, "", "_" & vPage) & ".html"), DbText(vCategory("Layout")), vName, vTop & "<div class=""category"" style=""" & vStyle & """>" & vGrid & "</div><p class=""pages"">" & vNavigation & "</p>", False)
                Next
                OPBarAdd(1)
            Next
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-43:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' index.html (and the same as index1.html): the frameset holding the cart (cart.js, the parent
    ''' every page calls), the toolbar frame unless disabled, and the content frame, which shows the
    ''' first page or the page named first in the address (index1.html?&lt;page&gt;&amp;1). Without
    ''' frames, index.html is the first page and index1.html goes on to the page named.
    ''' </summary>
    Public Sub CreateIndexPage()
        Try
            ShowStatus("Creating index page", "Criando página índice")
            If CreateType.SelectedIndex = 2 Then
                If IO.File.Exists(vAppPath & "\Out\" & vFirstHyperlink) Then IO.File.Copy(vAppPath & "\Out\" & vFirstHyperlink, vAppPath & "\Out\index.html", True)
                IO.File.WriteAllText(vAppPath & "\Out\index1.html", "<!DOCTYPE html>" & vbCrLf & "<html><head><meta charset=""utf-8""><script type=""text/javascript"">" & vbCrLf & _
                    "var vPage = location.search.substring(1).split('&')[0];" & vbCrLf & "location.replace(/\.html?$/.test(vPage) ? vPage : 'index.html');" & vbCrLf & _
                    "</script></head><body>" & vbCrLf & vHiddenHyperlink & "</body></html>" & vbCrLf)
                AddToSiteMap("index.html")
                AddToSiteMap("index1.html")
                Exit Sub
            End If
            Dim vHeight As Integer = Val(General("HightToolbar"))
            If vHeight < 10 Then vHeight = 40
            Dim vFrames As String = "<frameset rows=""*"">"
            Dim vToolbar As String = "<frame name=""toolbar"" src=""toolbar.html"" scrolling=""no"" noresize>" & vbCrLf
            Dim vMain As String = "<frame name=""main"" src=""" & vFirstHyperlink & """>" & vbCrLf
            If ckDisableToolbar.Checked Then
                vFrames &= vbCrLf & vMain
            ElseIf General("ToolbarPosition") = "Bottom" Then
                vFrames = "<frameset rows=""*," & vHeight & """ border=""0"" frameborder=""0"">" & vbCrLf & vMain & vToolbar
            Else
                vFrames = "<frameset rows=""" & vHeight & ",*"" border=""0"" frameborder=""0"">" & vbCrLf & vToolbar & vMain
            End If
            Dim vIndex As String = "<!DOCTYPE html>" & vbCrLf & "<html>" & vbCrLf & "<head>" & vbCrLf & "<meta charset=""utf-8"">" & vbCrLf & _
                "<title>" & General("CompanyName") & "</title>" & vbCrLf & vMetaTag & _
                "<script type=""text/javascript"" src=""cart.js""></script>" & vbCrLf & _
                "<script type=""text/javascript"">" & vbCrLf & _
                "window.onload = function () {" & vbCrLf & _
                "  var vPage = location.search.substring(1).split('&')[0];" & vbCrLf & _
                "  if (/\.html?$/.test(vPage)) frames['main'].location.replace(vPage);" & vbCrLf & _
                "};" & vbCrLf & "</script>" & vbCrLf & "</head>" & vbCrLf & vFrames & _
                "<noframes><body>" & vbCrLf & vHiddenHyperlink & "</body></noframes>" & vbCrLf & "</frameset>" & vbCrLf & "</html>" & vbCrLf
            IO.File.WriteAllText(vAppPath & "\Out\index.html", vIndex)
            IO.File.WriteAllText(vAppPath & "\Out\index1.html", vIndex)
            AddToSiteMap("index.html")
            AddToSiteMap("index1.html")
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-44:" & ex.Message)
        End Try
    End Sub

    ''' <summary>toolbar.html (none without frames): the TopLink pages and, when the shop has a cart, its items and total.</summary>
    Public Sub CreateToolbarPage()
        Try
            If ckDisableToolbar.Checked Or CreateType.SelectedIndex = 2 Then Exit Sub
            ShowStatus("Creating toolbar", "Criando barra de ferramentas")
            Dim vCart As String = ""
            If vCartInfo <> "" Then vCart = "<a href=""basket.html"">" & Txt("Cart", "Carrinho") & "</a> <script type=""text/javascript"">document.write('(' + parent.bill_ix + ') ' + parent.formatCurrency(parent.round_amount(parent.total_price)));</script>"
            IO.File.WriteAllText(vAppPath & "\Out\toolbar.html", "<!DOCTYPE html>" & vbCrLf & "<html><head><meta charset=""utf-8""><base target=""main""><link rel=""stylesheet"" type=""text/css"" href=""style.css""></head>" & vbCrLf & _
                "<body class=""toolbar""><table width=""100%""><tr><td>" & vPagesTollbarMenu & "</td><td align=""right"">" & vCart & "</td></tr></table></body></html>" & vbCrLf)
            AddToSiteMap("toolbar.html")
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-45:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' &lt;ID&gt;.html for every product: the extended style block with its related products tab, the
    ''' links to the previous and next products, and the script that lists it among the viewed
    ''' products, in its category's layout. One unit per product.
    ''' </summary>
    Public Sub CreateProductsPages()
        Try
            Dim vIDs As New List(Of Integer)
            For Each vRow As DataRow In DemoStore6DataSet.Products.Select("", "Position")
                vIDs.Add(vRow("ID"))
            Next
            For Each vID As Integer In vIDs
                If vCancel Then Exit Sub
                ShowStatus("Creating products pages", "Criando as páginas dos produtos")
                ' GetProductInfo reads the current product; the steps before leave the list moved or sorted.
                ProductsBindingSource.RemoveFilter()
                ProductsBindingSource.Sort = "Position"
                ProductsBindingSource.Position = ProductsBindingSource.Find("ID", vID)
                Dim vName As String = DbText(ProductsBindingSource.Current("Name"))
                Dim vCatCtrl As Integer = Val(DbText(ProductsBindingSource.Current("CatCtrl")))
                LabelNames.Text = vName
                Dim vPage As String = GetProductInfo(vProductExtStyle, vID, "Product")
                Dim vViewed As String = vSetViewedProducts
                Dim vRelated As String = GetRelatedProducts(vID)
                If vRelated <> "" Then
                    vPage = Replace(vPage, "VARI=TabRelated", "            <li><a href=""#"">" & vRelatedProducts & "</a></li>" & vbCrLf)
                    vPage = Replace(vPage, "VARI=Related", "        <div class=""simpleTabsContent"">" & vbCrLf & vRelated & vbCrLf & "        </div>" & vbCrLf)
                Else
                    vPage = Replace(vPage, "VARI=TabRelated", "")
                    vPage = Replace(vPage, "VARI=Related", "")
                End If
                vPage = Replace(vPage, "VARI=NextProduct", GetNextProductURL(vID, vCatCtrl))
                Dim vCategory() As DataRow = DemoStore6DataSet.Category.Select("CatCtrl=" & vCatCtrl)
                SavePage(vID & ".html", If(vCategory.Length > 0, DbText(vCategory(0)("Layout")), ""), vName, vPage, False, vViewed)
                OPBarAdd(1)
            Next
            OPBarAdd(1)
        Catch ex As Exception
            If Not vCancel Then MsgBox("Local-46:" & ex.Message)
        End Try
    End Sub
#End Region

#Region "Checkout parts"
    ''' <summary>
    ''' The range shipping table as the script function scs_range(subtotal): ranges end at Sh6..Sh10,
    ''' costs Sh0..Sh5, in money or, with ShRangeType 1, percent of the subtotal.
    ''' </summary>
    Public Function GetRangeTable() As String
        Dim vEnds As New List(Of String), vCosts As New List(Of String)
        For i As Integer = 6 To 10
            vEnds.Add(JsNum(ShippingBindingSource.Current("Sh" & i & "TableBox")))
        Next
        For i As Integer = 0 To 5
            vCosts.Add(JsNum(ShippingBindingSource.Current("Sh" & i & "TableBox")))
        Next
        Return "function scs_range(sub) {" & vbCrLf & "  var vEnd = new Array(" & String.Join(",", vEnds) & "), vCost = new Array(" & String.Join(",", vCosts) & "), i = 0;" & vbCrLf & _
            "  while (i < 5 && sub > vEnd[i]) i++;" & vbCrLf & "  return " & If(Val(DbText(ShippingBindingSource.Current("ShRangeType"))) = 0, "vCost[i]", "sub * vCost[i] / 100") & ";" & vbCrLf & "}" & vbCrLf
    End Function

    ''' <summary>
    ''' The checkout's location list (select vLocation) and, as script, the locations' three tax
    ''' rates (percent), their costs per shipping method with scs_ship(location, method, subtotal,
    ''' weight) for the shipping type (0 carrier: the cost; 1: cost per pound; 2: share of the
    ''' subtotal; 3: the range table), and each method's minimum, maximum and free-from amounts.
    ''' </summary>
    Public Sub GetLocationsTable(ByVal vTypeShipping As String)
        vTaxesTable = "var tax_rate = new Array();" & vbCrLf
        vShippMethod = "var ship_cost = new Array();" & vbCrLf
        vLocations = "<select name=""vLocation"" onchange=""Calculate(this.form)""><option value=""""></option>"
        Dim i As Integer = 0
        For Each vRow As DataRow In DemoStore6DataSet.Locations.Select("", "Position")
            vLocations &= "<option value=""" & i & """>" & DbText(vRow("Location")) & "</option>"
            vTaxesTable &= "tax_rate[" & i & "] = new Array(" & JsNum(vRow("Tax 1")) & "," & JsNum(vRow("Tax 2")) & "," & JsNum(vRow("Tax 3")) & ");" & vbCrLf
            vShippMethod &= "ship_cost[" & i & "] = new Array(" & JsNum(vRow("Met 1")) & "," & JsNum(vRow("Met 2")) & "," & JsNum(vRow("Met 3")) & "," & JsNum(vRow("Met 4")) & "," & JsNum(vRow("Met 5")) & ");" & vbCrLf
            i += 1
        Next
        vLocations &= "</select>"
        Dim vRule As String = "ship_cost[vLocation][vMethod]"
        If Val(vTypeShipping) = 1 Then vRule &= " * weight"
        If Val(vTypeShipping) = 2 Then vRule &= " * sub"
        If Val(vTypeShipping) = 3 Then vRule = "scs_range(sub)"
        vShippMethod &= "function scs_ship(vLocation, vMethod, sub, weight) { return " & vRule & "; }" & vbCrLf
        Dim vMin As New List(Of String), vMax As New List(Of String), vFree As New List(Of String)
        For m As Integer = 1 To 5
            vMin.Add(JsNum(ShippingBindingSource.Current("Min" & m & "Method")))
            vMax.Add(JsNum(ShippingBindingSource.Current("Max" & m & "Method")))
            vFree.Add(JsNum(ShippingBindingSource.Current("Free" & m & "Method")))
        Next
        vLimitMethod = "var ship_min = new Array(" & String.Join(",", vMin) & "), ship_max = new Array(" & String.Join(",", vMax) & "), ship_free = new Array(" & String.Join(",", vFree) & ");" & vbCrLf
    End Sub

    ''' <summary>The select Shipping_Method of the named methods (1 always, 2-5 when enabled); the same for every shipping type.</summary>
    Public Sub GetShippingMethodSelection(ByVal vTypeShipping As String)
        vShippMethodSelection = "<select name=""Shipping_Method"" onchange=""Calculate(this.form)""><option value=""""></option>"
        For m As Integer = 1 To 5
            Dim vName As String = DbText(ShippingBindingSource.Current("Method" & m & "Name"))
            If vName <> "" And (m = 1 OrElse DbFlag(ShippingBindingSource.Current("Enable" & m & "Method"))) Then
                vShippMethodSelection &= "<option value=""" & m & """>" & vName & "</option>"
            End If
        Next
        vShippMethodSelection &= "</select>"
    End Sub

    ''' <summary>
    ''' "A^B^" as the inside of an option list the caller wraps in &lt;option value=' … &lt;/option&gt;:
    ''' A'&gt;A&lt;/option&gt;&lt;option  value='B'&gt;B (the caller closes up the double space).
    ''' </summary>
    Public Function GetOptions(ByVal vList As String) As String
        Dim vItems As New List(Of String)
        For Each vItem As String In Split(vList, "^")
            If Trim(vItem) <> "" Then vItems.Add(Trim(vItem) & "'>" & Trim(vItem))
        Next
        Return String.Join("</option><option  value='", vItems)
    End Function
#End Region

#Region "Text, numbers and images"
    ''' <summary>The text a browser would show for the HTML: no tags, scripts or styles, entities decoded, spaces collapsed.</summary>
    Public Function GetHtmlBodyText(ByVal vHtml As String) As String
        Dim vText As String = System.Text.RegularExpressions.Regex.Replace(DbText(vHtml), "(?is)<(script|style)\b.*?</\1\s*>|<[^>]*>", " ")
        vText = System.Net.WebUtility.HtmlDecode(vText)
        Return Trim(System.Text.RegularExpressions.Regex.Replace(vText, "\s+", " "))
    End Function

    ''' <summary>
    ''' A number (a Double, or text from FormatNumber in any regional settings) as JavaScript writes
    ''' it: the last "." or "," is the decimal mark, other marks are grouping. "1.234,50" gives "1234.50".
    ''' </summary>
    Public Function FixNum(ByVal vNumber As String) As String
        vNumber = Trim(vNumber)
        Dim vMark As Integer = Math.Max(vNumber.LastIndexOf("."), vNumber.LastIndexOf(","))
        Dim vWhole As String = If(vMark < 0, vNumber, vNumber.Substring(0, vMark))
        vWhole = Replace(Replace(Replace(Replace(vWhole, ",", ""), ".", ""), " ", ""), "'", "")
        If vWhole = "" Or vWhole = "-" Then vWhole &= "0"
        If vMark < 0 Then Return vWhole
        Return vWhole & "." & vNumber.Substring(vMark + 1)
    End Function

    ''' <summary>
    ''' Saves PictureBox1's image (loaded by the caller) at the given size; the extension picks
    ''' the format, and only .jpg, .gif and .png are written.
    ''' </summary>
    Public Sub ResizeAndSaveImage(ByVal Extension As String, ByVal DestinationPath As String, ByVal ImageWidth As Integer, ByVal ImageHeight As Integer)
        Try
            'Create a bitmap and graphics object with the new sizes
            'to draw the new sized image
            Dim bmNewSize As New Bitmap(PictureBox1.Image)
            Dim demobmNewSize As Bitmap = New Bitmap(ImageWidth, ImageHeight)
            Dim grNewSize As Graphics = Graphics.FromImage(demobmNewSize)

            'Set graphics quality properties.
            grNewSize.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

            'Redraw the image onto the graphics object and dispose its resources
            grNewSize.DrawImage(bmNewSize, New Rectangle(0, 0, ImageWidth, _
            ImageHeight), New Rectangle(0, 0, bmNewSize.Width, bmNewSize.Height), GraphicsUnit.Pixel)
            grNewSize.Dispose()

            'Save the new image to file.
            'Just to end, dispose all objects in memory.
            Extension = LCase(Extension)
            If Extension = ".jpg" Then
                demobmNewSize.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Jpeg)
            ElseIf Extension = ".gif" Then
                demobmNewSize.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Gif)
            ElseIf Extension = ".png" Then
                demobmNewSize.Save(Replace(DestinationPath, "\", "/"), System.Drawing.Imaging.ImageFormat.Png)
            End If

            bmNewSize.Dispose()
            demobmNewSize.Dispose()
        Catch ex As Exception
            MsgBox("Local-9:" & ex.Message)
        End Try
    End Sub
#End Region

#Region "After the run and the menu style controls"
    ''' <summary>
    ''' What the "after creating" choice asks for: preview the site, upload the new or all files
    ''' through the FTP window (opened and connected first when it is not open), close the program,
    ''' or nothing.
    ''' </summary>
    Public Sub ExecuteAfter(ByVal sender As Object, ByVal e As System.EventArgs)
        If PrviewRadioButton.Checked Then
            ButtonPreview_Click(sender, e)
        ElseIf UploadNewRadioButton.Checked Or UploadAllRadioButton.Checked Then
            If Not vFTPFormLoaded Then
                FTPForm.MdiParent = MDIMain
                FTPForm.Show()
                FTPForm.GoConnect(sender, e)
            End If
            FTPForm.BringToFront()
            If UploadNewRadioButton.Checked Then
                FTPForm.GoModifyFiles(sender, e)
            Else
                FTPForm.GoAllFiles(sender, e)
            End If
        ElseIf CloseProgramRadioButton.Checked Then
            MDIMain.Close()
        End If
    End Sub

    ''' <summary>Shows the settings group of the chosen menu style.</summary>
    Private Sub StyleMenuComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StyleMenuComboBox.SelectedIndexChanged
        StyleGroup1.Visible = (StyleMenuComboBox.Text = "Standard Menu")
        StyleGroup2.Visible = (StyleMenuComboBox.Text = "Drop-Down Menu")
        StyleGroup3.Visible = (StyleMenuComboBox.Text = "Tree View Menu")
        StyleGroup4.Visible = (StyleMenuComboBox.Text = "Rollover Menu")
        StyleGroup5.Visible = (StyleMenuComboBox.Text = "Pulldown Menu")
    End Sub

    ''' <summary>These lists take no typing: the menu code reads their items' exact text.</summary>
    Private Sub MenuCombos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PulldownMenuColor.KeyPress, PulldownSpeed.KeyPress, RolloverFontSize.KeyPress, RolloverHeight.KeyPress, RolloverMenuColor.KeyPress, StandardFontSize.KeyPress, StandardHeight.KeyPress, StandardMenuColor.KeyPress, StyleMenuComboBox.KeyPress, TreeViewFontSize.KeyPress
        e.KeyChar = Chr(0)
    End Sub
#End Region

End Class
