' Builds the HTML for one product by loading a text template from the Source folder and replacing
' its VARI= placeholders with values from the current product row, the general settings row, the
' product's category row and, when set, its coupon and extra-image rows. While doing so it copies
' or resizes the product's image files into the Out folder and writes form-wide state such as
' vSetViewedProducts. The function relies on fields and controls shared across the partial Create
' class, so the binding sources must already point at the right general row before the call.
' GetProductVARI must run after the main placeholders are filled, because the g-prefixed values it
' leaves are read right after it.
Imports System.IO

Partial Public Class Create
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the filled template for the product, or an empty string when the template file is
    ''' missing, when vCancel stops a loop or when any step throws. vStyle is a template file name
    ''' under Source. vProID is used for the row lookup and the share links. vInfoType selects the
    ''' mode: "Product" builds a full page with share links and the viewed-products script,
    ''' "Related" builds a light entry that writes no image files, and "Related" or "Category" first
    ''' moves the product binding source to vProID.
    ''' </summary>
    Public Function GetProductInfo(ByVal vStyle As String, ByVal vProID As Integer, ByVal vInfoType As String) As String
        ' Setting the return value first means every early Exit Function and the outer Catch
        ' return an empty string.
        GetProductInfo = ""
        Dim vI, vTop, vInc, vStep As Integer
        Dim vAList As String
        Dim vBasketType, vJavaButt, vJavaCall As String
        Dim vCatCtrl As Integer
        Dim DisplayMode, vDisCat As String
        Dim vChPrice As Double
        Dim vDisActual, ImageCode, vTemPrice As String
        Dim vActCoupon As Boolean
        Dim vGroupCoup, vTempDesc, vDiscountCoup, vTxtCurrency, vExTxt As String
        Dim vShowItem As Boolean
        Dim vDescription, vDescShort, vDiscount As String
        Dim vActDiscount As Boolean
        Dim vCoupName, vDisType As String
        Dim vSiblings As Boolean
        Dim vProOptions, vDomainName As String
        Dim vEnableInventory, vPayOptions, vEnableRegular As Boolean
        Dim vValue As Integer
        Dim vImage, vImageControl As String
        Dim vImagesWidth As Integer
        ' ExtImageHigth and ExtImageWidth are strings. When no large image is measured they stay
        ' empty, and the large image tag then gets empty width and height attributes.
        Dim vItem, vJavaCode, vJavaPrice, vDescLong, vLImage, ExtImageHigth, ExtImageWidth, MaxQty, MinQty, vModel, vShortName As String
        Dim NoTax As Boolean
        Dim vNumItem, FImage, vOptions, vPayPal, vQty As String
        Dim vTempPrice, vSave As Double
        Dim vSelecType, vSendButtons, vImagesCode As String
        Dim vLineSingle As Boolean
        Dim vSpecialPrice As Double
        Dim SteQty, TechnicalSpecs, vTxtRegular, vTxtSale, vSaleText, vWeigth, vWeigthTxt, vFiName As String
        Dim vHBImage, vWImage, vHTable, vWBImage As Integer
        Dim tmpExt As String
        Dim vTempEx1, vTempEx2 As Integer
        Dim ExImagesID, ExImageName, ExImageFile As String

        Try
            ' AuxRichText is the working buffer for the template, and every placeholder
            ' replacement below edits its Text in place.
            AuxRichText.Text = ""
            ' Without the template nothing can be filled, so the user gets a message in Portuguese
            ' or English, depending on vLanguage, and the function returns empty.
            If Not System.IO.File.Exists(vAppPath & "\Source\" & vStyle) Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Arquivo """ & vAppPath & "\Source\" & vStyle & """ Não Encontrado")
                Else
                    MsgBox("File """ & vAppPath & "\Source\" & vStyle & """ Not Found")
                End If
                Exit Function
            End If

            ' The template is read as plain text so that the placeholders survive as literal
            ' strings for Replace.
            AuxRichText.LoadFile(vAppPath & "\Source\" & vStyle, RichTextBoxStreamType.PlainText)

            'Se limpian todas las variables para este producto
            vValue = 0
            ' Every product field is reset here so that a NULL column gives a blank or zero value.
            vCatCtrl = 0
            vItem = ""
            vImage = ""
            vLImage = ""
            vModel = ""
            vDescription = ""
            vDescLong = ""
            TechnicalSpecs = ""
            vShowItem = False
            vTxtRegular = ""
            vTempPrice = 0
            vSaleText = ""
            vSave = 0
            vTxtSale = ""
            vTxtCurrency = ""
            vSpecialPrice = 0
            vQty = ""
            vOptions = ""
            vJavaButt = ""
            vJavaCall = ""
            vJavaCode = ""
            vJavaPrice = ""
            vWeigth = ""
            vDiscount = ""
            NoTax = False
            vPayPal = ""
            vImagesWidth = 0
            vImageControl = ""
            MinQty = ""
            MaxQty = ""
            SteQty = ""
            vPayOptions = False
            vBasketType = ""
            vProOptions = ""
            vActDiscount = False
            vActCoupon = False
            vDiscountCoup = ""
            vGroupCoup = ""
            vDisType = ""
            vCoupName = ""
            vLineSingle = False
            DisplayMode = ""
            vDisCat = ""
            vSiblings = False
            ExtImageWidth = ""
            ExtImageHigth = ""
            vDisActual = ""
            vChPrice = 0
            vShortName = ""
            vDescShort = ""
            vEnableInventory = False
            vSelecType = ""
            vEnableRegular = False
            vDomainName = ""

            'Send to Friend
            Dim vSendToFriend As String

            Dim vNoDisplay, vShowAfter As String

            ' Only Related and Category calls reposition the source. For a Product call the
            ' caller's current row is used as it stands, whatever vProID holds.
            If vInfoType = "Related" Or vInfoType = "Category" Then
                ProductsBindingSource.Position = ProductsBindingSource.Find("ID", vProID)
                ProductsBindingSource.Position = ProductsBindingSource.Find("ID", vProID)
            End If

            ' Each column is copied only when it is not DBNull, so NULL columns keep the defaults
            ' set above.
            If Not IsDBNull(ProductsBindingSource.Current("ID")) Then vValue = ProductsBindingSource.Current("ID")
            If Not IsDBNull(ProductsBindingSource.Current("ItemN")) Then vItem = ProductsBindingSource.Current("ItemN")
            If Not IsDBNull(ProductsBindingSource.Current("CatCtrl")) Then vCatCtrl = ProductsBindingSource.Current("CatCtrl")
            If Not IsDBNull(ProductsBindingSource.Current("Image")) Then vImage = ProductsBindingSource.Current("Image")
            If Not IsDBNull(ProductsBindingSource.Current("LImage")) Then vLImage = ProductsBindingSource.Current("LImage")
            ' When no large image is set, or it is blank.gif, the small image is used as the large
            ' one.
            If Trim(vLImage) = "" Or Trim(vLImage) = "blank.gif" Then vLImage = vImage
            If Not IsDBNull(ProductsBindingSource.Current("Name")) Then vModel = ProductsBindingSource.Current("Name")
            If Not IsDBNull(ProductsBindingSource.Current("Description")) Then vDescription = ProductsBindingSource.Current("Description")
            If Not IsDBNull(ProductsBindingSource.Current("LDescription")) Then vDescLong = ProductsBindingSource.Current("LDescription")
            If Not IsDBNull(ProductsBindingSource.Current("TechnicalSpecs")) Then TechnicalSpecs = ProductsBindingSource.Current("TechnicalSpecs")

            ' Specs whose HTML has no body text are cleared, so the Technical Specs tab further
            ' down is left out.
            If GetHtmlBodyText(TechnicalSpecs) = "" Then
                TechnicalSpecs = ""
            End If

            ' A description is cleared only when it has no body text and is under 20 characters
            ' once trimmed. The long description falls back to the short one under the same test.
            If GetHtmlBodyText(vDescription) = "" And Len(Trim(vDescription)) < 20 Then
                vDescription = ""
            End If

            If GetHtmlBodyText(vDescLong) = "" And Len(Trim(vDescLong)) < 20 Then
                vDescLong = vDescription
            End If

            vNoDisplay = vDescription

            ' For related entries the description becomes plain text cut to 200 characters, with
            ' "..." added when longer. A body of 250 characters gives its first 200 characters
            ' followed by "...".
            If vInfoType = "Related" Then
                vNoDisplay = GetHtmlBodyText(vDescription)
                vDescription = Mid(vNoDisplay, 1, 200)
                If Len(vNoDisplay) > 200 Then
                    vDescription = vDescription & "..."
                End If
            End If

            ' The short name is the first 23 characters of the name with line breaks turned into
            ' spaces, linked to the product page "<ID>.html".
            vShortName = Replace(Mid(vModel, 1, 23), vbCrLf, " ")
            vShortName = "* <a href=""" & vValue & ".html"">" & vShortName & "</a>..."

            ' The short description is the first 50 characters of the plain body text, linked the
            ' same way. Both links feed the viewed-products cookie and the ShortName and DescShort
            ' placeholders.
            vNoDisplay = GetHtmlBodyText(vDescription)

            vDescShort = Replace(Mid(vNoDisplay, 1, 50), vbCrLf, " ")
            vDescShort = "* <a href=""" & vValue & ".html"">" & vDescShort & "...</a>"

            If Not IsDBNull(ProductsBindingSource.Current("Customize")) Then vShowItem = ProductsBindingSource.Current("Customize")
            If Not IsDBNull(ProductsBindingSource.Current("txtRegular")) Then vTxtRegular = ProductsBindingSource.Current("txtRegular")
            ' The MinQty, MaxQty and SteQty strings later feed Integer loop bounds. Text that
            ' cannot convert there throws into the outer Catch.
            If Not IsDBNull(ProductsBindingSource.Current("Sales Price")) Then vTempPrice = ProductsBindingSource.Current("Sales Price")
            If Not IsDBNull(ProductsBindingSource.Current("txtSales")) Then vTxtSale = ProductsBindingSource.Current("txtSales")
            If Not IsDBNull(ProductsBindingSource.Current("Special Price")) Then vSpecialPrice = ProductsBindingSource.Current("Special Price")
            If Not IsDBNull(ProductsBindingSource.Current("MinQty")) Then MinQty = ProductsBindingSource.Current("MinQty")
            If Not IsDBNull(ProductsBindingSource.Current("MaxQty")) Then MaxQty = ProductsBindingSource.Current("MaxQty")
            If Not IsDBNull(ProductsBindingSource.Current("SteQty")) Then SteQty = ProductsBindingSource.Current("SteQty")
            If Not IsDBNull(ProductsBindingSource.Current("DisplayOptType")) Then vProOptions = ProductsBindingSource.Current("DisplayOptType")
            If Not IsDBNull(ProductsBindingSource.Current("Weigth")) Then vWeigth = ProductsBindingSource.Current("Weigth")
            If Not IsDBNull(ProductsBindingSource.Current("DiscountGroup")) Then vDisType = ProductsBindingSource.Current("DiscountGroup")
            If Not IsDBNull(ProductsBindingSource.Current("CouponGroup")) Then vDiscountCoup = ProductsBindingSource.Current("CouponGroup")
            ' "No Discount" is treated as "No Coupon" so that the coupon test below sees the
            ' product as having no coupon.
            If vDiscountCoup = "No Discount" Then vDiscountCoup = "No Coupon"
            If Not IsDBNull(ProductsBindingSource.Current("NoTax")) Then NoTax = ProductsBindingSource.Current("NoTax")
            If Not IsDBNull(ProductsBindingSource.Current("DisplayItemN")) Then vSiblings = ProductsBindingSource.Current("DisplayItemN")
            If Not IsDBNull(ProductsBindingSource.Current("EnableRegular")) Then vEnableRegular = ProductsBindingSource.Current("EnableRegular")

            ' A positive regular price is raised to the special price when it is lower, so the
            ' saving starts at zero or more. Regular 50 and special 80 give regular 80.
            If vTempPrice > 0 Then
                If Val(vTempPrice) < Val(vSpecialPrice) Then
                    vTempPrice = vSpecialPrice
                End If
            End If

            ' Currency, image sizing, payment, basket, discount, coupon, layout, inventory and
            ' domain settings come from the current row of the general binding source.
            If Not IsDBNull(GeneralBindingSource.Current("CurrencyType")) Then vTxtCurrency = GeneralBindingSource.Current("CurrencyType")
            If Not IsDBNull(GeneralBindingSource.Current("ImagesWidth")) Then vImagesWidth = GeneralBindingSource.Current("ImagesWidth")
            If Not IsDBNull(GeneralBindingSource.Current("ImageControl")) Then vImageControl = GeneralBindingSource.Current("ImageControl")
            If Not IsDBNull(GeneralBindingSource.Current("EnablePayOptions")) Then vPayOptions = GeneralBindingSource.Current("EnablePayOptions")
            If Not IsDBNull(GeneralBindingSource.Current("BasketType")) Then vBasketType = GeneralBindingSource.Current("BasketType")

            If Not IsDBNull(GeneralBindingSource.Current("Discount")) Then vActDiscount = GeneralBindingSource.Current("Discount")
            If Not IsDBNull(GeneralBindingSource.Current("Coupon")) Then vActCoupon = GeneralBindingSource.Current("Coupon")
            If Not IsDBNull(GeneralBindingSource.Current("SingleLine")) Then vLineSingle = GeneralBindingSource.Current("SingleLine")
            If Not IsDBNull(GeneralBindingSource.Current("EnableInventory")) Then vEnableInventory = GeneralBindingSource.Current("EnableInventory")
            If Not IsDBNull(GeneralBindingSource.Current("DomainName")) Then vDomainName = GeneralBindingSource.Current("DomainName")

            ' The category row matching the product's CatCtrl gives the category name, its coupon
            ' and discount groups, its display mode and its price change.
            CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", vCatCtrl)
            If Not IsDBNull(CategoryBindingSource.Current("Category")) Then vDisCat = CategoryBindingSource.Current("Category")
            If Not IsDBNull(CategoryBindingSource.Current("CouponGroup")) Then vGroupCoup = CategoryBindingSource.Current("CouponGroup")
            If Not IsDBNull(CategoryBindingSource.Current("DiscountGroup")) Then vCoupName = CategoryBindingSource.Current("DiscountGroup")
            If Not IsDBNull(CategoryBindingSource.Current("DisplayMode")) Then DisplayMode = CategoryBindingSource.Current("DisplayMode")
            If Not IsDBNull(CategoryBindingSource.Current("ChType")) Then vDisActual = CategoryBindingSource.Current("ChType")
            If Not IsDBNull(CategoryBindingSource.Current("ChPrice")) Then vChPrice = CategoryBindingSource.Current("ChPrice")
            ' The category price change is a fraction of the special price, in English or
            ' Portuguese wording. Special 80 with ChPrice 0.1 becomes 88 on "Increase" and 72 on
            ' "Decrease". Because the regular price was compared before this step, the saving can
            ' still change sign here.
            If vChPrice > 0 Then
                If vDisActual = "Increase" Or vDisActual = "Aumentar" Then
                    vSpecialPrice = vSpecialPrice + (vSpecialPrice * vChPrice)
                ElseIf vDisActual = "Decrease" Or vDisActual = "Diminuir" Then
                    vSpecialPrice = vSpecialPrice - (vSpecialPrice * vChPrice)
                End If
            End If

            ' The saving is regular minus adjusted special, rounded to two places. Regular 100 and
            ' special 80 give 20.
            vSave = FormatNumber(vTempPrice - vSpecialPrice, 2)

            ImageCode = ""
            vImagesCode = ""
            FImage = ""

            'Hay que verificar si la imagen existe sino no se envia nada a la hora de
            'sacar una etiqueta <img
            If System.IO.File.Exists(vAppPath & "\Images\" & vImage) Then

                ' Note the naming: vWImage receives the image height and vHTable the width, and
                ' later tags use vHTable as width and vWImage as height.
                vWImage = 0
                vHTable = 0
                Try

                    ' The picture box is used to measure the image. DoEvents lets the form process
                    ' messages while the image is loaded.
                    PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & vImage)
                    Application.DoEvents()
                    vWImage = PictureBox1.Image.Height
                    vHTable = PictureBox1.Image.Width
                    tmpExt = Path.GetExtension(vAppPath & "\Images\" & vImage)

                    ' Resizing happens only when ImageControl is "2" and the image is wider than
                    ' the configured width, and the height keeps the ratio. A 600x400 image with a
                    ' limit of 150 gives width 150 and height 150*400/600 = 100. Related entries
                    ' only compute sizes and write no files.
                    If vImageControl = "2" And vImagesWidth < vHTable Then
                        vWImage = Val(FormatNumber(vImagesWidth * vWImage / vHTable, 0, , , TriState.False))
                        vHTable = vImagesWidth
                        If vInfoType <> "Related" Then
                            ResizeAndSaveImage(tmpExt, vAppPath & "\Out\" & vImage, Val(vHTable), Val(vWImage))
                        End If
                    ElseIf vInfoType <> "Related" Then
                        System.IO.File.Copy(vAppPath & "\Images\" & vImage, vAppPath & "\Out\" & vImage, True)
                    End If
                Catch ex As Exception
                    ' A picture that cannot be read gives its tags no size, and the thumbnails
                    ' below read a blank 1x1 picture, not the one the last product left.
                    PictureBox1.Image = New Bitmap(1, 1)
                    If vInfoType <> "Related" Then
                        System.IO.File.Copy(vAppPath & "\Images\" & vImage, vAppPath & "\Out\" & vImage, True)
                    End If
                End Try

                vFiName = ""
                ' Related entries show a thumbnail 60 pixels wide. A 600x400 picture gives a
                ' height of 60*400/600 = 40. Zero sizes are raised to 1 first so that the division
                ' cannot be by zero.
                If vInfoType = "Related" Then
                    vFiName = vImage
                    vWBImage = PictureBox1.Image.Width
                    vHBImage = PictureBox1.Image.Height
                    vFiName = vImage
                    If vWBImage = 0 Then vWBImage = 1
                    If vHBImage = 0 Then vHBImage = 1
                    vHBImage = (60 * vHBImage / vWBImage)
                    vWBImage = 60

                    ImageCode = "<a href='" & vValue & ".html'><img border='0' src='" & Trim(vFiName) & "' width='" & vWBImage & "'height='" & vHBImage & "'></a>"
                Else
                    ' For other modes, size attributes are written only when both measured sizes
                    ' are non-zero. When the load fails they stay at 0, so the tag carries no
                    ' size.
                    If Val(vHTable) = 0 Or Val(vWImage) = 0 Then
                        ImageCode = "<a href='" & vValue & ".html'><img border='0' src='" & Trim(vImage) & "'></a>"
                    Else
                        ImageCode = "<a href='" & vValue & ".html'><img border='0' src='" & Trim(vImage) & "' width='" & vHTable & "' height='" & vWImage & "'></a>"
                    End If
                End If

                ' vImagesCode is a separate 60-pixel thumbnail, always built when the file exists,
                ' and is used only inside the viewed-products cookie below.
                vFiName = vImage
                vWBImage = PictureBox1.Image.Width
                vHBImage = PictureBox1.Image.Height
                vFiName = vImage
                If vWBImage = 0 Then vWBImage = 1
                If vHBImage = 0 Then vHBImage = 1
                vHBImage = (60 * vHBImage / vWBImage)
                vWBImage = 60

                vImagesCode = "<a href='" & vValue & ".html'><img border='0' src='" & Trim(vFiName) & "'width='" & vWBImage & "'height='" & vHBImage & "'></a>"

                ' FImage is the same picture scaled to 90 pixels wide. A 600x400 image gives
                ' 90x60.
                vFiName = vImage
                vWBImage = PictureBox1.Image.Width
                vHBImage = PictureBox1.Image.Height
                vFiName = vImage
                If vWBImage = 0 Then vWBImage = 1
                If vHBImage = 0 Then vHBImage = 1
                vHBImage = (90 * vHBImage / vWBImage)
                vWBImage = 90

                FImage = "<img src='" & vFiName & "' width='" & vWBImage & "' height='" & vHBImage & "' border='0'>"
            Else
                ' When the image file is missing, the link is still written without a size, and
                ' FImage and vImagesCode stay empty.
                ImageCode = "<a href='" & vValue & ".html'><img border='0' src='" & Trim(vImage) & "'></a>"
                FImage = ""
            End If

            ' Only the two extended styles use a separate large image. It is limited to 350 pixels
            ' wide and keeps its ratio: 700x500 becomes 350x250. The measured or resized size goes
            ' into ExtImageWidth and ExtImageHigth for the large image tag.
            If vProductExtStyle = "StyleEx_a.txt" Or vProductExtStyle = "StyleEx_b.txt" Then
                If vInfoType <> "Related" Then
                    If System.IO.File.Exists(vAppPath & "\Images\" & vLImage) Then

                        'RESIZE IMAGE 350 PX
                        Try
                            PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & vLImage)
                            Application.DoEvents()
                            vTempEx1 = PictureBox1.Image.Height
                            vTempEx2 = PictureBox1.Image.Width
                            tmpExt = Path.GetExtension(vAppPath & "\Images\" & vLImage)
                            ExtImageWidth = vTempEx2
                            ExtImageHigth = vTempEx1
                            ' vImagesWidth is reused here as the 350-pixel limit. The general
                            ' setting is not read again after this point.
                            vImagesWidth = 350
                            If vImagesWidth < vTempEx2 Then
                                vTempEx1 = Val(FormatNumber(vImagesWidth * vTempEx1 / vTempEx2, 0, , , TriState.False))
                                vTempEx2 = vImagesWidth
                                ResizeAndSaveImage(tmpExt, vAppPath & "\Out\" & vLImage, Val(vTempEx2), Val(vTempEx1))

                                ExtImageWidth = vTempEx2
                                ExtImageHigth = vTempEx1
                            Else
                                System.IO.File.Copy(vAppPath & "\Images\" & vLImage, vAppPath & "\Out\" & vLImage, True)
                            End If

                        Catch ex As Exception
                            ' A large image that cannot be loaded is still copied unchanged to
                            ' Out, and its tag size stays whatever was stored before the failure.
                            System.IO.File.Copy(vAppPath & "\Images\" & vLImage, vAppPath & "\Out\" & vLImage, True)
                        End Try
                    End If
                End If
            End If

            vExTxt = ""
            vTemPrice = ""
            vTempDesc = ""

            ' The coupon box appears only when coupons are enabled and the product or its category
            ' names a coupon other than "No Coupon".
            If vActCoupon And ((Trim(vDiscountCoup) <> "" And Trim(vDiscountCoup) <> "No Coupon") Or _
                (Trim(vGroupCoup) <> "" And Trim(vGroupCoup) <> "No Coupon")) Then
                ' The product's coupon filter is set after the category's, so when both exist the
                ' product's coupon wins. Single quotes are doubled so the ID is a valid filter
                ' literal.
                If Trim(vGroupCoup) <> "No Coupon" And Trim(vGroupCoup) <> "" Then DiscountsBindingSource.Filter = "ID='" & Replace(vGroupCoup, "'", "''") & "'"
                If Trim(vDiscountCoup) <> "No Coupon" And Trim(vDiscountCoup) <> "" Then DiscountsBindingSource.Filter = "ID='" & Replace(vDiscountCoup, "'", "''") & "'"
                DiscountsBindingSource.MoveFirst()
                ' The coupon name comes from the first filtered row, or stays empty when no row
                ' matches. The filter is then removed so the discounts list is whole again.
                If DiscountsBindingSource.Count > 0 Then
                    If Not IsDBNull(DiscountsBindingSource.Current("Name")) Then
                        vTempDesc = DiscountsBindingSource.Current("Name")
                    End If
                Else
                    vTempDesc = ""
                End If
                DiscountsBindingSource.RemoveFilter()
                vTemPrice = "<table cellSpacing=""0"" cellPadding=""0"" border=""0""><tr vAlign=""top"" align=""middle"">"
                vTemPrice = vTemPrice & "<td vAlign=""top"" align=""left""><table cellSpacing=""0"" cellPadding=""0"" border=""0"">"
                vTemPrice = vTemPrice & "<tr><td vAlign=""top"" align=""left""><img border=""0"" src=""cut-price.gif""></td>"
                vTemPrice = vTemPrice & "</tr><tr><td style=""PADDING-LEFT: 21px""><table style=""BORDER-RIGHT: #808080 1px dashed; BORDER-TOP: 0px; BORDER-LEFT: #808080 1px dashed; BORDER-BOTTOM: #808080 1px dashed"" cellSpacing=""0"" cellPadding=""0"" width=""100%"">"
                vTemPrice = vTemPrice & "<tr><td width=""170"" vAlign=""top"" align=""right"">"
                ' The coupon field is named C1, and its button calls Price<ID>(frm<ID>), which
                ' matches the form id written for VARI=ID below.
                vTemPrice = vTemPrice & "<table border=""0"" cellspacing=""3"" cellpadding=""0""><tr><td><font style=""font-size: 10pt; font-family: Arial; color: #000000; font-weight: normal"">" & vTempDesc & "</font><br><input type=""text"" name=""C1"" size=""16""> <input type=""button"" value=""" & vApply & """ onclick=""Price" & vValue & "(frm" & vValue & ")""></td></tr></table>"
                vTemPrice = vTemPrice & "</td></tr></table></td></tr></table></td></tr></table>"

            End If

            ' When Customize is set, a free-text box named T1 is placed before the coupon box.
            If vShowItem Then
                vExTxt = "<textarea name='T1' rows='3' cols='30'></textarea><br>" & vTemPrice
            Else
                vExTxt = vTemPrice
            End If

            ' CreateType index 1 drops both the customize box and the coupon box.
            If CreateType.SelectedIndex = 1 Then vExTxt = ""

            ' The quantity stays a fixed "1" unless payment options are on or the basket type is
            ' not "2".
            vQty = "1"

            If vPayOptions Or vBasketType <> "2" Then
                vInc = MinQty
                vTop = MaxQty
                vStep = SteQty
                vAList = ""

                ' The dropdown runs from MinQty to MaxQty in steps of SteQty. Min 1, max 5 and
                ' step 2 give options 1, 3 and 5. A cancel flag exits with an empty result.
                For vI = vInc To vTop Step vStep
                    vAList = vAList & "<option value='" & vI & "'>" & vI & "</option>" & vbCrLf
                    If vCancel Then Exit Function
                Next
                vQty = "<select name='quantity' size='1'>" & vAList & "</select>"
            End If

            ' With the category-name box checked, the category (underscores shown as spaces) is
            ' put in front of the name unless the name already contains it. Category
            ' "Garden_Tools" and name "Rake" give "Garden Tools - Rake".
            If ckCategoryName.Checked And InStr(1, LCase(Trim(vModel)), LCase(Trim(Replace(vDisCat, "_", " ")))) = 0 Then
                vModel = Trim(Replace(vDisCat, "_", " ")) & " - " & vModel
            End If
            ' When DisplayItemN is set, the item number is put in front of the name, as in "(A12)
            ' Rake".
            If vSiblings Then
                vModel = "(" & vItem & ") " & vModel
            End If

            ' Extended templates without a SocialNetwork placeholder get one inserted before
            ' VARI=Customize or VARI=NextProduct. This must happen before those placeholders are
            ' replaced so that the inserted copy is filled too.
            If InStr(1, AuxRichText.Text, "VARI=SocialNetwork") = 0 Then
                If vProductExtStyle = "StyleEx_a.txt" Then
                    AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Customize", "VARI=SocialNetwork <br> VARI=Customize")
                End If
                If vProductExtStyle = "StyleEx_b.txt" Then
                    AuxRichText.Text = Replace(AuxRichText.Text, "VARI=NextProduct", "VARI=SocialNetwork <br> VARI=NextProduct")
                End If
            End If

            vSendToFriend = vSocialNetwork

            ' The share text gets the product page under vDomainName. For CreateType index 2, or
            ' when payment options are off with basket type "2", TotalURL is also that page.
            ' Otherwise TotalURL goes through index1.html with the page as its query, as in
            ' "index1.html?42.html&1".
            If CreateType.SelectedIndex = 2 Or (Not vPayOptions And vBasketType = "2") Then
                vSendToFriend = Replace(vSendToFriend, "VARI=URL", vDomainName & vProID & ".html")
                vSendToFriend = Replace(vSendToFriend, "VARI=TotalURL", vDomainName & vProID & ".html")
            Else
                vSendToFriend = Replace(vSendToFriend, "VARI=URL", vDomainName & vProID & ".html")
                vSendToFriend = Replace(vSendToFriend, "VARI=TotalURL", vDomainName & "index1.html?" & vProID & ".html&1")
            End If
            ' Double quotes in the page name become apostrophes so they cannot end an attribute in
            ' the share markup.
            vSendToFriend = Replace(vSendToFriend, "VARI=PageName", Replace(vModel, """", "'"))

            ' Only full product pages keep the share block. Other modes remove the placeholder.
            If vInfoType = "Product" Then
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=SocialNetwork", vSendToFriend)
            Else
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=SocialNetwork", "")
            End If

            ' The form id is "frm" plus the product ID, the same name the coupon button passes to
            ' its price function.
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=ID", "frm" & vValue)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Image", ImageCode)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Name", vModel)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Description", vDescription)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Customize", vExTxt)

            ' With no regular price, or with regular prices disabled, the four regular-price
            ' placeholders become a 2x1 spacer image so the layout keeps its cells.
            If vTempPrice <= 0 Or vEnableRegular = False Then
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=txtRegular", "<img border=""0"" src=""spac.gif"" width=""2"" height=""1"">")
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=RegularPrice", "<img border=""0"" src=""spac.gif"" width=""2"" height=""1"">")
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=txtSave", "<img border=""0"" src=""spac.gif"" width=""2"" height=""1"">")
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Save", "<img border=""0"" src=""spac.gif"" width=""2"" height=""1"">")
            Else
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=txtRegular", vTxtRegular)
                ' Regular price and saving carry the currency prefix and two decimals. The special
                ' price below is written without a prefix, and the currency has its own
                ' placeholder.
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=RegularPrice", vTxtCurrency & FormatNumber(vTempPrice, 2))
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=txtSave", vSaveTEXT)
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Save", vTxtCurrency & FormatNumber(vSave, 2))
            End If
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=txtSale", vTxtSale)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Currency", vTxtCurrency)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=SpecialPrice", FormatNumber(vSpecialPrice, 2))
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Quantity", vQty)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=OnSaleLink", vValue & ".html")
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=FImage", FImage)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=ShortName", vShortName)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=DescShort", vDescShort)

            ' Without payment options, and unless the basket type is 3, template text of the form
            ' type=\"button\" is switched to hidden, matching it as it is written with backslash
            ' escapes in the template.
            If vPayOptions = False And Val(vBasketType) <> 3 Then
                AuxRichText.Text = Replace(AuxRichText.Text, "type=\""button\""", "type=\""hidden\""")
            End If

            ' The print and send-to-friend links replace VARI=SendToFriend in every mode.
            vSendButtons = "<a style=""text-decoration: none; font-family: Arial; font-size: 9pt"" href=""javascript:print();"">&nbsp;</a><a href=""javascript:print();""><img border=""0"" src=""smallprinter.gif"" width=""23"" height=""14""></a><a style=""text-decoration: none; font-family: Arial; font-size: 9pt"" href=""javascript:print();"">Print</a>&nbsp;&nbsp;" & vbCrLf & _
            "<a href=""javascript:NavTo('mailto:&subject=I am sending you this link I found...&body='+ ' ' + location.href);""><img border=""0"" src=""smallenvelope.gif"" width=""22"" height=""12""></a><a style=""text-decoration: none; font-family: Arial; font-size: 9pt"" href=""javascript:NavTo('mailto:&subject=I am sending you this link I found...&body='+ ' ' + location.href);"">Send to a friend</a>" & vbCrLf


            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=SendToFriend", vSendButtons)


            ' On product pages, a script is stored in vSetViewedProducts. It reads the
            ' ViewedProducts cookie and, unless the short-name link already appears in it, puts
            ' this product's snippet in front and saves the cookie for 30 days. Double quotes in
            ' the snippet are turned into apostrophes so it fits inside a JavaScript string.
            If vInfoType = "Product" Then
                vSetViewedProducts = "<script type=""text/javascript"">" & vbCrLf & "function getCookie(c_name)" & vbCrLf & "{" & vbCrLf & "if (document.cookie.length>0)" & vbCrLf & "  {" & vbCrLf & "  c_start=document.cookie.indexOf(c_name + ""="");" & vbCrLf & "  if (c_start!=-1)" & vbCrLf & "    {" & vbCrLf & "    c_start=c_start + c_name.length+1;" & vbCrLf & "    c_end=document.cookie.indexOf("";"",c_start);" & vbCrLf & "    if (c_end==-1) c_end=document.cookie.length;" & vbCrLf & "    return unescape(document.cookie.substring(c_start,c_end));" & vbCrLf & "    }" & vbCrLf & "  }" & vbCrLf & "return """";" & vbCrLf & "}" & vbCrLf & "function setCookie(c_name,value,expiredays)" & vbCrLf & "{" & vbCrLf & "var exdate=new Date();" & vbCrLf & "exdate.setDate(exdate.getDate()+expiredays);" & vbCrLf & "document.cookie=c_name+ ""="" +escape(value)+" & vbCrLf & "((expiredays==null) ? """" : "";expires=""+exdate.toGMTString());" & vbCrLf & "}" & vbCrLf & "var CookieList = getCookie(""ViewedProducts"");" & vbCrLf & "if (CookieList.indexOf(""" & Replace(vShortName, """", "'") & """) == -1){" & vbCrLf & "setCookie(""ViewedProducts"",""" & Replace("<div align='center'><table border='0' width='98%' id='table2' cellspacing='4'><tr><td colspan='2'><strong><font face='Verdana' size='1' color='#0080C0'>" & vShortName & "</font></strong></td></tr><tr><td>" & vImagesCode & "</td><td width='100%'><font face='Arial' size='1' style='font-size: 11px;'>" & vDescShort & "</font></td></tr></table><table border='0' cellspacing='0' cellpadding='0' width='98%'><tr><td bgcolor='#C0C0C0'><img border='0' src='spac.gif' width='90%' height='1'></td></tr></table></div>", """", "'") & """+CookieList,30);" & vbCrLf & "}" & vbCrLf & "</script>" & vbCrLf
            End If

            Dim vTempTD As String
            vTempTD = ""

            ' A Technical Specs tab and its content panel are added only when the specs are not
            ' empty.
            If Trim(TechnicalSpecs) <> "" Then
                TechnicalSpecs = "        <div class=""simpleTabsContent"">" & vbCrLf & TechnicalSpecs & vbCrLf & "        </div>" & vbCrLf
                vTempTD = "            <li><a href=""#"">" & vTabTechnicalSpecs & "</a></li>" & vbCrLf
            Else
                TechnicalSpecs = ""
                vTempTD = ""
            End If

            ' Extended styles wrap the long description in tabs: a description tab, the optional
            ' specs tab, and the VARI=TabRelated and VARI=Related placeholders. This function does
            ' not replace those two, so they remain in the returned text.
            If vProductExtStyle = "StyleEx_a.txt" Or vProductExtStyle = "StyleEx_b.txt" Then
                vTemPrice = "    <div class=""simpleTabs"">" & vbCrLf & "        <ul class=""simpleTabsNavigation"">" & vbCrLf & "            <li><a href=""#"">" & vDescriptionTABS & "</a></li>" & vbCrLf & vTempTD & "VARI=TabRelated" & _
                "        </ul>" & vbCrLf & "        <div class=""simpleTabsContent"">" & vbCrLf & vDescLong & vbCrLf & vbTab & "       </div>" & vbCrLf & TechnicalSpecs & "VARI=Related" & "    </div>" & vbCrLf
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=LDescription", vTemPrice)
            Else
                AuxRichText.Text = Replace(AuxRichText.Text, "VARI=LDescription", vDescLong)
            End If

            ' This plain large image tag is the result for VARI=LImage unless an extended style
            ' has extra images.
            vTemPrice = "<img src=""" & vLImage & """ alt=""" & vModel & """ width=""" & ExtImageWidth & """ height=""" & ExtImageHigth & """ border=""0"">"

            If vProductExtStyle = "StyleEx_a.txt" Or vProductExtStyle = "StyleEx_b.txt" Then

                ' The extra-image rows are filtered to this product. The first row opens a
                ' clickable div holding the large image and the first 45x45 thumbnail, and each
                ' later row adds one thumbnail to the same lightbox slide group.
                ExImagesBindingSource.Filter = "ProductID=" & vValue
                ExImagesBindingSource.MoveFirst()

                For vI = 0 To ExImagesBindingSource.Count - 1
                    ExImagesID = "0"
                    ExImageFile = ""
                    ExImageName = ""
                    If Not IsDBNull(ExImagesBindingSource.Current("ExImageID")) Then ExImagesID = ExImagesBindingSource.Current("ExImageID")
                    If Not IsDBNull(ExImagesBindingSource.Current("FileName")) Then ExImageFile = ExImagesBindingSource.Current("FileName")
                    If Not IsDBNull(ExImagesBindingSource.Current("Caption")) Then ExImageName = ExImagesBindingSource.Current("Caption")

                    If vI = 0 Then
                        vTemPrice = "<div onclick=""dhtmlHistory.add('location1',{message: 'backbox'});countdown()"">" & vbCrLf & "<a href=""" & ExImageFile & """ rel=""lightbox[slide]"" caption=""" & ExImageName & """>" & vbCrLf & _
                        "<img src=""" & vLImage & """ alt=""" & vModel & """ width=""" & ExtImageWidth & """ height=""" & ExtImageHigth & """ border=""0"" /></a>" & vbCrLf & "<br>" & vbCrLf & _
                        "<a href=""" & ExImageFile & """ rel=""lightbox[slide]"" caption=""" & ExImageName & """><img style=""border: 1px solid #000000"" border=""0"" src=""" & ExImageFile & """ width=""45"" height=""45""></a>" & vbCrLf
                    Else
                        vTemPrice = vTemPrice & "<a href=""" & ExImageFile & """ rel=""lightbox[slide]"" caption=""" & ExImageName & """><img style=""border: 1px solid #000000"" border=""0"" src=""" & ExImageFile & """ width=""45"" height=""45""></a>" & vbCrLf
                    End If

                    ' Extra image files are copied to Out only when they exist under Images.
                    ' Missing ones are still linked.
                    If System.IO.File.Exists(vAppPath & "\Images\" & ExImageFile) Then System.IO.File.Copy(vAppPath & "\Images\" & ExImageFile, vAppPath & "\Out\" & ExImageFile, True)

                    ' MoveNext advances the row that Current reads on the next pass. DoEvents
                    ' keeps the form responsive, and the cancel flag exits with an empty result.
                    ExImagesBindingSource.MoveNext()
                    Application.DoEvents()
                    If vCancel Then Exit Function
                Next
                ' Only the first extra image opens the div.
                If ExImagesBindingSource.Count > 0 Then vTemPrice = vTemPrice & "</div>" & vbCrLf
                ' blank.html is copied to Out for the extended styles whenever it exists under
                ' Source.
                If System.IO.File.Exists(vAppPath & "\Source\blank.html") Then System.IO.File.Copy(vAppPath & "\Source\blank.html", vAppPath & "\Out\blank.html", True)
            End If

            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=LImage", vTemPrice)

            ' The link to the product page uses moreinfo.gif, or view.gif for CreateType index 1.
            ' Single-line display, set globally or by the category, aligns the image to the middle
            ' of the text.
            vShowAfter = "moreinfo.gif"
            If CreateType.SelectedIndex = 1 Then vShowAfter = "view.gif"

            vTemPrice = ""
            If vLineSingle = True Or DisplayMode = "Single Line" Then
                vTemPrice = "<a href='" & vValue & ".html'><img src='" & vShowAfter & "' border='0' align='absmiddle'></a>"
            Else
                vTemPrice = "<a href='" & vValue & ".html'><img src='" & vShowAfter & "' border='0'></a>"
            End If

            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=ExPegeLink", Trim(vTemPrice) & "<br>")
            ' GetProductVARI fills the g-prefixed fields read next, so they must be read only
            ' after this call.
            GetProductVARI()

            vOptions = gOptions
            vJavaCall = gCallFunct
            vJavaCode = gJavaCode
            vJavaButt = gButton
            vJavaPrice = gJavaPrice
            vPayPal = gPayPal
            vSelecType = gSelecType

            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Options", vOptions)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=CallFunct", vJavaCall)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=JavaCode", vJavaCode)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Button", vJavaButt)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=JavaPrice", vJavaPrice)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=PayPal", vPayPal)

            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=SelecType", vSelecType)

            ' Weight is formatted to two decimals before FixNum is applied; no weight gives 0.00.
            vWeigthTxt = ""
            ' A weight that cannot be formatted as a number throws into the outer Catch, which
            ' returns an empty result.
            If vWeigth <> "" Then vWeigthTxt = FormatNumber(vWeigth, 2)
            If vWeigth = "" Then vWeigthTxt = FormatNumber(0, 2)
            vWeigthTxt = FixNum(vWeigthTxt)
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Weigth", vWeigthTxt)

            ' With discounts on, the product's discount group overrides the category's, and when
            ' both are empty or "No Discount" the placeholder becomes empty. With discounts off it
            ' is "D0".
            If vActDiscount = True Then
                If vCoupName <> "" And vCoupName <> "No Discount" Then vDiscount = vCoupName
                If vDisType <> "" And vDisType <> "No Discount" Then vDiscount = vDisType
            Else
                vDiscount = "D0"
            End If
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=DiscGroup", vDiscount)

            ' NoTax is written into the template as the text "True" or "False".
            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=Notax", NoTax)
            vNumItem = ""

            ' With inventory on, the second argument is the bare name Inv<ID>, which the page
            ' script reads as an identifier. With inventory off, it is the quoted text 'Inv<ID>'.
            ' Product 42 gives '42',Inv42 or '42','Inv42' followed by the image name.
            If vEnableInventory = True Then
                vNumItem = "'" & vValue & "',Inv" & vValue & ",'" & vImage & "'"
            Else
                vNumItem = "'" & vValue & "','Inv" & vValue & "','" & vImage & "'"
            End If

            AuxRichText.Text = Replace(AuxRichText.Text, "VARI=NumItem", vNumItem)

            ' The filled text is returned and the buffer is cleared, ready for the next product.
            GetProductInfo = AuxRichText.Text
            AuxRichText.Text = ""
        Catch ex As Exception
            ' After a cancel the error is not shown. In every case the result stays the empty
            ' string set at the start.
            If vCancel = False Then
                MsgBox("Local-12:" & ex.Message)
            End If
        End Try
    End Function
End Class
