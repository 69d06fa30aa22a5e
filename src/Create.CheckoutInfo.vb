' Builds the checkout page HTML into the shared string vCheckOutInfo. It loads the
' Source\Order.txt template into AuxRichText and reads store settings from the current rows of the
' General, Shipping, FormFields and AddOn binding sources. It then builds HTML and JavaScript
' fragments (the order form, gateway scripts, extra fields, checkout buttons and the payment
' select) and swaps them in for the template's VARI= markers. GetRangeTable, GetLocationsTable,
' GetShippingMethodSelection, GetOptions and GetCouponCheckOut add their parts, some through class
' fields read right after each call. The order of the Replace calls matters, because some inserted
' fragments carry markers of their own and some marker names are prefixes of others.
Imports System.globalization
Imports System.io

Partial Public Class Create
    Inherits System.Windows.Forms.Form

#Region "New Properties"
#Region "CheckOutInfo"
    '**************************************************************************
    ' Build the check out page from Source\Order.txt and the store settings.
    '**************************************************************************
    Public Sub SetCheckOutInfo()

        ' Info starts as the store's order-form HTML from FieldSendInfo, is rewritten step by
        ' step, and is finally inserted at VARI=FormSend. UseInventory gets a value only when
        ' inventory routing is enabled, and it is only read on that path.
        Dim Info As String
        Dim Email As String
        Dim CompanyName As String
        Dim UseInventory As String
        Try

            ' The status text is chosen by vLanguage, with English for any value other than
            ' "Portuguese". The same two captions are set again after GetLocationsTable.
            If vLanguage = "Portuguese" Then
                StatusStrip1.Items("Status").Text = "Criando informação checkout"
            Else
                StatusStrip1.Items("Status").Text = "Creating checkOut information"
            End If

            ' DoEvents lets the status strip repaint before the long run of string work that
            ' follows on the UI thread.
            Application.DoEvents()

            ' Both are cleared first, so an early exit or an exception leaves no page from an
            ' earlier run. AuxRichText only serves to load the template and is emptied again at
            ' the end.
            vCheckOutInfo = ""
            AuxRichText.Text = ""

            ' Without the template the method shows a message in the current language and returns
            ' with vCheckOutInfo still empty. Nothing below runs.
            If Not System.IO.File.Exists(vAppPath & "\Source\Order.txt") Then
                If vLanguage = "Portuguese" Then
                    MsgBox("Arquivo """ & vAppPath & "\Source\Order.txt"" Não Encontrado")
                Else
                    MsgBox("File """ & vAppPath & "\Source\Order.txt"" Not Found")
                End If

                Exit Sub
            End If

            ' PlainText makes the control take the template's HTML as raw characters rather than
            ' parse it as rich text.
            AuxRichText.LoadFile(vAppPath + "\Source\Order.txt", RichTextBoxStreamType.PlainText)

            ' Each setting starts as an empty string, False or 0, so a DBNull column below simply
            ' keeps that default. For example, an empty Email makes the VARI=Email marker vanish
            ' from the page.
            Info = ""
            Email = ""
            CompanyName = ""
            Dim Zip As String = ""
            Dim vSendType As String = "" '4.0.6.0
            Dim vOrderSCS As String = ""
            Dim vConfirSCS As String = ""
            Dim vMessage As String = "" '4.0.6.0
            Dim vPassEncrypt As String = ""
            Dim HandlingFee As String = "" '4.9.0
            Dim vTax1Shipping As Boolean = False '4.3.2.0
            Dim vTax2Shipping As Boolean = False '4.3.2.0
            Dim vTax3Shipping As Boolean = False '4.3.2.0
            Dim vTaxName1 As String = "" '4.3.2.0
            Dim vTaxName2 As String = "" '4.3.2.0
            Dim vTaxName3 As String = "" '4.3.2.0
            Dim vPayType As String = "" '4.3.2.0
            Dim ShippingMethod As String = ""
            ' TaxesTable is computed here from GetRangeTable and only used for VARI=RangeTable. It
            ' is separate from the class field vTaxesTable, which fills VARI=TaxesTable.
            Dim TaxesTable As String = GetRangeTable() '5.5.7.5
            Dim ItmsPage As String = "" '5.0.2.8
            Dim CurrencyType As String = "" '5.1.3.0
            Dim vFieldTotal As String = "" '5.1.8.0
            Dim vFieldFreight As String = "" '5.1.8.0
            Dim vFieldSalesTax As String = "" '5.1.8.0
            Dim vFieldTotalOrder As String = "" '5.1.8.0
            Dim vCountry As String = "" '5.1.8.1
            Dim Payment As String = "" '5.1.8.1
            Dim vEnablePayPal As Boolean = False '5.1.8.1
            Dim vEnablePayOptions As Boolean = False '5.1.8.1
            Dim vCreditCardField As Boolean = False '5.1.8.1
            Dim BackupEMail As String = "" '5.1.8.1
            Dim APayPalcurrency As String = "" '5.1.8.1.2
            Dim Min0Method As String = ""
            Dim Max0Method As String = ""
            Dim Free0Method As String = ""
            Dim vFieldExtra1 As Boolean = False '5.1.9.4
            Dim vFieldExtra2 As Boolean = False '5.1.9.4
            Dim vFieldExtra3 As Boolean = False '5.1.9.4
            Dim vFieldExtra4 As Boolean = False '5.1.9.4
            Dim vFieldExtra5 As Boolean = False '5.1.9.4
            Dim vFieldExtra6 As Boolean = False '5.1.9.4
            Dim vFieldExtra7 As Boolean = False '5.1.9.4
            Dim vFieldExtra8 As Boolean = False '5.1.9.4
            Dim vNameExtra1 As String = "" '5.1.9.4
            Dim vNameExtra2 As String = "" '5.1.9.4
            Dim vNameExtra3 As String = "" '5.1.9.4
            Dim vNameExtra4 As String = "" '5.1.9.4
            Dim vNameExtra5 As String = "" '5.1.9.4
            Dim vNameExtra6 As String = "" '5.1.9.4
            Dim vNameExtra7 As String = "" '5.1.9.4
            Dim vNameExtra8 As String = "" '5.1.9.4
            Dim vSizeExtra1 As String = "" '5.1.9.4
            Dim vSizeExtra2 As String = "" '5.1.9.4
            Dim vSizeExtra3 As String = "" '5.1.9.4
            Dim vSizeExtra4 As String = "" '5.1.9.4
            Dim vSizeExtra5 As String = "" '5.1.9.4
            Dim vSizeExtra6 As String = "" '5.1.9.4
            Dim vSizeExtra7 As String = "" '5.1.9.4
            Dim vSizeExtra8 As String = "" '5.1.9.4
            Dim EnableEncrypted As Boolean = False '5.1.9.1
            Dim vCGI As Integer = 0
            Dim EnableUseInventory As Boolean = False
            Dim AddOnScriptType As String = "" '5.2.1.1
            Dim CheckoutType As String = ""
            Dim PayPalImageURL As String = ""
            Dim GatewayReturnURL As String = ""
            Dim GatewayCancelURL As String = ""
            Dim DomainName As String = "" '5.1.8.1
            ' iniByte, CC and HouLen are scratch values for pulling the http form action out of
            ' Info in the inventory step. ReferID and InputHidden hold generated markup.
            Dim iniByte As Integer
            Dim CC As String
            Dim HouLen As Integer
            Dim InputHidden As String
            Dim ReferID As String

            ' Each column is copied only when it is not DBNull. The assignment relies on VB's
            ' implicit conversion to the local's type, for example a Boolean column or an Integer
            ' CGIVAL, so a value that cannot convert throws and ends in the Catch at the bottom.
            If Not IsDBNull(GeneralBindingSource.Current("FieldSendInfo")) Then
                Info = GeneralBindingSource.Current("FieldSendInfo")
            End If
            ' Every double quote in the form HTML becomes a single quote. This is what lets the
            ' inventory step find action='http with a fixed pattern, and it matches the
            ' single-quoted hidden inputs appended to Info later.
            Info = Replace(Info, """", "'")
            If Not IsDBNull(GeneralBindingSource.Current("Email")) Then
                Email = GeneralBindingSource.Current("Email")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("CompanyName")) Then
                CompanyName = GeneralBindingSource.Current("CompanyName")
            End If

            If Not IsDBNull(GeneralBindingSource.Current("Zip")) Then
                Zip = GeneralBindingSource.Current("Zip")
            End If

            If Not IsDBNull(GeneralBindingSource.Current("SendType")) Then
                vSendType = GeneralBindingSource.Current("SendType")
            End If

            If Not IsDBNull(GeneralBindingSource.Current("FieldOrder")) Then
                vOrderSCS = GeneralBindingSource.Current("FieldOrder")
            End If

            If Not IsDBNull(GeneralBindingSource.Current("FieldConfirmation")) Then
                vConfirSCS = GeneralBindingSource.Current("FieldConfirmation")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("ConfirmationEmail")) Then
                vMessage = GeneralBindingSource.Current("ConfirmationEmail")
            End If

            If Not IsDBNull(GeneralBindingSource.Current("Tax1Shipping")) Then
                vTax1Shipping = GeneralBindingSource.Current("Tax1Shipping")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("Tax2Shipping")) Then
                vTax2Shipping = GeneralBindingSource.Current("Tax2Shipping")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("Tax3Shipping")) Then
                vTax3Shipping = GeneralBindingSource.Current("Tax3Shipping")
            End If


            If Not IsDBNull(GeneralBindingSource.Current("TaxName1")) Then
                vTaxName1 = GeneralBindingSource.Current("TaxName1")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("TaxName2")) Then
                vTaxName2 = GeneralBindingSource.Current("TaxName2")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("TaxName3")) Then
                vTaxName3 = GeneralBindingSource.Current("TaxName3")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("FieldPayType")) Then
                vPayType = GeneralBindingSource.Current("FieldPayType")
            End If


            If Not IsDBNull(GeneralBindingSource.Current("FieldItems")) Then
                ItmsPage = GeneralBindingSource.Current("FieldItems")
            End If

            If Not IsDBNull(GeneralBindingSource.Current("CurrencyType")) Then
                CurrencyType = GeneralBindingSource.Current("CurrencyType")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("FieldTotal")) Then
                vFieldTotal = GeneralBindingSource.Current("FieldTotal")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("FieldFreight")) Then
                vFieldFreight = GeneralBindingSource.Current("FieldFreight")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("FieldSalesTax")) Then
                vFieldSalesTax = GeneralBindingSource.Current("FieldSalesTax")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("FieldTotalOrder")) Then
                vFieldTotalOrder = GeneralBindingSource.Current("FieldTotalOrder")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("Country")) Then
                vCountry = GeneralBindingSource.Current("Country")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("Payment")) Then
                Payment = GeneralBindingSource.Current("Payment")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("EnablePayPal")) Then
                vEnablePayPal = GeneralBindingSource.Current("EnablePayPal")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("EnablePayOptions")) Then
                vEnablePayOptions = GeneralBindingSource.Current("EnablePayOptions")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("CreditCardField")) Then
                vCreditCardField = GeneralBindingSource.Current("CreditCardField")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("PayPalcurrency")) Then
                APayPalcurrency = GeneralBindingSource.Current("PayPalcurrency")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("BackupEMail")) Then
                BackupEMail = GeneralBindingSource.Current("BackupEMail")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("Encrypted")) Then
                EnableEncrypted = GeneralBindingSource.Current("Encrypted")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("PassEncrypt")) Then
                vPassEncrypt = GeneralBindingSource.Current("PassEncrypt")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("CGIVAL")) Then
                vCGI = GeneralBindingSource.Current("CGIVAL")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("EnableInventory")) Then
                EnableUseInventory = GeneralBindingSource.Current("EnableInventory")
            End If
            If Not IsDBNull(GeneralBindingSource.Current("BasketType")) Then
                CheckoutType = GeneralBindingSource.Current("BasketType")
            End If

            ' The GroupName1 to GroupName3 columns are read as the image, return and cancel URLs
            ' that the PayPal form writes into image_url, return and cancel_return.
            If Not IsDBNull(GeneralBindingSource.Current("GroupName1")) Then
                PayPalImageURL = GeneralBindingSource.Current("GroupName1")
            End If

            If Not IsDBNull(GeneralBindingSource.Current("GroupName2")) Then
                GatewayReturnURL = GeneralBindingSource.Current("GroupName2")
            End If

            If Not IsDBNull(GeneralBindingSource.Current("GroupName3")) Then
                GatewayCancelURL = GeneralBindingSource.Current("GroupName3")
            End If

            If Not IsDBNull(GeneralBindingSource.Current("DomainName")) Then
                DomainName = GeneralBindingSource.Current("DomainName")
            End If
            ' Forces a trailing slash so the page name can be appended directly. An empty
            ' DomainName becomes "/".
            If Not DomainName.EndsWith("/") Then
                DomainName = DomainName & "/"
            End If
            ' For example, DomainName "shop/" and a GroupName2 of "paid" give
            ' "shop/index1.html?paid&1". The cancel URL is built the same way from GroupName3.
            GatewayReturnURL = DomainName & "index1.html?" & GatewayReturnURL & "&1"
            GatewayCancelURL = DomainName & "index1.html?" & GatewayCancelURL & "&1"

            ' Shipping settings come from ShippingBindingSource's current row. TypeShipping is
            ' later passed through Val, so an empty or non-numeric value counts as method 0.
            If Not IsDBNull(ShippingBindingSource.Current("HandlingFee")) Then
                HandlingFee = ShippingBindingSource.Current("HandlingFee")
            End If
            If Not IsDBNull(ShippingBindingSource.Current("Min0Method")) Then
                Min0Method = ShippingBindingSource.Current("Min0Method")
            End If
            If Not IsDBNull(ShippingBindingSource.Current("Max0Method")) Then
                Max0Method = ShippingBindingSource.Current("Max0Method")
            End If
            If Not IsDBNull(ShippingBindingSource.Current("Free0Method")) Then
                Free0Method = ShippingBindingSource.Current("Free0Method")
            End If
            If Not IsDBNull(ShippingBindingSource.Current("TypeShipping")) Then
                ShippingMethod = ShippingBindingSource.Current("TypeShipping")
            End If

            ' There are eight extra form slots, each with an enable flag, a label and a size. Only
            ' enabled slots produce table rows, hidden label inputs and load or save script below.
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldEnable1")) Then
                vFieldExtra1 = FormFieldsBindingSource.Current("FieldEnable1")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldEnable2")) Then
                vFieldExtra2 = FormFieldsBindingSource.Current("FieldEnable2")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldEnable3")) Then
                vFieldExtra3 = FormFieldsBindingSource.Current("FieldEnable3")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldEnable4")) Then
                vFieldExtra4 = FormFieldsBindingSource.Current("FieldEnable4")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldEnable5")) Then
                vFieldExtra5 = FormFieldsBindingSource.Current("FieldEnable5")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldEnable6")) Then
                vFieldExtra6 = FormFieldsBindingSource.Current("FieldEnable6")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldEnable7")) Then
                vFieldExtra7 = FormFieldsBindingSource.Current("FieldEnable7")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldEnable8")) Then
                vFieldExtra8 = FormFieldsBindingSource.Current("FieldEnable8")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldName1")) Then
                vNameExtra1 = FormFieldsBindingSource.Current("FieldName1")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldName2")) Then
                vNameExtra2 = FormFieldsBindingSource.Current("FieldName2")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldName3")) Then
                vNameExtra3 = FormFieldsBindingSource.Current("FieldName3")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldName4")) Then
                vNameExtra4 = FormFieldsBindingSource.Current("FieldName4")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldName5")) Then
                vNameExtra5 = FormFieldsBindingSource.Current("FieldName5")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldName6")) Then
                vNameExtra6 = FormFieldsBindingSource.Current("FieldName6")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldName7")) Then
                vNameExtra7 = FormFieldsBindingSource.Current("FieldName7")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldName8")) Then
                vNameExtra8 = FormFieldsBindingSource.Current("FieldName8")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldSize1")) Then
                vSizeExtra1 = FormFieldsBindingSource.Current("FieldSize1")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldSize2")) Then
                vSizeExtra2 = FormFieldsBindingSource.Current("FieldSize2")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldSize3")) Then
                vSizeExtra3 = FormFieldsBindingSource.Current("FieldSize3")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldSize4")) Then
                vSizeExtra4 = FormFieldsBindingSource.Current("FieldSize4")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldSize5")) Then
                vSizeExtra5 = FormFieldsBindingSource.Current("FieldSize5")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldSize6")) Then
                vSizeExtra6 = FormFieldsBindingSource.Current("FieldSize6")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldSize7")) Then
                vSizeExtra7 = FormFieldsBindingSource.Current("FieldSize7")
            End If
            If Not IsDBNull(FormFieldsBindingSource.Current("FieldSize8")) Then
                vSizeExtra8 = FormFieldsBindingSource.Current("FieldSize8")
            End If

            ' ScriptType decides whether inventory routing and the PayPal form post to
            ' send_order.php (exactly "PHP Script") or to send_order.asp (any other value).
            If Not IsDBNull(AddOnBindingSource.Current("ScriptType")) Then
                AddOnScriptType = AddOnBindingSource.Current("ScriptType")
            End If

            ' Maps the stored currency display name to its three-letter code for the
            ' PayPalcurrency and currency_code inputs. The match is exact and case-sensitive, so a
            ' name not in this list passes through unchanged and an empty value stays empty.
            If APayPalcurrency = "U.S. Dollars" Then
                APayPalcurrency = "USD"
            End If
            If APayPalcurrency = "Australian Dollars" Then
                APayPalcurrency = "AUD"
            End If
            If APayPalcurrency = "Brazilian Real" Then
                APayPalcurrency = "BRL"
            End If
            If APayPalcurrency = "British Pounds" Then
                APayPalcurrency = "GBP"
            End If
            If APayPalcurrency = "Canadian Dollars" Then
                APayPalcurrency = "CAD"
            End If
            If APayPalcurrency = "Czech Koruny" Then
                APayPalcurrency = "CZK"
            End If
            If APayPalcurrency = "Danish Kroner" Then
                APayPalcurrency = "DKK"
            End If
            If APayPalcurrency = "Euros" Then
                APayPalcurrency = "EUR"
            End If
            If APayPalcurrency = "Hong Kong Dollars" Then
                APayPalcurrency = "HKD"
            End If
            If APayPalcurrency = "Hungarian Forints" Then
                APayPalcurrency = "HUF"
            End If
            If APayPalcurrency = "Israeli New Shekels" Then
                APayPalcurrency = "ILS"
            End If
            If APayPalcurrency = "Japanese Yen" Then
                APayPalcurrency = "JPY"
            End If
            If APayPalcurrency = "Mexican Pesos" Then
                APayPalcurrency = "MXN"
            End If
            If APayPalcurrency = "New Zealand Dollars" Then
                APayPalcurrency = "NZD"
            End If
            If APayPalcurrency = "Norwegian Kroner" Then
                APayPalcurrency = "NOK"
            End If
            If APayPalcurrency = "Philippine Pesos" Then
                APayPalcurrency = "PHP"
            End If
            If APayPalcurrency = "Polish Zlotych" Then
                APayPalcurrency = "PLN"
            End If
            If APayPalcurrency = "Singapore Dollars" Then
                APayPalcurrency = "SGD"
            End If
            If APayPalcurrency = "Swedish Kronor" Then
                APayPalcurrency = "SEK"
            End If
            If APayPalcurrency = "Swiss Francs" Then
                APayPalcurrency = "CHF"
            End If
            If APayPalcurrency = "Taiwan New Dollars" Then
                APayPalcurrency = "TWD"
            End If
            If APayPalcurrency = "Thai Baht" Then
                APayPalcurrency = "THB"
            End If

            ' With inventory enabled, the form's http action URL is replaced by the local
            ' send_order script, and the original URL is appended in a hidden input named Action.
            If EnableUseInventory Then
                UseInventory = ""
                CC = ""
                iniByte = 0
                HouLen = 0
                ' Worked example: if Info begins with action='http1234', the search is done on a
                ' lowercase copy, so iniByte is 1. CC is then "http1234'" onward, the quote sits
                ' at position 9, HouLen is 8 and UseInventory becomes "http1234".
                iniByte = InStr(1, LCase(Info), "action='http")
                If iniByte > 0 Then
                    ' Adding 8 skips the eight characters of action=' so CC starts at the h of
                    ' http. HouLen is the offset of the next quote minus one, which is the URL's
                    ' length. If no quote follows, HouLen is -1 and UseInventory stays empty.
                    CC = Mid(Info, iniByte + 8, Len(Info) - iniByte)
                    HouLen = InStr(1, LCase(CC), "'") - 1
                End If
                If HouLen > 0 Then UseInventory = Mid(CC, 1, HouLen)
                ' Replace swaps every occurrence of the extracted URL in Info, not only the one
                ' inside the action attribute.
                If AddOnScriptType = "PHP Script" Then
                    Info = Replace(Info, UseInventory, "send_order.php")
                Else
                    Info = Replace(Info, UseInventory, "send_order.asp")
                End If

                Info = Info & vbCrLf & "<input type='hidden' name='Action' value='" & UseInventory & "'>" & vbCrLf

            End If

            ' DomainURL is appended on every path, inventory or not, carrying the slash-terminated
            ' domain.
            Info = Info & vbCrLf & "<input type='hidden' name='DomainURL' value='" & DomainName & "'>" & vbCrLf

            ' CGIVAL picks the link target. 0 keeps "_blank", 1 turns every "_blank" in Info into
            ' "_self", and any other value turns it into "_top".
            If vCGI = 0 Then '4.0.6.9
            ElseIf vCGI = 1 Then
                Info = Replace(Info, "_blank", "_self")
            Else
                Info = Replace(Info, "_blank", "_top")
            End If

            ' The referral ID is only known in the browser, so a small script writes the
            ' Referrals_ID input at page load from parent.Referral instead of a fixed value.
            ReferID = "<script language=""JavaScript"">" & vbCrLf & "   document.writeln(""<input type='hidden' name='Referrals_ID' Value='""+parent.Referral+""'>"");" & vbCrLf & "</script>" & vbCrLf
            Info = Info & vbCrLf & "<input type='hidden' name='PayPalcurrency' value='" & APayPalcurrency & "'>" & vbCrLf & ReferID & vbCrLf & "<input type='hidden' name='Currency' value='" & Trim(CurrencyType) & "'>" & vbCrLf & "<input type='hidden' name='Country' value='" & Trim(vCountry) & "'>" & vbCrLf
            ' When the CreditCardField setting is on, a CardField input with the value NoCardField
            ' is added to the form.
            If vCreditCardField Then
                Info = Info & vbCrLf & "<input type=""hidden"" name=""CardField"" value=""NoCardField"">"
            End If
            Info = Info & vbCrLf & "<input type=""hidden"" name=""BackupEMail"" value=""" & BackupEMail & """>"
            ' These markers inside Info are resolved before Info goes into the template. Every
            ' template-wide Replace after VARI=FormSend also reaches Info's text, because by then
            ' it is part of vCheckOutInfo.
            Info = Replace(Info, "VARI=OrderGateway", vOrderSCS) '5.0.2.8
            Info = Replace(Info, "VARI=ConfGateway", vConfirSCS) '5.0.2.8
            Info = Replace(Info, "VARI=TypeGateway", vPayType) '5.0.2.8

            '5.3.9.0
            If Val(vSendType) = 9 Or Val(vSendType) = 10 Then vPayType = "Type"


            ' Hidden shipping inputs are added only when Val(ShippingMethod) is 0, which includes
            ' an empty value. For send types 0, 3, 4 and 8 they are preceded by a new form named
            ' Send that posts to an external order page and runs CheckField on submit. Other types
            ' get the hidden fields alone.
            If Val(ShippingMethod) = 0 Then
                If Val(vSendType) = 0 Or Val(vSendType) = 3 Or Val(vSendType) = 8 Or Val(vSendType) = 4 Then
                    'Google Checkout, PayPal Website Payments Pro and Moneybookers
                    Info = Info & vbCrLf & "<form action='https://www.order-service.example/scspro/order_form/sslorder.asp' target='_blank' method='post' name='Send' OnSubmit='if (CheckField()) return true; else return false;'>" & vbCrLf & "<input type='hidden' name='f_from' value='US'>" & vbCrLf & "<input type='hidden' name='f_from_zip' value='" & Zip & "'>" & vbCrLf & "<input type='hidden' name='f_rate' value='RDP'>" & vbCrLf & "<input type='hidden' name='f_container' value='CP'>" & vbCrLf & "<input type='hidden' name='f_rescom' value='RES'>" & vbCrLf & "<input type='hidden' name='f_Min' value='" & Min0Method & "'>" & vbCrLf & "<input type='hidden' name='f_Max' value='" & Max0Method & "'>" & vbCrLf & "<input type='hidden' name='f_Free' value='" & Free0Method & "'>" & vbCrLf & "<input type='hidden' name='f_AddPrice' value='0'>" & vbCrLf & "<input type='hidden' name='f_Handling' value='" & HandlingFee & "'>" & vbCrLf
                Else
                    Info = Info & vbCrLf & "<input type='hidden' name='f_from' value='US'>" & vbCrLf & "<input type='hidden' name='f_from_zip' value='" & Zip & "'>" & vbCrLf & "<input type='hidden' name='f_rate' value='RDP'>" & vbCrLf & "<input type='hidden' name='f_container' value='CP'>" & vbCrLf & "<input type='hidden' name='f_rescom' value='RES'>" & vbCrLf & "<input type='hidden' name='f_Min' value='" & Min0Method & "'>" & vbCrLf & "<input type='hidden' name='f_Max' value='" & Max0Method & "'>" & vbCrLf & "<input type='hidden' name='f_Free' value='" & Free0Method & "'>" & vbCrLf & "<input type='hidden' name='f_AddPrice' value='0'>" & vbCrLf & "<input type='hidden' name='f_Handling' value='" & HandlingFee & "'>" & vbCrLf
                End If
            End If

            ' The gateway script is chosen by send type. Every type other than 0, 11 and 12 leaves
            ' it empty, so VARI=GatewayInfo simply disappears. Each script walks parent.bill_ix
            ' cart lines and writes numbered inputs starting at 1 from parent.bill_arr1
            ' (description), bill_arr2 (price) and bill_arr3 (quantity).
            Dim CheckoutScript As String = ""

            If Val(vSendType) = 0 Then
                ' After the item lines, a positive parent.coupon_total adds one more line with a
                ' negative price. For example, 3 items and a coupon of 5 give item 4 priced -5
                ' after round_amount. The commented-out currency lines still contain
                ' VARI=Currency, which is replaced later along with the rest.
                CheckoutScript = "//**Google Checkout" & vbCrLf & "var ItemTotal = 0;" & vbCrLf & "for(var i = 0; i < parent.bill_ix; i++)" & vbCrLf & "{" & vbCrLf & "document.write(""<input type='hidden' name='item_name_""+(i+1)+""' value='Item:""+(i+1)+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_description_""+(i+1)+""' value='""+ parent.bill_arr1[i]+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_quantity_""+(i+1)+""' value='""+ parent.bill_arr3[i]+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_price_""+(i+1)+""' value='""+ parent.round_amount(parent.bill_arr2[i])+""'/>"");" & vbCrLf & "//document.write(""<input type='hidden' name='item_currency_""+(i+1)+""' value='VARI=Currency'/>"");" & vbCrLf & "ItemTotal = i + 1;" & vbCrLf & "}" & vbCrLf & "if (parent.coupon_total>0){" & vbCrLf & "document.write(""<input type='hidden' name='item_name_""+(ItemTotal+1)+""' value='Discount'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_description_""+(ItemTotal+1)+""' value='Coupon'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_quantity_""+(ItemTotal+1)+""' value='1'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_price_""+(ItemTotal+1)+""' value='-""+parent.round_amount(parent.coupon_total)+""'/>"");" & vbCrLf & "//document.write(""<input type='hidden' name='item_currency_""+(ItemTotal+1)+""' value='VARI=Currency'/>"");" & vbCrLf & "}" & vbCrLf
            ElseIf Val(vSendType) = 11 Then
                ' Type 11 writes a fixed BRL currency and each item's weight from bill_arr4. A
                ' positive delivery cost becomes one extra item. Its VARI=OrderGateway is filled
                ' only because VARI=GatewayInfo is replaced before VARI=OrderGateway in the
                ' sequence below.
                CheckoutScript = "//**PagSeguro" & vbCrLf & "document.write(""<input type='hidden' name='email_cobranca' value='VARI=OrderGateway'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='tipo' value='CP'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='moeda' value='BRL'/>"");" & vbCrLf & "var ItemTotal = 0;" & vbCrLf & "for(var i = 0; i < parent.bill_ix; i++)" & vbCrLf & "{" & vbCrLf & "document.write(""<input type='hidden' name='item_id_""+(i+1)+""' value='Item:""+(i+1)+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_descr_""+(i+1)+""' value='""+ parent.bill_arr1[i]+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_quant_""+(i+1)+""' value='""+ parent.bill_arr3[i]+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_valor_""+(i+1)+""' value='""+ parent.round_amount(parent.bill_arr2[i])+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_frete_""+(i+1)+""' value='0'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_peso_""+(i+1)+""' value='""+ parent.bill_arr4[i]+""'/>"");" & vbCrLf & "ItemTotal = i + 1;" & vbCrLf & "}" & vbCrLf & "if (parent.actual_deliverycost>0){" & vbCrLf & "document.write(""<input type='hidden' name='item_id_""+(ItemTotal+1)+""' value='Frete'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_descr_""+(ItemTotal+1)+""' value='Frete'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_quant_""+(ItemTotal+1)+""' value='1'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_valor_""+(ItemTotal+1)+""' value='""+parent.round_amount(parent.actual_deliverycost)+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_frete_""+(ItemTotal+1)+""' value='0'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='item_peso_""+(ItemTotal+1)+""' value='0'/>"");" & vbCrLf & "}" & vbCrLf
            ElseIf Val(vSendType) = 12 Then
                ' Type 12 also uses the VARI=OrderGateway marker. Unlike type 11, it sends a
                ' positive delivery cost as a single frete field rather than as an extra item
                ' line.
                CheckoutScript = "//**Pagamento Digital" & vbCrLf & "document.write(""<input type='hidden' name='email_loja' value='VARI=OrderGateway'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='tipo_integracao' value='PAD'/>"");" & vbCrLf & "var ItemTotal = 0;" & vbCrLf & "for(var i = 0; i < parent.bill_ix; i++)" & vbCrLf & "{" & vbCrLf & "document.write(""<input type='hidden' name='produto_codigo_""+(i+1)+""' value='Item:""+(i+1)+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='produto_descricao_""+(i+1)+""' value='""+ parent.bill_arr1[i]+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='produto_qtde_""+(i+1)+""' value='""+ parent.bill_arr3[i]+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='produto_valor_""+(i+1)+""' value='""+ parent.round_amount(parent.bill_arr2[i])+""'/>"");" & vbCrLf & "ItemTotal = i + 1;" & vbCrLf & "}" & vbCrLf & "if (parent.actual_deliverycost>0){" & vbCrLf & "document.write(""<input type='hidden' name='frete' value='""+parent.round_amount(parent.actual_deliverycost)+""'/>"");" & vbCrLf & "}" & vbCrLf
            End If

            ' Despite its name, InputHidden first collects visible table rows. Each enabled slot,
            ' in order 1 to 8, adds a label and a text input named ExtraNField with the configured
            ' size.
            InputHidden = ""
            If vFieldExtra1 Then
                InputHidden = InputHidden & "<tr><td><font face=""Verdana,Arial"" size=""2"">" & vNameExtra1 & ":</font></td><td><input type=""text"" name=""Extra1Field"" size=""" & vSizeExtra1 & """></td></tr>" & vbCrLf
            End If

            If vFieldExtra2 Then
                InputHidden = InputHidden & "<tr><td><font face=""Verdana,Arial"" size=""2"">" & vNameExtra2 & ":</font></td><td><input type=""text"" name=""Extra2Field"" size=""" & vSizeExtra2 & """></td></tr>" & vbCrLf
            End If
            If vFieldExtra3 Then
                InputHidden = InputHidden & "<tr><td><font face=""Verdana,Arial"" size=""2"">" & vNameExtra3 & ":</font></td><td><input type=""text"" name=""Extra3Field"" size=""" & vSizeExtra3 & """></td></tr>" & vbCrLf
            End If
            If vFieldExtra4 Then
                InputHidden = InputHidden & "<tr><td><font face=""Verdana,Arial"" size=""2"">" & vNameExtra4 & ":</font></td><td><input type=""text"" name=""Extra4Field"" size=""" & vSizeExtra4 & """></td></tr>" & vbCrLf
            End If
            If vFieldExtra5 Then
                InputHidden = InputHidden & "<tr><td><font face=""Verdana,Arial"" size=""2"">" & vNameExtra5 & ":</font></td><td><input type=""text"" name=""Extra5Field"" size=""" & vSizeExtra5 & """></td></tr>" & vbCrLf
            End If
            If vFieldExtra6 Then
                InputHidden = InputHidden & "<tr><td><font face=""Verdana,Arial"" size=""2"">" & vNameExtra6 & ":</font></td><td><input type=""text"" name=""Extra6Field"" size=""" & vSizeExtra6 & """></td></tr>" & vbCrLf
            End If
            If vFieldExtra7 Then
                InputHidden = InputHidden & "<tr><td><font face=""Verdana,Arial"" size=""2"">" & vNameExtra7 & ":</font></td><td><input type=""text"" name=""Extra7Field"" size=""" & vSizeExtra7 & """></td></tr>" & vbCrLf
            End If
            If vFieldExtra8 Then
                InputHidden = InputHidden & "<tr><td><font face=""Verdana,Arial"" size=""2"">" & vNameExtra8 & ":</font></td><td><input type=""text"" name=""Extra8Field"" size=""" & vSizeExtra8 & """></td></tr>" & vbCrLf
            End If

            ' The table wrapper and the separator line are added only when at least one slot is
            ' enabled. With none, VARI=ExtraFields is replaced by an empty string.
            If Not InputHidden = "" Then
                InputHidden = "<table border=""0"" cellpadding=""0"">" & InputHidden & "</table>"
            End If

            If Not InputHidden = "" Then
                InputHidden = InputHidden & "<table cellSpacing=""3"" cellPadding=""0"" width=""100%"" border=""0""><tr><td width=""100%"" background=""linebg.gif""><img height=""1"" src=""spac.gif"" width=""76""></td></tr></table>"
            End If


            ' Hidden ExtraNFieldName inputs follow the table, so each posted extra value travels
            ' with its configured label.
            If vFieldExtra1 Then
                InputHidden = InputHidden & "<input type=""hidden"" name=""Extra1FieldName"" value=""" & vNameExtra1 & """>" & vbCrLf
            End If
            If vFieldExtra2 Then
                InputHidden = InputHidden & "<input type=""hidden"" name=""Extra2FieldName"" value=""" & vNameExtra2 & """>" & vbCrLf
            End If
            If vFieldExtra3 Then
                InputHidden = InputHidden & "<input type=""hidden"" name=""Extra3FieldName"" value=""" & vNameExtra3 & """>" & vbCrLf
            End If
            If vFieldExtra4 Then
                InputHidden = InputHidden & "<input type=""hidden"" name=""Extra4FieldName"" value=""" & vNameExtra4 & """>" & vbCrLf
            End If
            If vFieldExtra5 Then
                InputHidden = InputHidden & "<input type=""hidden"" name=""Extra5FieldName"" value=""" & vNameExtra5 & """>" & vbCrLf
            End If
            If vFieldExtra6 Then
                InputHidden = InputHidden & "<input type=""hidden"" name=""Extra6FieldName"" value=""" & vNameExtra6 & """>" & vbCrLf
            End If
            If vFieldExtra7 Then
                InputHidden = InputHidden & "<input type=""hidden"" name=""Extra7FieldName"" value=""" & vNameExtra7 & """>" & vbCrLf
            End If
            If vFieldExtra8 Then
                InputHidden = InputHidden & "<input type=""hidden"" name=""Extra8FieldName"" value=""" & vNameExtra8 & """>" & vbCrLf
            End If

            ' The load script fills each enabled field of the Send form from parent.ExtraFieldN
            ' when that value is non-empty. The save script copies the form values back to the
            ' parent. When each runs depends on where the template places VARI=LoadExtraFields and
            ' VARI=SaveExtraFields.
            Dim vLoadExtraFields As String = ""

            If vFieldExtra1 Then
                vLoadExtraFields = vLoadExtraFields & "if (parent.ExtraField1!='') {Send.Extra1Field.value=parent.ExtraField1;}" & vbCrLf
            End If
            If vFieldExtra2 Then
                vLoadExtraFields = vLoadExtraFields & "if (parent.ExtraField2!='') {Send.Extra2Field.value=parent.ExtraField2;}" & vbCrLf
            End If
            If vFieldExtra3 Then
                vLoadExtraFields = vLoadExtraFields & "if (parent.ExtraField3!='') {Send.Extra3Field.value=parent.ExtraField3;}" & vbCrLf
            End If
            If vFieldExtra4 Then
                vLoadExtraFields = vLoadExtraFields & "if (parent.ExtraField4!='') {Send.Extra4Field.value=parent.ExtraField4;}" & vbCrLf
            End If
            If vFieldExtra5 Then
                vLoadExtraFields = vLoadExtraFields & "if (parent.ExtraField5!='') {Send.Extra5Field.value=parent.ExtraField5;}" & vbCrLf
            End If
            If vFieldExtra6 Then
                vLoadExtraFields = vLoadExtraFields & "if (parent.ExtraField6!='') {Send.Extra6Field.value=parent.ExtraField6;}" & vbCrLf
            End If
            If vFieldExtra7 Then
                vLoadExtraFields = vLoadExtraFields & "if (parent.ExtraField7!='') {Send.Extra7Field.value=parent.ExtraField7;}" & vbCrLf
            End If
            If vFieldExtra8 Then
                vLoadExtraFields = vLoadExtraFields & "if (parent.ExtraField8!='') {Send.Extra8Field.value=parent.ExtraField8;}" & vbCrLf
            End If

            Dim vSaveExtraFields As String = ""

            If vFieldExtra1 Then
                vSaveExtraFields = vSaveExtraFields & "parent.ExtraField1=form.Extra1Field.value;" & vbCrLf
            End If
            If vFieldExtra2 Then
                vSaveExtraFields = vSaveExtraFields & "parent.ExtraField2=form.Extra2Field.value;" & vbCrLf
            End If
            If vFieldExtra3 Then
                vSaveExtraFields = vSaveExtraFields & "parent.ExtraField3=form.Extra3Field.value;" & vbCrLf
            End If
            If vFieldExtra4 Then
                vSaveExtraFields = vSaveExtraFields & "parent.ExtraField4=form.Extra4Field.value;" & vbCrLf
            End If
            If vFieldExtra5 Then
                vSaveExtraFields = vSaveExtraFields & "parent.ExtraField5=form.Extra5Field.value;" & vbCrLf
            End If
            If vFieldExtra6 Then
                vSaveExtraFields = vSaveExtraFields & "parent.ExtraField6=form.Extra6Field.value;" & vbCrLf
            End If
            If vFieldExtra7 Then
                vSaveExtraFields = vSaveExtraFields & "parent.ExtraField7=form.Extra7Field.value;" & vbCrLf
            End If
            If vFieldExtra8 Then
                vSaveExtraFields = vSaveExtraFields & "parent.ExtraField8=form.Extra8Field.value;" & vbCrLf
            End If

            ' From here the template text goes through a fixed sequence of marker replacements.
            ' VARI=GatewayInfo must come before VARI=OrderGateway so that the gateway scripts' own
            ' VARI=OrderGateway gets filled too.
            vCheckOutInfo = AuxRichText.Text

            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=GatewayInfo", CheckoutScript) '5.1.7.6
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=OrderGateway", vOrderSCS)
            ' Once Info is inserted, every later marker replacement also applies to the order-form
            ' HTML and to the hidden fields built above.
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=FormSend", Info)
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=Email", Email)
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=CompanyName", CompanyName) '5.1.3.0
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ExtraFields", InputHidden) '5.1.3.0
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=LoadExtraFields", vLoadExtraFields) '5.1.3.0
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=SaveExtraFields", vSaveExtraFields) '5.1.3.0

            ' The order and confirmation field names depend on send type. Types 0 and 3 use the
            ' literal "Order" with the stored confirmation field. Types 4, 5, 6, 8, 9 and 10 use
            ' the literals "Order" and "Confirmation". Any other type uses both stored names.
            If Val(vSendType) = 0 Or Val(vSendType) = 3 Then
                '5.3.9.0
                vCheckOutInfo = Replace(vCheckOutInfo, "VARI=OrderN", "Order")
                vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ConfirFied", vConfirSCS)
                '/5.3.9.0
            ElseIf Val(vSendType) = 6 Or Val(vSendType) = 5 Or Val(vSendType) = 4 Or Val(vSendType) = 8 Or Val(vSendType) = 9 Or Val(vSendType) = 10 Then
                '5.3.9.0
                vCheckOutInfo = Replace(vCheckOutInfo, "VARI=OrderN", "Order")
                vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ConfirFied", "Confirmation")
                '/5.3.9.0
            Else
                vCheckOutInfo = Replace(vCheckOutInfo, "VARI=OrderN", vOrderSCS) '6.0.9.0
                vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ConfirFied", vConfirSCS)
            End If
            ' The Encrypted setting reaches the page as the text "1" or "0".
            Dim FinalEncrypted As String = "0" '5.2.0.2
            If EnableEncrypted Then
                FinalEncrypted = "1"
            End If
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=PassEncrypt", FinalEncrypted)
            ' The confirmation message is flattened to one line with no double quotes. For
            ' example, "Thanks" CRLF "Bye" becomes "Thanks Bye", and any double quote becomes a
            ' single quote before trimming.
            vMessage = Replace(vMessage, vbCrLf, " ")
            vMessage = Trim(Replace(vMessage, """", "'"))
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=Confirm", vMessage)
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=HandlingFee", HandlingFee) '4.9.0

            ' The Integer 1 converts implicitly to the string "1". Each tax whose shipping flag is
            ' off is set to "0" and written into the matching VARI=ShipVarTaxN marker.
            Dim StrVariTax1 As String = 1
            Dim StrVariTax2 As String = 1
            Dim StrVariTax3 As String = 1
            If Not vTax1Shipping Then '4.3.2.0
                StrVariTax1 = 0
            End If
            If Not vTax2Shipping Then '4.3.2.0
                StrVariTax2 = 0
            End If
            If Not vTax3Shipping Then '4.3.2.0
                StrVariTax3 = 0
            End If
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ShipVarTax1", StrVariTax1) '4.3.2.0
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ShipVarTax2", StrVariTax2) '4.3.2.0
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ShipVarTax3", StrVariTax3) '4.3.2.0

            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=TaxName1", vTaxName1) '4.3.2.0
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=TaxName2", vTaxName2) '4.3.2.0
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=TaxName3", vTaxName3) '4.3.2.0

            ' The shipping colour is white for method 0, including an empty or non-numeric value,
            ' and navy for any other method.
            If Val(ShippingMethod) = 0 Then '4.3.2.0
                vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ShColor", "var vShpColor='#ffffff';" & vbCrLf) '4.3.2.0
            Else '4.3.2.0
                vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ShColor", "var vShpColor='#000080';" & vbCrLf) '4.3.2.0
            End If '4.3.2.0


            ' After this call, the replacements below read the class fields vTaxesTable,
            ' vShippMethod, vLimitMethod and vLocations, so whatever the call leaves in them is
            ' what lands in the page.
            GetLocationsTable(ShippingMethod)

            ' The status caption is set again and LabelNames is updated, then DoEvents repaints
            ' the form.
            If vLanguage = "Portuguese" Then
                StatusStrip1.Items("Status").Text = "Criando informação checkout"
                LabelNames.Text = "Informação CheckOut"
            Else
                StatusStrip1.Items("Status").Text = "Creating checkOut information"
                LabelNames.Text = "CheckOut Information"
            End If
            Application.DoEvents()

            ' VARI=TaxesTable and VARI=TaxName1 to 3 must be replaced before VARI=Tax, because
            ' VARI=Tax is a prefix of all of them. In the other order, VARI=TaxesTable would
            ' become the sales-tax field name followed by "esTable".
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=TaxesTable", vTaxesTable) '5.5.7
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ShippMethod", vShippMethod) '4.0.7b
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=LimitMethod", vLimitMethod) '4.0.7b
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=Country", vLocations) '4.0.7b

            ' The shipping method selection is built for the same method and read back from
            ' vShippMethodSelection.
            GetShippingMethodSelection(ShippingMethod)

            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=ShipMethod", vShippMethodSelection) '4.0.7c
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=TypePayment", vPayType) '4.9.0

            ' This is the local table from GetRangeTable, not the vTaxesTable field used above.
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=RangeTable", TaxesTable)

            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=FormDes", ItmsPage) '5.0.2.8
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=Currency", CurrencyType) '5.1.3.0
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=Total", vFieldTotal) '5.1.8.1
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=Freight", vFieldFreight) '5.1.8.1
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=Tax", vFieldSalesTax) '5.1.8.1
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=Amount", vFieldTotalOrder) '5.1.8.1

            ' Adds a clamp after the template's tax-exemption subtraction. For example, sales_tax
            ' 2 and var_notax 3 give -1, which the added line turns into 0. This only happens if
            ' the template contains that exact statement.
            vCheckOutInfo = Replace(vCheckOutInfo, "sales_tax=sales_tax-parent.var_notax;", "sales_tax=sales_tax-parent.var_notax;" & vbCrLf & "if (sales_tax<0) {sales_tax=0}")

            ' The template's plain submit buttons, with English or Portuguese captions, are
            ' removed when the order-now image exists or when PayPal is the only checkout (type
            ' "3", PayPal on, pay options off). The variants with a leading <p> go first so that
            ' the paragraph tag is removed with the button.
            If System.IO.File.Exists(vAppPath & "\Source\scs_order_now.png") Or (Not vEnablePayOptions And vEnablePayPal And CheckoutType = "3") Then '6.0.9.0 6.1.7.0 6.3.9.7
                vCheckOutInfo = Replace(vCheckOutInfo, "<p><input type=""submit"" value=""Place Your Order"">", "")
                vCheckOutInfo = Replace(vCheckOutInfo, "<input type=""submit"" value=""Place Your Order"">", "")
                vCheckOutInfo = Replace(vCheckOutInfo, "<p><input type=""submit"" value=""Finalizar Compra"">", "")
                vCheckOutInfo = Replace(vCheckOutInfo, "<input type=""submit"" value=""Finalizar Compra"">", "")
            End If

            ' A buttons marker is placed after every closing form tag, including forms that came
            ' from Info, and upper-case tags are lowercased. This runs before the PayPal form is
            ' built, so that form's own closing tag gets no marker when it is inserted.
            vCheckOutInfo = Replace(vCheckOutInfo, "</form>", "</form>" & vbCrLf & "VARI=CheckoutButtons") '5.2.2.0
            vCheckOutInfo = Replace(vCheckOutInfo, "</FORM>", "</form>" & vbCrLf & "VARI=CheckoutButtons") '5.2.2.0

            Dim CheckoutButtons As String = "" '5.1.7.5
            Dim TextOR As String = "" '4.0.6.8-11
            Dim GSTR As String = "" '4.0.6.8-11
            Dim FormpaypalSubmint As String = "" '6.1.6.2
            Dim TextPlaceOrder As String = "" '5.1.7.5
            Dim ImgCheckOutName As String = "" '5.1.7.5

            ' The captions follow vLanguage, and GSTR is the language-specific PayPal button
            ' image.
            If vLanguage = "Portuguese" Then
                TextOR = "OU" '4.0.6.9
                TextPlaceOrder = "Finalizar Compra" '5.1.7.5
                ImgCheckOutName = "Finalizar com PayPal" '5.1.7.5
                GSTR = "https://www.paypal.com/pt_BR/i/btn/btn_xpressCheckout.gif" '4.0.6.8-11
            Else
                TextOR = "OR" '4.0.6.9
                TextPlaceOrder = "Place Your Order" '5.1.7.5
                ImgCheckOutName = "Check out with PayPal" '5.1.7.5
                GSTR = "https://www.paypal.com/en_US/i/btn/btn_xpressCheckout.gif" '4.0.6.8-11
            End If
            ' PayPal buttons are added only for basket type "3" with PayPal enabled. The order-now
            ' image comes before them only when pay options are on and scs_order_now.png exists.
            If vEnablePayPal And CheckoutType = "3" Then '6.0.9.0
                If vEnablePayOptions And System.IO.File.Exists(vAppPath & "\Source\scs_order_now.png") Then '6.0.9.0 4.0.6.9
                    ' In the PayPal button's script, if location and shipping method are filled
                    ' but the pay-type select is empty, it selects option index 1, calls
                    ' PayPalDirect, and then submits paypalform only if CheckField passes.
                    CheckoutButtons = "<br>" & vbCrLf & "<input type=""image"" OnClick=""if (CheckField()) javascript:document.Send.submit(); else return false;"" src=""scs_order_now.png"" border=""0"" align=""top"" alt=""" & TextPlaceOrder & """/>" & vbCrLf & "<b><font size=""2"" face=""Verdana"">" & TextOR & "</font></b>" & vbCrLf & "<input type=""image"" OnClick=""if (document.Send.vLocation.value!='' && document.Send.Shipping_Method.value!='' && document.Send." & vPayType & ".value=='') {Send." & vPayType & "[1].selected ='True'; PayPalDirect();} if (CheckField()) javascript:document.paypalform.submit(); else return false;"" src=""" & GSTR & """ border=""0"" align=""top"" alt=""" & ImgCheckOutName & """/>"
                Else
                    CheckoutButtons = "<br>" & vbCrLf & "<input type=""image"" OnClick=""if (document.Send.vLocation.value!='' && document.Send.Shipping_Method.value!='' && document.Send." & vPayType & ".value=='') {Send." & vPayType & "[1].selected ='True'; PayPalDirect();} if (CheckField()) javascript:document.paypalform.submit(); else return false;"" src=""" & GSTR & """ border=""0"" align=""top"" alt=""" & ImgCheckOutName & """/>"
                End If
                Dim Target As String = "_top"
                Dim Formps As String = ""
                Dim PutInvoice As String = ""
                ' With inventory routing, paypalform posts to the local send_order script, carries
                ' the PayPal endpoint in a hidden Action input, and writes an Inv input from vInv
                ' minus its last character. Otherwise it posts to PayPal directly.
                If EnableUseInventory Then
                    If AddOnScriptType = "PHP Script" Then
                        Formps = "<form action=""send_order.php"" target=""" & Target & """ name=""paypalform"" method=""post"">"
                    Else
                        Formps = "<form action=""send_order.asp"" target=""" & Target & """ name=""paypalform"" method=""post"">"
                    End If
                    Formps = Formps & vbCrLf & "<input type=""hidden"" name=""Action"" value=""https://www.paypal.com/cgi-bin/webscr"">"
                    PutInvoice = "  document.write(""<input type=hidden name='Inv' Value='""+vInv.substring(0,vInv.length-1)+""'/>"");"
                Else
                    Formps = "<form action=""https://www.paypal.com/cgi-bin/webscr"" target=""" & Target & """ name=""paypalform"" method=""post"">"
                End If
                FormpaypalSubmint = Formps & "" & vbCrLf & "<script language=""JavaScript"">" & vbCrLf & "<!--" & vbCrLf & "var ItemTotal = 0;" & vbCrLf & "" & PutInvoice & "" & vbCrLf & "for(var i = 0; i < parent.bill_ix; i++)" & vbCrLf & "{" & vbCrLf & "  document.write(""<input type='hidden' name='item_name_""+(i+1)+""' value='""+parent.bill_arr1[i]+""'/>"");" & vbCrLf & "  document.write(""<input type='hidden' name='quantity_""+(i+1)+""' value='""+parent.bill_arr3[i]+""'/>"");" & vbCrLf & "  document.write(""<input type='hidden' name='amount_""+(i+1)+""' value='""+parent.round_amount(parent.bill_arr2[i])+""'/>"");" & vbCrLf & "  document.write(""<input type='hidden' name='weight_""+(i+1)+""' value='""+parent.round_amount(parent.bill_arr4[i])+""'/>"");" & vbCrLf & "" & _
                                    "if (i==0){" & vbCrLf & "  document.write(""<input type='hidden' name='shipping_""+(i+1)+""' value='""+parent.round_amount(parent.actual_deliverycost)+""'/>"");" & vbCrLf & _
                                    "  document.write(""<input type='hidden' name='shipping2_""+(i+1)+""' value='0'/>"");" & vbCrLf & "   }else{ " & vbCrLf & _
                                    "  document.write(""<input type='hidden' name='shipping_""+(i+1)+""' value='0'/>"");" & vbCrLf & _
                                    "  document.write(""<input type='hidden' name='shipping2_""+(i+1)+""' value='0'/>"");" & vbCrLf & "   }" & vbCrLf & "}" & vbCrLf & "document.write(""<input type='hidden' name='shipping_cart' value='""+parent.round_amount(parent.actual_deliverycost)+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='tax_cart' value='""+parent.round_amount(sales_tax)+""'/>"");" & vbCrLf & "document.write(""<input type='hidden' name='discount_amount_cart' value='""+parent.round_amount(parent.coupon_total)+""'/>"");" & vbCrLf & "//-->" & vbCrLf & "</script>" & vbCrLf & "<input type=""hidden"" name=""cmd"" value=""_cart"">" & vbCrLf & "<input type=""hidden"" name=""upload"" value=""1"">" & vbCrLf & "<input type=""hidden"" name=""business"" value=""" & Email & """>" & vbCrLf & "<input type=""hidden"" name=""image_url"" value=""" & PayPalImageURL & """>" & vbCrLf & "<input type=""hidden"" name=""return"" value=""" & GatewayReturnURL & """>" & vbCrLf & "<input type=""hidden"" name=""cancel_return"" value=""" & GatewayCancelURL & """>" & vbCrLf & "<input type=""hidden"" name=""currency_code"" value=""" & APayPalcurrency & """>" & vbCrLf & "</form>" & vbCrLf
                CheckoutButtons = CheckoutButtons & vbCrLf & vbCrLf & FormpaypalSubmint & vbCrLf
            Else
                ' For other baskets only the order-now image button is added, and only if
                ' scs_order_now.png exists. Otherwise CheckoutButtons stays empty and the marker
                ' is simply removed.
                If System.IO.File.Exists(vAppPath & "\Source\scs_order_now.png") Then '6.0.9.0
                    CheckoutButtons = "<br><input type=""image"" OnClick=""if (CheckField()) javascript:document.Send.submit(); else return false;"" src=""scs_order_now.png"" border=""0"" align=""top"" alt=""" & TextPlaceOrder & """/>" & vbCrLf
                End If
            End If '4.0.6.9
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=CheckoutButtons", CheckoutButtons) '5.2.2.0
            ' The "v" prefix is added after the buttons are built, so for types 3 and 4 the button
            ' script keeps the plain name while the Payment select uses, for example, "vPayType"
            ' instead of "PayType".
            If Val(vSendType) = 3 Or Val(vSendType) = 4 Then vPayType = "v" & vPayType '4.9.0

            ' The default is an empty PayPalDirect, so calls to it from the PayPal button still
            ' resolve when no body is needed.
            Dim SetPayment As String = vbCrLf & "<script language=javascript>" & vbCrLf & "function PayPalDirect()" & vbCrLf & "{" & vbCrLf & "}" & vbCrLf & "</Script>" & vbCrLf
            ' Worked example: with PayPal enabled, the stored "Check^Cash" is uppercased to
            ' "CHECK^CASH" and becomes "PAYPAL^CHECK^CASH" before GetOptions turns it into option
            ' markup. InStr finds "PAYPAL" anywhere in the text, so no second entry is added.
            If Payment <> "" Then
                Payment = UCase(Payment)
                If vEnablePayPal Then
                    If InStr(1, Payment, "PAYPAL") = 0 Then
                        Payment = "PAYPAL^" & Payment
                    End If
                End If
                Payment = GetOptions(Payment)
                ' With pay options off outside type "3", the GetOptions result is discarded and
                ' the select offers only a blank entry and PAYPAL.
                If Not vEnablePayOptions And Not (CheckoutType = "3") Then
                    Payment = "<select name='" & vPayType & "' size='1'><option></option><option value='PAYPAL'>PAYPAL</option></select>" '5.2.1.0
                Else
                    ' PayPalDirect is always defined on this path, because the PayPal button calls
                    ' it: SetPayment starts as the empty stub. Only type "3" with both PayPal and
                    ' pay options gets a body: it hides select PayType1 and shows the read-only
                    ' PAYPAL box.
                    If CheckoutType = "3" And vEnablePayPal And vEnablePayOptions Then
                        SetPayment = vbCrLf & "<script language=javascript>" & vbCrLf & "function PayPalDirect()" & vbCrLf & "{" & vbCrLf & "var obj1 = document.getElementById('PayType1');" & vbCrLf & "obj1.style.display='none';" & vbCrLf & "var obj2 = document.getElementById('PayType2');" & vbCrLf & "obj2.style.display='block';" & vbCrLf & "}" & vbCrLf & "</Script>" & vbCrLf
                    End If
                    Payment = SetPayment & "<select id='PayType1' name='" & vPayType & "' size='1'><option></option><option value='" & Payment & "</option></select><input readonly type=""text"" id=""PayType2"" name=""PayType2"" style=""display:none; float:left;"" value=""PAYPAL"" size=""8"">"
                End If
                ' Double-spaced option tags are collapsed so that the exact-match removals below
                ' can find the PAYPAL option.
                Payment = Replace(Payment, "<option  value=", "<option value=")
                ' The PAYPAL option is removed for type "2", when PayPal is disabled, and for type
                ' "3" with PayPal enabled, where the PayPal button is used instead. It survives
                ' only when PayPal is on and the type is neither "2" nor "3".
                If CheckoutType = "2" Or Not vEnablePayPal Then
                    Payment = Replace(Payment, "<option value='PAYPAL'>PAYPAL</option>", "")
                End If
                If CheckoutType = "3" And vEnablePayPal Then
                    Payment = Replace(Payment, "<option value='PAYPAL'>PAYPAL</option>", "")
                End If
            Else
                ' With no stored payment list, VARI=Payment is removed, unless the type "3"
                ' override below applies.
                Payment = ""
            End If
            ' A PayPal-only basket (type "3", pay options off) always ends with a select holding
            ' only PAYPAL. This overrides whatever was built above, even an empty list. SetPayment
            ' holds at least the empty PayPalDirect stub, so the PayPal button can call it.
            If Not vEnablePayOptions And CheckoutType = "3" Then
                Payment = SetPayment & "<select name='" & vPayType & "' size='1'><option></option><option value='PAYPAL'>PAYPAL</option></select>"
            End If
            ' The payment logo comes from the class field vPaymentLogo, which this method does not
            ' set.
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=Payment", Payment) '5.1.8.1

            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=OrderPaymentLogo", vPaymentLogo) '5.1.9.1

            ' GetCouponCheckOut is called first, and its fields vCouponCheckOutCode and
            ' vCouponBotton are read right after it.
            GetCouponCheckOut() '5.4.0.0
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=CouponCheckOut", vCouponCheckOutCode)
            vCheckOutInfo = Replace(vCheckOutInfo, "VARI=CouponBotton", vCouponBotton) '5.4.0.0

            ' The loader control is emptied, so only vCheckOutInfo keeps the built page.
            AuxRichText.Text = ""
        Catch ex As Exception
            ' Any failure shows "Local-5:" with the message unless vCancel is set. vCheckOutInfo
            ' keeps whatever replacements had already been made.
            If Not vCancel Then MsgBox("Local-5:" & ex.Message)
        End Try

    End Sub
#End Region '5.3.7.5

#End Region


End Class
