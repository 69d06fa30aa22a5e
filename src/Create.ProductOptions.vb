' Builds the HTML and JavaScript fragments that a generated store page uses for the product
' selected in the products binding source. These fragments show the option dropdowns, recompute
' the price as options are chosen, apply a coupon and start an order. The code first reads
' settings from the general binding source, then the product row, then the category row found by
' CatCtrl, then the discount row. It then walks the option headers and their values through the
' options binding source, changing that source's filter several times along the way. Every result
' is written only at the end, into the form-level fields gOptions, gCallFunct, gJavaCode, gButton,
' gJavaPrice, gPayPal and gSelecType. The binding sources must already sit on the wanted store and
' product rows before the call.
Imports System
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.Odbc


Partial Public Class Create
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Callers read the g fields after the call. Any exception is caught and shown as a message
    ''' unless vCancel is set. In that case the g fields keep the empty strings assigned near the
    ''' top.
    ''' </summary>
    Public Sub GetProductVARI()
        Try
            Dim KeyName, OptName, vPrice As String
            Dim KeyID As Integer
            Dim vName9, vCoupon2, vBasket, JS_Options, vData, vCall As String
            Dim vCatCtrl As Integer
            Dim vCategoryName As String
            Dim vChangePrice As Double
            Dim vChangeType, vCostPrice, sCoupon As String
            Dim Coupon As Boolean
            Dim vCoupon As String
            Dim vCheckOut As Boolean
            Dim vCouponCode, vCoupon1 As String
            Dim CouponDisc As Double
            Dim vCoupon9, vCouponType, vDiscount, vSymbolText As String
            Dim Customize, vSelecType, DisplayItemN As Boolean
            Dim vProductText, vDisplayProduct, vName1, Email As String
            Dim EnableInventory, EnablePayOptions, PayPalON As Boolean
            Dim sRight, vCallFunct, vScript, vProductSku, vButton1, vButton, vTotal, vJs, vOptions As String
            Dim vTotalPrice, vOptionTitle, vPayPal, vPayPalText, vChangeText, vPriceText, vCheckKey As String
            Dim vProductID As Integer
            Dim vName, vDisplayoption As String
            Dim vDPrice As Double
            Dim vShowTitle As Boolean
            Dim vPosition, x, vLen, y As Integer
            Dim vCaptCurr As String

            vTotalPrice = ""
            vCall = ""
            vButton1 = ""
            vData = ""
            vTotal = ""
            vPayPal = ""
            vDisplayoption = ""
            vPosition = 1
            vShowTitle = False
            vSelecType = False
            JS_Options = ""
            vOptionTitle = "False"
            vProductID = 0
            vProductSku = ""
            vCatCtrl = 0
            vProductText = ""
            vOptions = ""
            sRight = ""
            vJs = ""
            vButton = ""
            vPayPalText = ""
            vCoupon9 = ""
            vCoupon = ""
            vCheckOut = False
            vCoupon1 = ""
            vCouponCode = ""
            CouponDisc = 0
            vSymbolText = ""
            Customize = False
            vDPrice = 0
            vCouponType = ""
            Coupon = True
            vName = ""
            vBasket = ""
            vCostPrice = ""
            vDisplayProduct = "False"
            EnablePayOptions = False
            PayPalON = False
            Email = ""
            vChangePrice = 0
            vChangeType = ""
            vChangeText = ""
            vCategoryName = ""
            DisplayItemN = False
            vName1 = ""
            EnableInventory = False
            ' The shared output fields are cleared before any lookup. A caller that reads them
            ' after a failed run sees empty strings, not values left over from the previous
            ' product.
            gOptions = ""
            gCallFunct = ""
            gJavaCode = ""
            gButton = ""
            gJavaPrice = ""
            gPayPal = ""
            gSelecType = ""
            'Currency type
            If Not IsDBNull(Me.GeneralBindingSource.Current("CurrencyType")) Then
                vSymbolText = Me.GeneralBindingSource.Current("CurrencyType")
            End If
            'Coupon type
            If Not IsDBNull(Me.GeneralBindingSource.Current("CouponType")) Then
                vCouponType = Me.GeneralBindingSource.Current("CouponType")
            End If
            'Display coupon
            If Not IsDBNull(Me.GeneralBindingSource.Current("Coupon")) Then
                Coupon = Me.GeneralBindingSource.Current("Coupon")
            End If
            'Type of basket
            If Not IsDBNull(Me.GeneralBindingSource.Current("BasketType")) Then
                vBasket = Me.GeneralBindingSource.Current("BasketType")
            End If
            'Check if the store enable pay options
            If Not IsDBNull(Me.GeneralBindingSource.Current("EnablePayOptions")) Then
                EnablePayOptions = Me.GeneralBindingSource.Current("EnablePayOptions")
            End If
            If Not IsDBNull(Me.GeneralBindingSource.Current("EnablePayPal")) Then
                PayPalON = Me.GeneralBindingSource.Current("EnablePayPal")
            End If
            'Pay pal email
            If Not IsDBNull(Me.GeneralBindingSource.Current("Email")) Then
                Email = Me.GeneralBindingSource.Current("Email")
            End If
            'Enable inventory
            If Not IsDBNull(Me.GeneralBindingSource.Current("EnableInventory")) Then
                EnableInventory = Me.GeneralBindingSource.Current("EnableInventory")
            End If
            'Product
            If Not IsDBNull(Me.ProductsBindingSource.Current("ID")) Then
                vProductID = Me.ProductsBindingSource.Current("ID")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("ItemN")) Then
                vProductSku = Me.ProductsBindingSource.Current("ItemN")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("CatCtrl")) Then
                vCatCtrl = Me.ProductsBindingSource.Current("CatCtrl")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("Name")) Then
                vName = Me.ProductsBindingSource.Current("Name")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("DownloadFile")) Then
                vName1 = Me.ProductsBindingSource.Current("DownloadFile")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("DisplayOptType")) Then
                vProductText = Me.ProductsBindingSource.Current("DisplayOptType")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("OptionTitle")) Then
                vOptionTitle = Me.ProductsBindingSource.Current("OptionTitle")
            End If
            'get the coupon group
            If Not IsDBNull(Me.ProductsBindingSource.Current("CouponGroup")) Then
                vCoupon9 = Me.ProductsBindingSource.Current("CouponGroup")
            End If
            ' "No Discount" is folded into "No Coupon", so every later coupon test needs to check
            ' only one sentinel besides the empty string.
            If vCoupon9 = "No Discount" Then vCoupon9 = "No Coupon"
            If Not IsDBNull(Me.ProductsBindingSource.Current("Customize")) Then
                Customize = Me.ProductsBindingSource.Current("Customize")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("Special Price")) Then
                vDPrice = Me.ProductsBindingSource.Current("Special Price")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("Cost Price")) Then
                vCostPrice = Me.ProductsBindingSource.Current("Cost Price")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("DisplayProduct")) Then
                vDisplayProduct = Me.ProductsBindingSource.Current("DisplayProduct")
            End If
            If Not IsDBNull(Me.ProductsBindingSource.Current("DisplayItemN")) Then
                DisplayItemN = Me.ProductsBindingSource.Current("DisplayItemN")
            End If
            'Categories
            Me.CategoryBindingSource.Position = Me.CategoryBindingSource.Find("CatCtrl", vCatCtrl)
            ' The category row is located by the product's CatCtrl. Its coupon group and price
            ' change are used below.
            If Not IsDBNull(Me.CategoryBindingSource.Current("Category")) Then
                vCategoryName = Me.CategoryBindingSource.Current("Category")
            End If
            If Not IsDBNull(Me.CategoryBindingSource.Current("CouponGroup")) Then
                vCoupon = Me.CategoryBindingSource.Current("CouponGroup")
            End If
            If Not IsDBNull(Me.CategoryBindingSource.Current("ChPrice")) Then
                vChangePrice = Me.CategoryBindingSource.Current("ChPrice")
            End If
            If Not IsDBNull(Me.CategoryBindingSource.Current("ChType")) Then
                vChangeType = Me.CategoryBindingSource.Current("ChType")
            End If

            'Discount
            If Trim(vCoupon) <> "No Coupon" And Trim(vCoupon) <> "" Then
                ' The category's coupon group is applied first and the product's group second, so
                ' the product's group wins when both are set. Quotes are doubled so the name fits
                ' inside the quoted filter literal.
                Me.DiscountsBindingSource.Filter = "ID='" & Replace(vCoupon, "'", "''") & "'"
            End If
            If Trim(vCoupon9) <> "No Coupon" And Trim(vCoupon9) <> "" Then
                Me.DiscountsBindingSource.Filter = "ID='" & Replace(vCoupon9, "'", "''") & "'"
            End If
            ' Discount fields are read only when a coupon group applies and the filter left at
            ' least one row. The current row, the first match, supplies the values.
            If Me.DiscountsBindingSource.Count > 0 And ((Trim(vCoupon) <> "No Coupon" And Trim(vCoupon) <> "") Or (Trim(vCoupon9) <> "No Coupon" And Trim(vCoupon9) <> "")) Then
                If Not IsDBNull(Me.DiscountsBindingSource.Current("Discount")) Then
                    CouponDisc = Me.DiscountsBindingSource.Current("Discount")
                End If
                If Not IsDBNull(Me.DiscountsBindingSource.Current("Name")) Then
                    vCoupon1 = Me.DiscountsBindingSource.Current("Name")
                End If
                If Not IsDBNull(Me.DiscountsBindingSource.Current("Code")) Then
                    vCouponCode = Me.DiscountsBindingSource.Current("Code")
                End If
                If Not IsDBNull(Me.DiscountsBindingSource.Current("CheckOut")) Then
                    vCheckOut = Me.DiscountsBindingSource.Current("CheckOut")
                End If
            End If
            ' A discount flagged CheckOut replaces the product group with a fixed non-empty value.
            ' The coupon tests further down therefore still treat a coupon as present.
            If vCheckOut Then vCoupon9 = "C0"
            'SEE IF WE CHANGE PRICE OF PRODUCT DEPENDING ON CATEGORY
            If vChangePrice > 0 Then
                If vChangeType = "Increase" Or vChangeType = "Aumentar" Then
                    vDPrice = vDPrice + vDPrice * vChangePrice
                Else
                    If vChangeType = "Decrease" Or vChangeType = "Diminuir" Then
                        vDPrice = vDPrice - vDPrice * vChangePrice
                    End If
                End If
            End If
            'SHOW NAME OF CATEGORY IN PRODUCT NAME
            If ckCategoryName.Checked And InStr(1, LCase(Trim(vName)), LCase(Trim(Replace(vCategoryName, "_", " ")))) = 0 Then
                vName = Trim(Replace(vCategoryName, "_", " ")) & " - " & vName
            End If
            ' The SKU goes in front of any category prefix, for example "(A12) Mens Shirts - Blue
            ' Tee".
            If DisplayItemN Then vName = "(" & vProductSku & ") " & vName
            vSelecType = False
            ' Only DisplayOptType 2 selects the table layout. Any other value, including text that
            ' Val reads as 0, gives inline selects.
            If Val(vProductText) = 2 Then vSelecType = True
            ' OptionTitle here and DisplayProduct further down go through CBool; a field left empty
            ' (as in a product imported from an older shop) keeps the "False" it starts with.
            vShowTitle = CBool(vOptionTitle)
            ' In table layout each select sits in its own cell, and vJs closes that row and opens
            ' the next. sRight closes the table after the last select.
            If vSelecType Then
                vOptions = "<p><table border='0' cellspacing='0' cellpadding='0'><tr>"
                sRight = "</tr></table><br>"
                vJs = "</td></tr><tr>"
                JS_Options = ""
            Else
                vOptions = ""
                sRight = ""
                vJs = ""
                JS_Options = ""
            End If
            vCheckKey = ""
            vCallFunct = ""
            'Getting key Optname
            KeyName = ""
            OptName = ""
            vPrice = ""
            KeyID = 0
            'Getting all possible keynames for product
            Me.OptionsBindingSource.Filter = "ProductID=" & vProductID & " And KeyName='0'"
            Me.OptionsBindingSource.Sort = "Position"
            Me.OptionsBindingSource.MoveFirst()
            ' The loop bound is fixed from the header count before the inner filter changes Count.
            ' Each pass restores the header filter and moves back to its header with Find before
            ' MoveNext moves on to the next header.
            For x = 0 To Me.OptionsBindingSource.Count - 1
                KeyName = ""
                OptName = ""
                If Not IsDBNull(Me.OptionsBindingSource.Current("ID")) Then
                    KeyID = Me.OptionsBindingSource.Current("ID")
                End If
                If Not IsDBNull(Me.OptionsBindingSource.Current("KeyName")) Then
                    KeyName = Me.OptionsBindingSource.Current("KeyName")
                End If
                If Not IsDBNull(Me.OptionsBindingSource.Current("OptName")) Then
                    OptName = Me.OptionsBindingSource.Current("OptName")
                End If
                ' Apostrophes are stripped from the header names before they go into the generated
                ' markup.
                KeyName = Replace(KeyName, "'", "")
                OptName = Replace(OptName, "'", "")
                ' With titles on, the header name becomes a label beside the select. With titles
                ' off, the header name becomes the select's first entry. Each select is named Opt
                ' plus its header position and calls Price<productID>(frm<productID>) on change.
                If vSelecType Then
                    If vShowTitle Then
                        vOptions = vOptions & "<td><font face='Arial' size='2'>" & OptName & "</font>&nbsp;&nbsp; </td><td><select onchange='Price" & vProductID & "(frm" & vProductID & ")' name=""Opt" & vPosition & """ size=""1"">" & vbCrLf
                    Else
                        vOptions = vOptions & "<td></td><td><select onchange='Price" & vProductID & "(frm" & vProductID & ")' name=""Opt" & vPosition & """ size=""1""><option value=""" & OptName & """>" & OptName & "</option>" & vbCrLf
                    End If
                Else
                    If vShowTitle Then
                        vOptions = vOptions & "<font face='Arial' size='2'>" & OptName & "</font>&nbsp;&nbsp; <select onchange='Price" & vProductID & "(frm" & vProductID & ")' name=""Opt" & vPosition & """ size=""1"">" & vbCrLf
                    Else
                        vOptions = vOptions & "<select onchange='Price" & vProductID & "(frm" & vProductID & ")' name=""Opt" & vPosition & """ size=""1""><option value=""" & OptName & """>" & OptName & "</option>" & vbCrLf
                    End If
                End If
                ' vCaptCurr collects one price per select entry in entry order, so the select's
                ' selectedIndex picks the matching price.
                vCaptCurr = "0.00"
                vLen = 0
                Me.OptionsBindingSource.RemoveFilter()
                Me.OptionsBindingSource.Filter = "ProductID=" & vProductID & " And KeyName='" & KeyID & "'"
                Me.OptionsBindingSource.Sort = "Position"
                Me.OptionsBindingSource.MoveFirst()
                For y = 0 To Me.OptionsBindingSource.Count - 1
                    OptName = ""
                    vPrice = ""
                    If Not IsDBNull(Me.OptionsBindingSource.Current("OptName")) Then
                        OptName = Me.OptionsBindingSource.Current("OptName")
                    End If
                    If Not IsDBNull(Me.OptionsBindingSource.Current("Price")) Then
                        vPrice = Me.OptionsBindingSource.Current("Price")
                    End If
                    vPrice = FixNum(vPrice)
                    vPrice = FormatNumber(vPrice, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    vPrice = FixToUsNumer(vPrice)
                    'Dropdown menu don't allow variant color
                    vOptions = vOptions & "<option value=""" & OptName & """>" & OptName & "</option>" & vbCrLf
                    ' A price that Val reads as zero, including an empty string, is written as
                    ' 0.00 so the array never gets an empty element.
                    If Val(vPrice) = 0 Then vPrice = "0.00"
                    ' Without a title the select's first entry is the header itself, so its price
                    ' stays "0.00" and each value adds ",price". With a title, the first value
                    ' replaces the "0.00". For values priced 3 and 4, this gives "3.00,4.00" with
                    ' a title and "0.00,3.00,4.00" without.
                    If vShowTitle Then
                        If vLen = 0 Then vCaptCurr = vPrice
                        If vLen > 0 Then vCaptCurr = vCaptCurr & "," & vPrice
                    Else
                        'Add extra comma between option type (size,color,#,etc) to execute correctly function PRICE.
                        vCaptCurr = vCaptCurr & "," & vPrice 'e.g = P951 = new Array (0.00,3.00,4.00,0.00,4.00,0.00,3.00);
                    End If
                    vLen = vLen + 1
                    Me.OptionsBindingSource.MoveNext()
                Next
                ' The header filter and sort are put back and the position returned to the current
                ' header, so the outer MoveNext reaches the next header.
                Me.OptionsBindingSource.RemoveFilter()
                Me.OptionsBindingSource.Filter = "ProductID=" & vProductID & " And KeyName='0'"
                Me.OptionsBindingSource.Sort = "Position"
                Me.OptionsBindingSource.MoveFirst()
                Me.OptionsBindingSource.Position = OptionsBindingSource.Find("ID", KeyID)
                Me.OptionsBindingSource.Position = OptionsBindingSource.Find("ID", KeyID)

                If vCaptCurr = "0.00" Then vCaptCurr = "0.00,0.00" ' Fix install third party option error
                ' Each header adds an array named P, then the product ID, then the header
                ' position; product 95's first header gives P951. vCallFunct adds that array's
                ' element at the select's selectedIndex, so the total becomes the base price plus
                ' the price of each chosen option.
                vCheckKey = vCheckKey & "P" & vProductID & vPosition & " = new Array (" & vCaptCurr & ");" & vbCrLf
                vCallFunct = vCallFunct & " + P" & vProductID & vPosition & "[frm" & vProductID & ".Opt" & vPosition & ".selectedIndex]"
                ' Both texts splice each select's current value into the item description in
                ' parentheses when the script runs.
                vButton = vButton & " ('+document.frm" & vProductID & ".Opt" & vPosition & ".value+')"
                vPayPalText = vPayPalText & " ('+document.frm" & vProductID & ".Opt" & vPosition & ".value+')"
                vOptions = vOptions & "</select>" & vJs & JS_Options & vbCrLf
                'Postion value to rotate delete key options
                vPosition = vPosition + 1
                Me.OptionsBindingSource.MoveNext()
            Next
            sCoupon = ""
            ' The discount is either a fixed amount or an expression evaluated in the page from
            ' the live total. For example, 10 with "Use % Coupon" gives ((vTotal95*10)/100).
            vDiscount = CStr(CouponDisc)
            If vCouponType = "Use % Coupon" Then
                vDiscount = "((vTotal" & vProductID & "*" & CouponDisc & ")/100)"
            End If
            'Don't put a javascript statment to the coupon if it is not chosen
            If Coupon And (Trim(vCoupon9) <> "" And Trim(vCoupon9) <> "No Coupon" Or Trim(vCoupon) <> "" And Trim(vCoupon) <> "No Coupon") Then
                sCoupon = "if (frm" & vProductID & ".C1.value=='" & vCouponCode & "') {vTotal" & vProductID & " = vTotal" & vProductID & "-" & vDiscount & "}" & vbCrLf
            End If
            ' The script declares the running total and the option price arrays. Price recomputes
            ' the total from the special price plus the chosen options, applies the coupon, then
            ' writes the currency symbol and the formatted total into field P1. It uses
            ' formatCurrency and round_amount from the parent window.
            vScript = "<script LANGUAGE='JavaScript'>" & vbCrLf & _
                    "<!--" & vbCrLf & _
                    "var vTotal" & vProductID & " = " & FixNum(vDPrice) & vbCrLf & _
                    vCheckKey & _
                    "function Price" & vProductID & "(frm" & vProductID & "){" & vbCrLf & _
                    "vTotal" & vProductID & " = " & FixNum(vDPrice) & vCallFunct & ";" & vbCrLf & _
                    sCoupon & _
                    "document.frm" & vProductID & ".P1.value = '" & Trim(vSymbolText) & "' + parent.formatCurrency(parent.round_amount(vTotal" & vProductID & "));" & vbCrLf & _
                    "}" & vbCrLf & _
                    "//-->" & vbCrLf & _
                    "</script>" & vbCrLf
            ' The options markup follows the script, and sRight closes the table in table layout.
            vTotalPrice = vScript & vOptions & sRight & JS_Options
            ' With no options, the script is dropped unless a coupon applies. In that case a
            ' smaller Price function is emitted that uses only the base price and the coupon. The
            ' order call runs Price first only when a Price function exists, so the order always
            ' gets a fresh total. add_order is used when inventory is enabled.
            If vPosition = 1 Then
                vTotalPrice = ""
                If EnableInventory Then
                    vCall = "parent.add_order"
                Else
                    vCall = "parent.order"
                End If
                If Coupon And (Trim(vCoupon9) <> "" And Trim(vCoupon9) <> "No Coupon" Or Trim(vCoupon) <> "" And Trim(vCoupon) <> "No Coupon") Then
                    sCoupon = "if (frm" & vProductID & ".C1.value=='" & vCouponCode & "') {vTotal" & vProductID & " = vTotal" & vProductID & "-" & vDiscount & "}" & vbCrLf
                    vTotalPrice = "<script LANGUAGE='JavaScript'>" & vbCrLf & _
                                    "<!--" & vbCrLf & _
                                    "var vTotal" & vProductID & " = " & FixNum(vDPrice) & vbCrLf & _
                                    vCheckKey & _
                                    "function Price" & vProductID & "(frm" & vProductID & "){" & vbCrLf & _
                                    "vTotal" & vProductID & " = " & FixNum(vDPrice) & ";" & vbCrLf & _
                                    sCoupon & _
                                    "document.frm" & vProductID & ".P1.value = '" & Trim(vSymbolText) & "' + parent.formatCurrency(parent.round_amount(vTotal" & vProductID & "));" & vbCrLf & _
                                    "}" & vbCrLf & _
                                    "//-->" & vbCrLf & _
                                    "</script>" & vbCrLf
                    If EnableInventory Then
                        vCall = "Price" & vProductID & "(frm" & vProductID & ");parent.add_order" 'Add 1 more product
                    Else
                        vCall = "Price" & vProductID & "(frm" & vProductID & ");parent.order" 'Add 1 more product
                    End If
                End If
            Else
                If EnableInventory Then
                    vCall = "Price" & vProductID & "(frm" & vProductID & ");parent.add_order"
                Else
                    vCall = "Price" & vProductID & "(frm" & vProductID & ");parent.order"
                End If
            End If
            ' A download file name is appended in square brackets. Brackets already in the name
            ' become parentheses, so the appended pair is the only one; for example, "Guide [PDF]"
            ' with "g.zip" gives "Guide (PDF) [g.zip]".
            If Not (Trim(vName1) = "") Then
                vName = Replace(vName, "[", "(")
                vName = Replace(vName, "]", ")")
                vName = vName & " " & "[" & vName1 & "]"
            End If
            vName9 = vName
            ' The name goes into single-quoted script and double-quoted HTML, so ' becomes ` and "
            ' becomes &quot;, at most 200 times each.
            vName9 = Replace(vName9, "'", "`", 1, 200)
            vName9 = Replace(vName9, """", "&quot;", 1, 200)
            vCoupon2 = ""
            ' Customizable products also splice in the value of the page's text field T1.
            If Customize Then vCoupon2 = " ('+document.frm" & vProductID & ".T1.value+')"
            ' Both texts carry the name, the custom text and each chosen option value. With no
            ' options vButton is empty, so the item text is just the name and the custom text.
            vButton1 = vName9 & vCoupon2 & vButton 'TWO BUTTONS
            vPayPalText = vName9 & vCoupon2 & vButton 'TWO BUTTONS
            If vPosition = 1 Then vButton1 = vName9 & vCoupon2
            vData = "hidden"
            ' Buttons are visible when pay options are enabled or the basket type is not "2".
            ' DisplayProduct then hides them in every case.
            If EnablePayOptions Or Not (vBasket = "2") Then vData = "button" 'Don't display buttons in the store
            If CBool(vDisplayProduct) Then vData = "hidden" 'Do not display buttons
            'Check if product is disable
            If CBool(vDisplayProduct) Then
                vDisplayoption = "1 < 0"
            Else
                If EnableInventory Then
                    vDisplayoption = "Inv" & vProductID & " > 0"
                Else
                    vDisplayoption = "1 == 1"
                End If
            End If
            ' The displayed price is formatted to two decimals; 22 becomes "22.00".
            vPriceText = CStr(vDPrice)
            vChangeText = CStr(vChangePrice)
            vPriceText = FormatNumber(vPriceText, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            vPriceText = FixNum(vPriceText)
            vTotal = vPriceText
            ' When options or a coupon exist, the script variable name is used instead of the
            ' literal price, so the total includes the chosen options and any discount, for
            ' example "vTotal95".
            If vPosition > 1 Or (Trim(vCoupon9) <> "" And Trim(vCoupon9) <> "No Coupon" Or Trim(vCoupon) <> "" And Trim(vCoupon) <> "No Coupon") Then vTotal = "vTotal" & vProductID
            ' PayPal links appear only when PayPal is enabled and the basket type is "2". The
            ' first link passes the item text and total to the page's PayPal function. The second
            ' opens the PayPal cart for the store's Email.
            If PayPalON And vBasket = "2" Then
                vPayPal = "&nbsp;<a href=""#"" onclick=""PayPal(1,'" & vPayPalText & "'," & vTotal & ")""><img src=""addpaypal.gif"" border=""0"" width=""69"" height=""24"" align=""absmiddle""></a>&nbsp;<a href=""#"" onclick=""window.open('https://www.paypal.com/cart/display=1&business=" & Email & "','cartwin','width=800,height=400,scrollbars,location,resizable,status');""><img src=""viewpaypal.gif"" border=""0"" width=""69"" height=""24"" align=""absmiddle""></a>"
            Else
                vPayPal = ""
            End If
            ' Results are published together only after every step succeeds.
            gOptions = vTotalPrice
            gCallFunct = vCall
            gJavaCode = vButton1
            gButton = vData
            gJavaPrice = vTotal
            gPayPal = vPayPal
            gSelecType = vDisplayoption

        Catch ex As Exception
            ' The message is prefixed with Local-13 so the failing routine can be identified. It
            ' is suppressed when vCancel is set.
            If Not vCancel Then MsgBox("Local-13:" & ex.Message)
        End Try
    End Sub

End Class
