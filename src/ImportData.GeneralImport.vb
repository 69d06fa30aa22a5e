Imports System.Environment
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class ImportData
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies the settings in the old store's [General] table into the current store's General,
    ''' Shipping and Discounts rows, then saves all three with one UpdateAll. The target binding
    ''' sources must already sit on an existing row. If General or Shipping is empty, Current is
    ''' Nothing and the first write fails. The Catch then ends the import with nothing saved. Every
    ''' source row overwrites the same target rows, so if the old table holds several rows, the last
    ''' one wins.
    ''' </summary>
    Sub ImportGeneral(ByVal From_DataBasePath As String)
        ' The connection is obtained before the Try. If getting it throws, the Catch below does
        ' not handle it, vCancel is not set, and the exception goes to whoever called
        ' ImportGeneral. This method passes From_DataBasePath on as it is and does not check it
        ' first. The connection is used only for the single read of the old [General] table. The
        ' current store's data is reached through DemoStore6DataSet and TableAdapterManager
        ' instead.
        Dim Con1 As OleDbConnection = GetConnection(From_DataBasePath)
        ' The square brackets delimit the identifier inside the SELECT text built below. The same
        ' string is then reused as the DataTable name, so the SQL and the DataSet lookup both
        ' depend on this one value.
        Dim Ta As String = "[General]"
        Try
            ' Db holds only the rows read from the old database. It is a separate object from
            ' DemoStore6DataSet, which is where the edits go. Nothing in Db is written back to
            ' either database: it exists only to be read through Bi.
            Dim Db As New DataSet
            ' The same bracketed name is passed to Fill and to DataMember below, so the DataTable
            ' inside the DataSet is named "[General]", brackets included. If the string changes in
            ' one place only, the DataMember lookup no longer finds the table.
            Dim Da As New OleDbDataAdapter("Select * From " + Ta, Con1)
            ' Bi is not attached to any control. It works as a cursor over the filled table:
            ' Current returns the row at the present Position, and MoveFirst and MoveNext change
            ' that position.
            Dim Bi As New BindingSource

            ' Fill runs the SELECT and loads every row of the old table into Db in one step,
            ' creating a column for each source column. The quoted names read further down must
            ' match those column names. If the connection is closed when Fill starts, Fill opens
            ' it for the read and closes it again afterwards.
            Da.Fill(Db, Ta)
            ' DataSource is set before DataMember so that the member name can be resolved against
            ' this DataSet. Once both are set, Bi lists the rows of the filled table, and each
            ' Current is a DataRowView over one of those rows.
            Bi.DataSource = Db
            Bi.DataMember = Ta
            ' MoveFirst places the cursor on the first source row so that the first pass reads row
            ' 0. With an empty table there is no row to move to, and the loop below does not run
            ' at all.
            Bi.MoveFirst()
            ' There is one progress step per source row. With an empty source table the maximum is
            ' 0 and the loop body never runs, but the save below still runs with no changes from
            ' this method.
            ImportProgressBar.Maximum = Bi.Count
            ' Value is reset so progress from an earlier run does not carry over. With a single
            ' source row, for example, Maximum is 1, the bar starts at 0 and stands at 1 once that
            ' row has been copied.
            ImportProgressBar.Value = 0
            ' The counter r only bounds the loop. The row actually read is Bi.Current, which
            ' Bi.MoveNext advances at the end of each pass.
            For r As Integer = 0 To Bi.Count - 1

                ' Every field starts as "", so a DBNull column reaches the target as an empty
                ' string rather than as DBNull. The reads below convert whatever the column holds
                ' to String: a Yes/No column arrives as "True" or "False", and a number arrives as
                ' its text.
                Dim General_CompanyName As String = ""
                ' These locals are declared inside the loop body, and the explicit = "" resets
                ' each one on every pass. A null column in the second source row therefore gets ""
                ' and does not keep the first row's value, which a declaration without an
                ' initializer would keep.
                Dim General_Address As String = ""
                Dim General_City As String = ""
                Dim General_State As String = ""
                Dim General_Zip As String = ""
                Dim General_Country As String = ""
                Dim General_Phone As String = ""
                Dim General_Fax As String = ""
                Dim General_Email As String = ""
                Dim General_Payment As String = ""
                Dim General_TaxIn As String = ""
                Dim General_TaxName1 As String = ""
                Dim General_TaxName2 As String = ""
                Dim General_TaxName3 As String = ""
                Dim General_Tax1Shipping As String = ""
                Dim General_Tax2Shipping As String = ""
                Dim General_Tax3Shipping As String = ""
                ' ItemsPerScreen and ItemsRow, which is declared further down, both go to the
                ' General row under the same names.
                Dim General_ItemsPerScreen As String = ""
                Dim General_Size As String = ""
                Dim General_LogoImage As String = ""
                Dim General_LogoW As String = ""
                Dim General_LogoH As String = ""
                Dim General_PriceChange As String = ""
                Dim General_CGIMEM As String = ""
                Dim General_PriceChangeType As String = ""
                Dim General_DispSearch As String = ""
                Dim General_DispBlend As String = ""
                ' DomainName is reshaped before it is written. The slash rule further down runs
                ' only after all the reads are done, so it sees the final value read from the old
                ' row.
                Dim General_DomainName As String = ""
                Dim General_UserFTP As String = ""
                Dim General_Password As String = ""
                Dim General_SiteFTP As String = ""
                Dim General_PathFTP As String = ""
                Dim General_ImagesWidth As String = ""
                Dim General_Heigth As String = ""
                Dim General_MenuWidth As String = ""
                Dim General_CurrencyType As String = ""
                Dim General_AboutUs As String = ""
                Dim General_HtmAbout As String = ""
                Dim General_DisableAbout As String = ""
                Dim General_Confirmation As String = ""
                Dim General_OrderInfo As String = ""
                Dim General_HtmConf As String = ""
                Dim General_Conditions As String = ""
                Dim General_HtmCond As String = ""
                Dim General_DisableCond As String = ""
                Dim General_ContactUs As String = ""
                Dim General_HtmCont As String = ""
                Dim General_DisableCont As String = ""
                Dim General_Keywords As String = ""
                Dim General_Title As String = ""
                Dim General_FirstPage1 As String = ""
                Dim General_FirstPage2 As String = ""
                Dim General_HtmFirst1 As String = ""
                Dim General_HtmFirst2 As String = ""
                Dim General_LinkName1 As String = ""
                Dim General_LinkName2 As String = ""
                Dim General_LinkName3 As String = ""
                Dim General_LinkName4 As String = ""
                Dim General_LinkName5 As String = ""
                Dim General_LinkName6 As String = ""
                Dim General_LinkPath1 As String = ""
                Dim General_LinkPath2 As String = ""
                Dim General_LinkPath3 As String = ""
                Dim General_LinkPath4 As String = ""
                Dim General_LinkPath5 As String = ""
                Dim General_LinkPath6 As String = ""
                Dim General_FixCharge As String = ""
                ' Min, Max and Free each hold six numbered slots, 0 to 5. They are copied slot for
                ' slot into the Shipping row's columns with the same names, so Min3Method lands in
                ' Min3Method.
                Dim General_Min0Method As String = ""
                Dim General_Min1Method As String = ""
                Dim General_Min2Method As String = ""
                Dim General_Min3Method As String = ""
                Dim General_Min4Method As String = ""
                Dim General_Min5Method As String = ""
                Dim General_Max0Method As String = ""
                Dim General_Max1Method As String = ""
                Dim General_Max2Method As String = ""
                Dim General_Max3Method As String = ""
                Dim General_Max4Method As String = ""
                Dim General_Max5Method As String = ""
                Dim General_Free0Method As String = ""
                Dim General_Free1Method As String = ""
                Dim General_Free2Method As String = ""
                Dim General_Free3Method As String = ""
                Dim General_Free4Method As String = ""
                Dim General_Free5Method As String = ""
                ' The Enable flags cover slots 2 to 5 only, and the method names cover 1 to 5,
                ' while Min, Max and Free run from 0 to 5. Each value is copied under its own
                ' number, with no shift between these groups.
                Dim General_Enable2Method As String = ""
                Dim General_Enable3Method As String = ""
                Dim General_Enable4Method As String = ""
                Dim General_Enable5Method As String = ""
                Dim General_Method1Name As String = ""
                Dim General_Method2Name As String = ""
                Dim General_Method3Name As String = ""
                Dim General_Method4Name As String = ""
                Dim General_Method5Name As String = ""
                ' TypeShipping goes to the Shipping row, not to General, together with the
                ' shipping slots below it.
                Dim General_TypeShipping As String = ""
                Dim General_ImageControl As String = ""
                ' Encrypted and PassEncrypt are carried over as they are, next to Password. This
                ' method does not encrypt, decrypt or otherwise transform any of the three.
                Dim General_Encrypted As String = ""
                Dim General_PassEncrypt As String = ""
                Dim General_SendType As String = ""
                ' The nine Field values go to General columns with identical names, in the same
                ' order as they are read.
                Dim General_FieldItems As String = ""
                Dim General_FieldTotal As String = ""
                Dim General_FieldFreight As String = ""
                Dim General_FieldSalesTax As String = ""
                Dim General_FieldTotalOrder As String = ""
                Dim General_FieldPayType As String = ""
                Dim General_FieldOrder As String = ""
                Dim General_FieldConfirmation As String = ""
                Dim General_FieldSendInfo As String = ""
                Dim General_SingleLine As String = ""
                Dim General_DisplayTotalOrder As String = ""
                ' The PayPal and payment-option values are copied to General under their own
                ' names. The only difference is the casing of PayPalcurrency in the old table.
                Dim General_PayPal As String = ""
                Dim General_EnablePayPal As String = ""
                Dim General_PayPalCurrency As String = ""
                Dim General_EnablePayOptions As String = ""
                Dim General_CreditCardField As String = ""
                Dim General_TaxEnable34 As String = ""
                Dim General_TaxEnable35 As String = ""
                Dim General_TaxEnable36 As String = ""
                Dim General_AutoTag As String = ""
                ' The four group names pair with the letters A to D: GroupName1 with PriceGroupA
                ' and QtyGroupA, up to GroupName4 with D. The same values are written twice, once
                ' to General and once to the discount rows D1 to D4.
                Dim General_GroupName1 As String = ""
                Dim General_GroupName2 As String = ""
                Dim General_GroupName3 As String = ""
                Dim General_GroupName4 As String = ""
                Dim General_PriceGroupA As String = ""
                Dim General_PriceGroupB As String = ""
                Dim General_PriceGroupC As String = ""
                Dim General_PriceGroupD As String = ""
                Dim General_QtyGroupA As String = ""
                Dim General_QtyGroupB As String = ""
                Dim General_QtyGroupC As String = ""
                Dim General_QtyGroupD As String = ""
                ' Discount goes to General as it is read. DiscountType is changed from a numeric
                ' code to a label before it is written.
                Dim General_Discount As String = ""
                Dim General_DiscountType As String = ""
                Dim General_ItemsRow As String = ""
                Dim General_Toolbarposition As String = ""
                Dim General_HightToolbar As String = ""
                ' The coupon names 1 to 3 pair with Price1Group to Price3Group and with
                ' Coup1Number to Coup3Number. These feed both General and the coupon rows C1 to
                ' C3, where the number becomes the row's Code.
                Dim General_Coupon1Name As String = ""
                Dim General_Coupon2Name As String = ""
                Dim General_Coupon3Name As String = ""
                Dim General_Price1Group As String = ""
                Dim General_Price2Group As String = ""
                Dim General_Price3Group As String = ""
                Dim General_Coup1Number As String = ""
                Dim General_Coup2Number As String = ""
                Dim General_Coup3Number As String = ""
                Dim General_Coupon As String = ""
                ' CouponType gets the same code-to-label change as DiscountType, but with labels
                ' that end in Coupon instead of Discount.
                Dim General_CouponType As String = ""
                Dim General_MiniOrder As String = ""
                ' The range type and the eleven table boxes, Sh0 to Sh10, are copied to the
                ' Shipping row under unchanged names.
                Dim General_ShRangeType As String = ""
                Dim General_Sh0TableBox As String = ""
                Dim General_Sh1TableBox As String = ""
                Dim General_Sh2TableBox As String = ""
                Dim General_Sh3TableBox As String = ""
                Dim General_Sh4TableBox As String = ""
                Dim General_Sh5TableBox As String = ""
                Dim General_Sh6TableBox As String = ""
                Dim General_Sh7TableBox As String = ""
                Dim General_Sh8TableBox As String = ""
                Dim General_Sh9TableBox As String = ""
                Dim General_Sh10TableBox As String = ""
                ' The Shipping row receives six UPS slots, six USPS slots and two FEDEX slots,
                ' each under the name it was read with.
                Dim General_UPS0 As String = ""
                Dim General_UPS1 As String = ""
                Dim General_UPS2 As String = ""
                Dim General_UPS3 As String = ""
                Dim General_UPS4 As String = ""
                Dim General_UPS5 As String = ""
                Dim General_USPS0 As String = ""
                Dim General_USPS1 As String = ""
                Dim General_USPS2 As String = ""
                Dim General_USPS3 As String = ""
                Dim General_USPS4 As String = ""
                Dim General_USPS5 As String = ""
                Dim General_FEDEX0 As String = ""
                Dim General_FEDEX1 As String = ""
                Dim General_HandlingFee As String = ""
                Dim General_ColorCat As String = ""
                Dim General_ColorMain As String = ""
                Dim General_Color1 As String = ""
                Dim General_Color2 As String = ""
                ' BackupEMail is written to the General column spelled BackupEmail. The two
                ' spellings differ only in the case of one letter.
                Dim General_BackupEMail As String = ""
                ' CouponCheckOut is stored in General as plain text. It is also compared with
                ' "Group 1", "Group 2" and "Group 3" to set the CheckOut flag on each coupon row.
                Dim General_CouponCheckOut As String = ""

                ' The quoted names are the old table's column names, spaces included, and must
                ' match it exactly. If the old table lacks a name, the lookup throws, and the
                ' Catch ends the whole import before anything is saved.
                If Not IsDBNull(Bi.Current("Company Name")) Then General_CompanyName = Bi.Current("Company Name")
                ' Current is typed Object, so each ("name") index is bound late, at run time, to
                ' the DataRowView indexer. A mistyped column name still compiles and fails only
                ' when its line runs. Each column is looked up twice: once for the null test and
                ' once to read the value.
                If Not IsDBNull(Bi.Current("Address")) Then General_Address = Bi.Current("Address")
                If Not IsDBNull(Bi.Current("City")) Then General_City = Bi.Current("City")
                If Not IsDBNull(Bi.Current("State")) Then General_State = Bi.Current("State")
                If Not IsDBNull(Bi.Current("Zip")) Then General_Zip = Bi.Current("Zip")
                If Not IsDBNull(Bi.Current("Country")) Then General_Country = Bi.Current("Country")
                If Not IsDBNull(Bi.Current("Phone")) Then General_Phone = Bi.Current("Phone")
                If Not IsDBNull(Bi.Current("Fax")) Then General_Fax = Bi.Current("Fax")
                If Not IsDBNull(Bi.Current("Email")) Then General_Email = Bi.Current("Email")
                If Not IsDBNull(Bi.Current("Payment")) Then General_Payment = Bi.Current("Payment")
                If Not IsDBNull(Bi.Current("TaxIn")) Then General_TaxIn = Bi.Current("TaxIn")
                If Not IsDBNull(Bi.Current("TaxName1")) Then General_TaxName1 = Bi.Current("TaxName1")
                If Not IsDBNull(Bi.Current("TaxName2")) Then General_TaxName2 = Bi.Current("TaxName2")
                If Not IsDBNull(Bi.Current("TaxName3")) Then General_TaxName3 = Bi.Current("TaxName3")
                If Not IsDBNull(Bi.Current("Tax1Shipping")) Then General_Tax1Shipping = Bi.Current("Tax1Shipping")
                If Not IsDBNull(Bi.Current("Tax2Shipping")) Then General_Tax2Shipping = Bi.Current("Tax2Shipping")
                If Not IsDBNull(Bi.Current("Tax3Shipping")) Then General_Tax3Shipping = Bi.Current("Tax3Shipping")
                ' The old column name contains spaces, while the General column written later is
                ' ItemsPerScreen.
                If Not IsDBNull(Bi.Current("Items per Screen")) Then General_ItemsPerScreen = Bi.Current("Items per Screen")
                If Not IsDBNull(Bi.Current("Size")) Then General_Size = Bi.Current("Size")
                ' The old Logo Image column feeds the General column LogoImage.
                If Not IsDBNull(Bi.Current("Logo Image")) Then General_LogoImage = Bi.Current("Logo Image")
                If Not IsDBNull(Bi.Current("LogoW")) Then General_LogoW = Bi.Current("LogoW")
                If Not IsDBNull(Bi.Current("LogoH")) Then General_LogoH = Bi.Current("LogoH")
                ' The old CGIVAL and CGIUSA columns feed PriceChange and PriceChangeType. Both
                ' values are written twice below, once under the new names and once under CGIVAL
                ' and CGIUSA.
                If Not IsDBNull(Bi.Current("CGIVAL")) Then General_PriceChange = Bi.Current("CGIVAL")
                If Not IsDBNull(Bi.Current("CGIMEM")) Then General_CGIMEM = Bi.Current("CGIMEM")
                If Not IsDBNull(Bi.Current("CGIUSA")) Then General_PriceChangeType = Bi.Current("CGIUSA")
                If Not IsDBNull(Bi.Current("DispSearch")) Then General_DispSearch = Bi.Current("DispSearch")
                If Not IsDBNull(Bi.Current("DispBlend")) Then General_DispBlend = Bi.Current("DispBlend")
                ' The value read here passes through the trailing-slash rule before it reaches
                ' General's DomainName.
                If Not IsDBNull(Bi.Current("Domain Name")) Then General_DomainName = Bi.Current("Domain Name")
                If Not IsDBNull(Bi.Current("User FTP")) Then General_UserFTP = Bi.Current("User FTP")
                ' The password text is read exactly as the old table stores it and is written to
                ' General with no change.
                If Not IsDBNull(Bi.Current("Password")) Then General_Password = Bi.Current("Password")
                If Not IsDBNull(Bi.Current("Site FTP")) Then General_SiteFTP = Bi.Current("Site FTP")
                If Not IsDBNull(Bi.Current("Path FTP")) Then General_PathFTP = Bi.Current("Path FTP")
                ' The old Width column maps to ImagesWidth.
                If Not IsDBNull(Bi.Current("Width")) Then General_ImagesWidth = Bi.Current("Width")
                ' The old column is spelled Heigth, and the lookup has to keep that spelling to
                ' find it.
                If Not IsDBNull(Bi.Current("Heigth")) Then General_Heigth = Bi.Current("Heigth")
                ' Menu Width, with its space, feeds the General column MenuWidth.
                If Not IsDBNull(Bi.Current("Menu Width")) Then General_MenuWidth = Bi.Current("Menu Width")
                If Not IsDBNull(Bi.Current("Currency Type")) Then General_CurrencyType = Bi.Current("Currency Type")
                If Not IsDBNull(Bi.Current("AboutUs")) Then General_AboutUs = Bi.Current("AboutUs")
                If Not IsDBNull(Bi.Current("HtmAbout")) Then General_HtmAbout = Bi.Current("HtmAbout")
                If Not IsDBNull(Bi.Current("DisableAbout")) Then General_DisableAbout = Bi.Current("DisableAbout")
                If Not IsDBNull(Bi.Current("Confirmation")) Then General_Confirmation = Bi.Current("Confirmation")
                If Not IsDBNull(Bi.Current("OrderInfo")) Then General_OrderInfo = Bi.Current("OrderInfo")
                If Not IsDBNull(Bi.Current("HtmConf")) Then General_HtmConf = Bi.Current("HtmConf")
                If Not IsDBNull(Bi.Current("Conditions")) Then General_Conditions = Bi.Current("Conditions")
                If Not IsDBNull(Bi.Current("HtmCond")) Then General_HtmCond = Bi.Current("HtmCond")
                If Not IsDBNull(Bi.Current("DisableCond")) Then General_DisableCond = Bi.Current("DisableCond")
                If Not IsDBNull(Bi.Current("ContactUs")) Then General_ContactUs = Bi.Current("ContactUs")
                If Not IsDBNull(Bi.Current("HtmCont")) Then General_HtmCont = Bi.Current("HtmCont")
                If Not IsDBNull(Bi.Current("DisableCont")) Then General_DisableCont = Bi.Current("DisableCont")
                If Not IsDBNull(Bi.Current("Keywords")) Then General_Keywords = Bi.Current("Keywords")
                If Not IsDBNull(Bi.Current("Title")) Then General_Title = Bi.Current("Title")
                If Not IsDBNull(Bi.Current("First Page1")) Then General_FirstPage1 = Bi.Current("First Page1")
                If Not IsDBNull(Bi.Current("First Page2")) Then General_FirstPage2 = Bi.Current("First Page2")
                If Not IsDBNull(Bi.Current("HtmFirst1")) Then General_HtmFirst1 = Bi.Current("HtmFirst1")
                If Not IsDBNull(Bi.Current("HtmFirst2")) Then General_HtmFirst2 = Bi.Current("HtmFirst2")
                If Not IsDBNull(Bi.Current("LinkName1")) Then General_LinkName1 = Bi.Current("LinkName1")
                If Not IsDBNull(Bi.Current("LinkName2")) Then General_LinkName2 = Bi.Current("LinkName2")
                If Not IsDBNull(Bi.Current("LinkName3")) Then General_LinkName3 = Bi.Current("LinkName3")
                If Not IsDBNull(Bi.Current("LinkName4")) Then General_LinkName4 = Bi.Current("LinkName4")
                If Not IsDBNull(Bi.Current("LinkName5")) Then General_LinkName5 = Bi.Current("LinkName5")
                If Not IsDBNull(Bi.Current("LinkName6")) Then General_LinkName6 = Bi.Current("LinkName6")
                If Not IsDBNull(Bi.Current("LinkPath1")) Then General_LinkPath1 = Bi.Current("LinkPath1")
                If Not IsDBNull(Bi.Current("LinkPath2")) Then General_LinkPath2 = Bi.Current("LinkPath2")
                If Not IsDBNull(Bi.Current("LinkPath3")) Then General_LinkPath3 = Bi.Current("LinkPath3")
                If Not IsDBNull(Bi.Current("LinkPath4")) Then General_LinkPath4 = Bi.Current("LinkPath4")
                If Not IsDBNull(Bi.Current("LinkPath5")) Then General_LinkPath5 = Bi.Current("LinkPath5")
                If Not IsDBNull(Bi.Current("LinkPath6")) Then General_LinkPath6 = Bi.Current("LinkPath6")
                If Not IsDBNull(Bi.Current("FixCharge")) Then General_FixCharge = Bi.Current("FixCharge")
                ' The Min, Max and Free columns have the same names in both databases. Each value
                ' therefore moves to the Shipping column named exactly as the column it was read
                ' from.
                If Not IsDBNull(Bi.Current("Min0Method")) Then General_Min0Method = Bi.Current("Min0Method")
                If Not IsDBNull(Bi.Current("Min1Method")) Then General_Min1Method = Bi.Current("Min1Method")
                If Not IsDBNull(Bi.Current("Min2Method")) Then General_Min2Method = Bi.Current("Min2Method")
                If Not IsDBNull(Bi.Current("Min3Method")) Then General_Min3Method = Bi.Current("Min3Method")
                If Not IsDBNull(Bi.Current("Min4Method")) Then General_Min4Method = Bi.Current("Min4Method")
                If Not IsDBNull(Bi.Current("Min5Method")) Then General_Min5Method = Bi.Current("Min5Method")
                If Not IsDBNull(Bi.Current("Max0Method")) Then General_Max0Method = Bi.Current("Max0Method")
                If Not IsDBNull(Bi.Current("Max1Method")) Then General_Max1Method = Bi.Current("Max1Method")
                If Not IsDBNull(Bi.Current("Max2Method")) Then General_Max2Method = Bi.Current("Max2Method")
                If Not IsDBNull(Bi.Current("Max3Method")) Then General_Max3Method = Bi.Current("Max3Method")
                If Not IsDBNull(Bi.Current("Max4Method")) Then General_Max4Method = Bi.Current("Max4Method")
                If Not IsDBNull(Bi.Current("Max5Method")) Then General_Max5Method = Bi.Current("Max5Method")
                If Not IsDBNull(Bi.Current("Free0Method")) Then General_Free0Method = Bi.Current("Free0Method")
                If Not IsDBNull(Bi.Current("Free1Method")) Then General_Free1Method = Bi.Current("Free1Method")
                If Not IsDBNull(Bi.Current("Free2Method")) Then General_Free2Method = Bi.Current("Free2Method")
                If Not IsDBNull(Bi.Current("Free3Method")) Then General_Free3Method = Bi.Current("Free3Method")
                If Not IsDBNull(Bi.Current("Free4Method")) Then General_Free4Method = Bi.Current("Free4Method")
                If Not IsDBNull(Bi.Current("Free5Method")) Then General_Free5Method = Bi.Current("Free5Method")
                ' The old table is read for Enable2Method to Enable5Method only. No Enable flag
                ' exists for slots 0 or 1 on either side.
                If Not IsDBNull(Bi.Current("Enable2Method")) Then General_Enable2Method = Bi.Current("Enable2Method")
                If Not IsDBNull(Bi.Current("Enable3Method")) Then General_Enable3Method = Bi.Current("Enable3Method")
                If Not IsDBNull(Bi.Current("Enable4Method")) Then General_Enable4Method = Bi.Current("Enable4Method")
                If Not IsDBNull(Bi.Current("Enable5Method")) Then General_Enable5Method = Bi.Current("Enable5Method")
                If Not IsDBNull(Bi.Current("Method1Name")) Then General_Method1Name = Bi.Current("Method1Name")
                If Not IsDBNull(Bi.Current("Method2Name")) Then General_Method2Name = Bi.Current("Method2Name")
                If Not IsDBNull(Bi.Current("Method3Name")) Then General_Method3Name = Bi.Current("Method3Name")
                If Not IsDBNull(Bi.Current("Method4Name")) Then General_Method4Name = Bi.Current("Method4Name")
                If Not IsDBNull(Bi.Current("Method5Name")) Then General_Method5Name = Bi.Current("Method5Name")
                ' TypeShipping is read here and written to the Shipping row, not to General.
                If Not IsDBNull(Bi.Current("TypeShipping")) Then General_TypeShipping = Bi.Current("TypeShipping")
                If Not IsDBNull(Bi.Current("ImageControl")) Then General_ImageControl = Bi.Current("ImageControl")
                If Not IsDBNull(Bi.Current("Encrypted")) Then General_Encrypted = Bi.Current("Encrypted")
                If Not IsDBNull(Bi.Current("PassEncrypt")) Then General_PassEncrypt = Bi.Current("PassEncrypt")
                If Not IsDBNull(Bi.Current("SendType")) Then General_SendType = Bi.Current("SendType")
                ' Each Field column keeps its name between the two databases.
                If Not IsDBNull(Bi.Current("FieldItems")) Then General_FieldItems = Bi.Current("FieldItems")
                If Not IsDBNull(Bi.Current("FieldTotal")) Then General_FieldTotal = Bi.Current("FieldTotal")
                If Not IsDBNull(Bi.Current("FieldFreight")) Then General_FieldFreight = Bi.Current("FieldFreight")
                If Not IsDBNull(Bi.Current("FieldSalesTax")) Then General_FieldSalesTax = Bi.Current("FieldSalesTax")
                If Not IsDBNull(Bi.Current("FieldTotalOrder")) Then General_FieldTotalOrder = Bi.Current("FieldTotalOrder")
                If Not IsDBNull(Bi.Current("FieldPayType")) Then General_FieldPayType = Bi.Current("FieldPayType")
                If Not IsDBNull(Bi.Current("FieldOrder")) Then General_FieldOrder = Bi.Current("FieldOrder")
                If Not IsDBNull(Bi.Current("FieldConfirmation")) Then General_FieldConfirmation = Bi.Current("FieldConfirmation")
                If Not IsDBNull(Bi.Current("FieldSendInfo")) Then General_FieldSendInfo = Bi.Current("FieldSendInfo")
                If Not IsDBNull(Bi.Current("SingleLine")) Then General_SingleLine = Bi.Current("SingleLine")
                If Not IsDBNull(Bi.Current("DisplayTotalOrder")) Then General_DisplayTotalOrder = Bi.Current("DisplayTotalOrder")
                If Not IsDBNull(Bi.Current("PayPal")) Then General_PayPal = Bi.Current("PayPal")
                If Not IsDBNull(Bi.Current("EnablePayPal")) Then General_EnablePayPal = Bi.Current("EnablePayPal")
                ' The old column is PayPalcurrency with a lower-case c. The General column written
                ' later is PayPalCurrency.
                If Not IsDBNull(Bi.Current("PayPalcurrency")) Then General_PayPalCurrency = Bi.Current("PayPalcurrency")
                If Not IsDBNull(Bi.Current("EnablePayOptions")) Then General_EnablePayOptions = Bi.Current("EnablePayOptions")
                If Not IsDBNull(Bi.Current("CreditCardField")) Then General_CreditCardField = Bi.Current("CreditCardField")
                If Not IsDBNull(Bi.Current("TaxEnable34")) Then General_TaxEnable34 = Bi.Current("TaxEnable34")
                If Not IsDBNull(Bi.Current("TaxEnable35")) Then General_TaxEnable35 = Bi.Current("TaxEnable35")
                If Not IsDBNull(Bi.Current("TaxEnable36")) Then General_TaxEnable36 = Bi.Current("TaxEnable36")
                If Not IsDBNull(Bi.Current("AutoTag")) Then General_AutoTag = Bi.Current("AutoTag")
                ' These four names are used twice later: for the General columns and for the Name
                ' of discount rows D1 to D4.
                If Not IsDBNull(Bi.Current("GroupName1")) Then General_GroupName1 = Bi.Current("GroupName1")
                If Not IsDBNull(Bi.Current("GroupName2")) Then General_GroupName2 = Bi.Current("GroupName2")
                If Not IsDBNull(Bi.Current("GroupName3")) Then General_GroupName3 = Bi.Current("GroupName3")
                If Not IsDBNull(Bi.Current("GroupName4")) Then General_GroupName4 = Bi.Current("GroupName4")
                ' PriceGroupA to PriceGroupD become the Discount of rows D1 to D4, and QtyGroupA
                ' to QtyGroupD, read just below, become their Qty.
                If Not IsDBNull(Bi.Current("PriceGroupA")) Then General_PriceGroupA = Bi.Current("PriceGroupA")
                If Not IsDBNull(Bi.Current("PriceGroupB")) Then General_PriceGroupB = Bi.Current("PriceGroupB")
                If Not IsDBNull(Bi.Current("PriceGroupC")) Then General_PriceGroupC = Bi.Current("PriceGroupC")
                If Not IsDBNull(Bi.Current("PriceGroupD")) Then General_PriceGroupD = Bi.Current("PriceGroupD")
                If Not IsDBNull(Bi.Current("QtyGroupA")) Then General_QtyGroupA = Bi.Current("QtyGroupA")
                If Not IsDBNull(Bi.Current("QtyGroupB")) Then General_QtyGroupB = Bi.Current("QtyGroupB")
                If Not IsDBNull(Bi.Current("QtyGroupC")) Then General_QtyGroupC = Bi.Current("QtyGroupC")
                If Not IsDBNull(Bi.Current("QtyGroupD")) Then General_QtyGroupD = Bi.Current("QtyGroupD")
                If Not IsDBNull(Bi.Current("Discount")) Then General_Discount = Bi.Current("Discount")
                ' DiscountType arrives here as the old value, for example "1", and is turned into
                ' a label before it is written.
                If Not IsDBNull(Bi.Current("DiscountType")) Then General_DiscountType = Bi.Current("DiscountType")
                If Not IsDBNull(Bi.Current("ItemsRow")) Then General_ItemsRow = Bi.Current("ItemsRow")
                ' The column ToolbarPosition feeds the variable spelled Toolbarposition, which is
                ' written back to the General column ToolbarPosition.
                If Not IsDBNull(Bi.Current("ToolbarPosition")) Then General_Toolbarposition = Bi.Current("ToolbarPosition")
                If Not IsDBNull(Bi.Current("HightToolbar")) Then General_HightToolbar = Bi.Current("HightToolbar")
                If Not IsDBNull(Bi.Current("Coupon1Name")) Then General_Coupon1Name = Bi.Current("Coupon1Name")
                If Not IsDBNull(Bi.Current("Coupon2Name")) Then General_Coupon2Name = Bi.Current("Coupon2Name")
                If Not IsDBNull(Bi.Current("Coupon3Name")) Then General_Coupon3Name = Bi.Current("Coupon3Name")
                If Not IsDBNull(Bi.Current("Price1Group")) Then General_Price1Group = Bi.Current("Price1Group")
                If Not IsDBNull(Bi.Current("Price2Group")) Then General_Price2Group = Bi.Current("Price2Group")
                If Not IsDBNull(Bi.Current("Price3Group")) Then General_Price3Group = Bi.Current("Price3Group")
                ' The coupon numbers become the Code of rows C1 to C3 and are also stored in
                ' General under the same names.
                If Not IsDBNull(Bi.Current("Coup1Number")) Then General_Coup1Number = Bi.Current("Coup1Number")
                If Not IsDBNull(Bi.Current("Coup2Number")) Then General_Coup2Number = Bi.Current("Coup2Number")
                If Not IsDBNull(Bi.Current("Coup3Number")) Then General_Coup3Number = Bi.Current("Coup3Number")
                If Not IsDBNull(Bi.Current("Coupon")) Then General_Coupon = Bi.Current("Coupon")
                ' CouponType arrives as the old value, for example "2", and is turned into a label
                ' before it is written.
                If Not IsDBNull(Bi.Current("CouponType")) Then General_CouponType = Bi.Current("CouponType")
                If Not IsDBNull(Bi.Current("MiniOrder")) Then General_MiniOrder = Bi.Current("MiniOrder")
                'Ship
                If Not IsDBNull(Bi.Current("ShRangeType")) Then General_ShRangeType = Bi.Current("ShRangeType")
                ' Eleven table boxes, Sh0 to Sh10, are read. The Shipping row has a column of the
                ' same name for each one.
                If Not IsDBNull(Bi.Current("Sh0TableBox")) Then General_Sh0TableBox = Bi.Current("Sh0TableBox")
                If Not IsDBNull(Bi.Current("Sh1TableBox")) Then General_Sh1TableBox = Bi.Current("Sh1TableBox")
                If Not IsDBNull(Bi.Current("Sh2TableBox")) Then General_Sh2TableBox = Bi.Current("Sh2TableBox")
                If Not IsDBNull(Bi.Current("Sh3TableBox")) Then General_Sh3TableBox = Bi.Current("Sh3TableBox")
                If Not IsDBNull(Bi.Current("Sh4TableBox")) Then General_Sh4TableBox = Bi.Current("Sh4TableBox")
                If Not IsDBNull(Bi.Current("Sh5TableBox")) Then General_Sh5TableBox = Bi.Current("Sh5TableBox")
                If Not IsDBNull(Bi.Current("Sh6TableBox")) Then General_Sh6TableBox = Bi.Current("Sh6TableBox")
                If Not IsDBNull(Bi.Current("Sh7TableBox")) Then General_Sh7TableBox = Bi.Current("Sh7TableBox")
                If Not IsDBNull(Bi.Current("Sh8TableBox")) Then General_Sh8TableBox = Bi.Current("Sh8TableBox")
                If Not IsDBNull(Bi.Current("Sh9TableBox")) Then General_Sh9TableBox = Bi.Current("Sh9TableBox")
                If Not IsDBNull(Bi.Current("Sh10TableBox")) Then General_Sh10TableBox = Bi.Current("Sh10TableBox")

                'API Ship
                If Not IsDBNull(Bi.Current("UPS0")) Then General_UPS0 = Bi.Current("UPS0")
                If Not IsDBNull(Bi.Current("UPS1")) Then General_UPS1 = Bi.Current("UPS1")
                If Not IsDBNull(Bi.Current("UPS2")) Then General_UPS2 = Bi.Current("UPS2")
                If Not IsDBNull(Bi.Current("UPS3")) Then General_UPS3 = Bi.Current("UPS3")
                If Not IsDBNull(Bi.Current("UPS4")) Then General_UPS4 = Bi.Current("UPS4")
                If Not IsDBNull(Bi.Current("UPS5")) Then General_UPS5 = Bi.Current("UPS5")
                If Not IsDBNull(Bi.Current("USPS0")) Then General_USPS0 = Bi.Current("USPS0")
                If Not IsDBNull(Bi.Current("USPS1")) Then General_USPS1 = Bi.Current("USPS1")
                If Not IsDBNull(Bi.Current("USPS2")) Then General_USPS2 = Bi.Current("USPS2")
                If Not IsDBNull(Bi.Current("USPS3")) Then General_USPS3 = Bi.Current("USPS3")
                If Not IsDBNull(Bi.Current("USPS4")) Then General_USPS4 = Bi.Current("USPS4")
                If Not IsDBNull(Bi.Current("USPS5")) Then General_USPS5 = Bi.Current("USPS5")
                ' FEDEX has two slots, 0 and 1, where UPS and USPS each have six.
                If Not IsDBNull(Bi.Current("FEDEX0")) Then General_FEDEX0 = Bi.Current("FEDEX0")
                If Not IsDBNull(Bi.Current("FEDEX1")) Then General_FEDEX1 = Bi.Current("FEDEX1")


                ' The old AddOnPrice column becomes the Shipping table's HandlingFee.
                If Not IsDBNull(Bi.Current("AddOnPrice")) Then General_HandlingFee = Bi.Current("AddOnPrice")
                If Not IsDBNull(Bi.Current("ColorCat")) Then General_ColorCat = Bi.Current("ColorCat")
                If Not IsDBNull(Bi.Current("ColorMain")) Then General_ColorMain = Bi.Current("ColorMain")
                If Not IsDBNull(Bi.Current("Color1")) Then General_Color1 = Bi.Current("Color1")
                If Not IsDBNull(Bi.Current("Color2")) Then General_Color2 = Bi.Current("Color2")
                ' The old name BackupEMail differs in case from the General column BackupEmail
                ' that receives it.
                If Not IsDBNull(Bi.Current("BackupEMail")) Then General_BackupEMail = Bi.Current("BackupEMail")
                ' The text read here, such as "Group 2", decides which coupon row gets CheckOut
                ' set to True further down.
                If Not IsDBNull(Bi.Current("CouponCheckOut")) Then General_CouponCheckOut = Bi.Current("CouponCheckOut")
                ' Adds a trailing slash to a non-blank domain name: "abc" becomes "abc/", and
                ' "abc/" stays as it is. A blank or all-space value is left alone, so a lone "/"
                ' is never written.
                If Trim(General_DomainName) <> "" Then
                    ' Mid(s, Len(s), 1) returns the last character, and the Trim test above
                    ' ensures Len is at least 1. Only the raw last character is checked, so "abc "
                    ' ends in a space and becomes "abc /", with the space kept. "abc/" already
                    ' ends in a slash and is left as it is.
                    If Mid(General_DomainName, Len(General_DomainName), 1) <> "/" Then General_DomainName = General_DomainName + "/"
                End If
                ' The old numeric codes are turned into the labels the current store keeps: "1"
                ' becomes "Use % Discount" and "2" becomes "Use $ Discount". Any other value,
                ' including "" or a label already in that form, passes through unchanged. This
                ' must run before DiscountType and CouponType are written below.
                If General_DiscountType = "1" Then General_DiscountType = "Use % Discount"
                ' Each If tests the value as left by the line before it. Once "1" has become "Use
                ' % Discount", the test against "2" is false, so a value is never changed twice.
                If General_DiscountType = "2" Then General_DiscountType = "Use $ Discount"
                ' A CouponType of "2" skips this line and becomes "Use $ Coupon" on the next one.
                ' A CouponType of "3" matches neither line and is written as "3".
                If General_CouponType = "1" Then General_CouponType = "Use % Coupon"
                If General_CouponType = "2" Then General_CouponType = "Use $ Coupon"

                'Tabla General
                GeneralBindingSource.Current("GeneralID") = 1
                ' GeneralID is set to 1 on every pass, whatever the row held before. The row
                ' written is whichever row GeneralBindingSource is on: this method never moves
                ' that source, so each source row overwrites the same target row.
                GeneralBindingSource.Current("CompanyName") = General_CompanyName
                ' Every target column here receives a String or a literal, and the DataTable
                ' converts it to that column's type on assignment. A value that cannot be
                ' converted throws, and the Catch then ends the import.
                GeneralBindingSource.Current("Address") = General_Address
                GeneralBindingSource.Current("City") = General_City
                GeneralBindingSource.Current("State") = General_State
                GeneralBindingSource.Current("Zip") = General_Zip
                GeneralBindingSource.Current("Country") = General_Country
                GeneralBindingSource.Current("Phone") = General_Phone
                GeneralBindingSource.Current("Fax") = General_Fax
                GeneralBindingSource.Current("Email") = General_Email
                ' The old BackupEMail value lands in BackupEmail.
                GeneralBindingSource.Current("BackupEmail") = General_BackupEMail
                GeneralBindingSource.Current("Payment") = General_Payment
                GeneralBindingSource.Current("TaxName1") = General_TaxName1
                GeneralBindingSource.Current("TaxName2") = General_TaxName2
                GeneralBindingSource.Current("TaxName3") = General_TaxName3
                GeneralBindingSource.Current("Tax1Shipping") = General_Tax1Shipping
                GeneralBindingSource.Current("Tax2Shipping") = General_Tax2Shipping
                GeneralBindingSource.Current("Tax3Shipping") = General_Tax3Shipping
                ' ItemsPerScreen holds the old "Items per Screen" value, and ItemsRow holds the
                ' old ItemsRow value.
                GeneralBindingSource.Current("ItemsPerScreen") = General_ItemsPerScreen
                GeneralBindingSource.Current("ItemsRow") = General_ItemsRow
                GeneralBindingSource.Current("LogoImage") = General_LogoImage
                GeneralBindingSource.Current("PriceChange") = General_PriceChange
                GeneralBindingSource.Current("PriceChangeType") = General_PriceChangeType
                ' The value read from ToolbarPosition is written back under the same column name.
                GeneralBindingSource.Current("ToolbarPosition") = General_Toolbarposition
                GeneralBindingSource.Current("HightToolbar") = General_HightToolbar
                ' OrderBy and DispSearch are set to fixed values here rather than taken from the
                ' old database.
                GeneralBindingSource.Current("OrderBy") = 2
                GeneralBindingSource.Current("DispSearch") = True
                ' DispBlend is written with the old text, such as "True" or "False", and the
                ' column converts it.
                GeneralBindingSource.Current("DispBlend") = General_DispBlend
                ' When not blank, DomainName ends in "/" by this point, because of the rule
                ' applied above.
                GeneralBindingSource.Current("DomainName") = General_DomainName
                GeneralBindingSource.Current("UserFTP") = General_UserFTP
                ' The password, Encrypted and PassEncrypt values are written without change, so
                ' they stay together as they were in the old row.
                GeneralBindingSource.Current("Password") = General_Password
                GeneralBindingSource.Current("SiteFTP") = General_SiteFTP
                ' PathFTP is always cleared here. The old Path FTP text is stored in BasketType
                ' further down.
                GeneralBindingSource.Current("PathFTP") = ""
                ' ImageControl is copied across, while ImagesHeigth two lines down ignores the
                ' source height.
                GeneralBindingSource.Current("ImageControl") = General_ImageControl
                GeneralBindingSource.Current("ImagesWidth") = General_ImagesWidth
                ' Image height is always set to 100.
                GeneralBindingSource.Current("ImagesHeigth") = 100
                ' MenuWidth and CurrencyType come from the old Menu Width and Currency Type
                ' columns.
                GeneralBindingSource.Current("MenuWidth") = General_MenuWidth
                GeneralBindingSource.Current("CurrencyType") = General_CurrencyType
                ' The old Confirmation column becomes ConfirmationEmail.
                GeneralBindingSource.Current("ConfirmationEmail") = General_Confirmation
                GeneralBindingSource.Current("Keywords") = General_Keywords
                GeneralBindingSource.Current("Encrypted") = General_Encrypted
                GeneralBindingSource.Current("PassEncrypt") = General_PassEncrypt
                ' SendType and the Field columns after it are copied one to one.
                GeneralBindingSource.Current("SendType") = General_SendType
                GeneralBindingSource.Current("FieldItems") = General_FieldItems
                GeneralBindingSource.Current("FieldTotal") = General_FieldTotal
                GeneralBindingSource.Current("FieldFreight") = General_FieldFreight
                GeneralBindingSource.Current("FieldSalesTax") = General_FieldSalesTax
                GeneralBindingSource.Current("FieldTotalOrder") = General_FieldTotalOrder
                GeneralBindingSource.Current("FieldPayType") = General_FieldPayType
                GeneralBindingSource.Current("FieldOrder") = General_FieldOrder
                GeneralBindingSource.Current("FieldConfirmation") = General_FieldConfirmation
                GeneralBindingSource.Current("FieldSendInfo") = General_FieldSendInfo
                GeneralBindingSource.Current("SingleLine") = General_SingleLine
                GeneralBindingSource.Current("DisplayTotalOrder") = General_DisplayTotalOrder
                ' The PayPal values are written as read. EnablePayPal and EnablePayOptions arrive
                ' as text and are converted by their columns.
                GeneralBindingSource.Current("PayPal") = General_PayPal
                GeneralBindingSource.Current("EnablePayPal") = General_EnablePayPal
                GeneralBindingSource.Current("PayPalCurrency") = General_PayPalCurrency
                GeneralBindingSource.Current("EnablePayOptions") = General_EnablePayOptions
                GeneralBindingSource.Current("CreditCardField") = General_CreditCardField
                ' The group names, prices and quantities are kept in General as well as in the D1
                ' to D4 discount rows filled below.
                GeneralBindingSource.Current("GroupName1") = General_GroupName1
                GeneralBindingSource.Current("GroupName2") = General_GroupName2
                GeneralBindingSource.Current("GroupName3") = General_GroupName3
                GeneralBindingSource.Current("GroupName4") = General_GroupName4
                GeneralBindingSource.Current("PriceGroupA") = General_PriceGroupA
                GeneralBindingSource.Current("PriceGroupB") = General_PriceGroupB
                GeneralBindingSource.Current("PriceGroupC") = General_PriceGroupC
                GeneralBindingSource.Current("PriceGroupD") = General_PriceGroupD
                GeneralBindingSource.Current("QtyGroupA") = General_QtyGroupA
                GeneralBindingSource.Current("QtyGroupB") = General_QtyGroupB
                GeneralBindingSource.Current("QtyGroupC") = General_QtyGroupC
                GeneralBindingSource.Current("QtyGroupD") = General_QtyGroupD
                ' Discount is copied as read. DiscountType holds the label by now: a source "1"
                ' arrives here as "Use % Discount".
                GeneralBindingSource.Current("Discount") = General_Discount
                GeneralBindingSource.Current("DiscountType") = General_DiscountType
                ' The coupon names, prices and numbers are kept in General as well as in the C1 to
                ' C3 rows filled below.
                GeneralBindingSource.Current("Coupon1Name") = General_Coupon1Name
                GeneralBindingSource.Current("Coupon2Name") = General_Coupon2Name
                GeneralBindingSource.Current("Coupon3Name") = General_Coupon3Name
                GeneralBindingSource.Current("Price1Group") = General_Price1Group
                GeneralBindingSource.Current("Price2Group") = General_Price2Group
                GeneralBindingSource.Current("Price3Group") = General_Price3Group
                GeneralBindingSource.Current("Coup1Number") = General_Coup1Number
                GeneralBindingSource.Current("Coup2Number") = General_Coup2Number
                GeneralBindingSource.Current("Coup3Number") = General_Coup3Number
                GeneralBindingSource.Current("Coupon") = General_Coupon
                ' CouponType holds the label by now: a source "1" arrives here as "Use % Coupon".
                GeneralBindingSource.Current("CouponType") = General_CouponType
                ' The raw text is stored as it was read, for example "Group 2". The same text
                ' drives the CheckOut flags set below.
                GeneralBindingSource.Current("CouponCheckOut") = General_CouponCheckOut
                ' MiniOrder goes straight from the old row to General.
                GeneralBindingSource.Current("MiniOrder") = General_MiniOrder
                ' Receives the old Path FTP value read above.
                GeneralBindingSource.Current("BasketType") = General_PathFTP
                'Actualiza Algunos Valores de Price Change o Dispaly Currency
                GeneralBindingSource.Current("CGIVAL") = General_PriceChange
                ' CGIUSA receives the same value as PriceChangeType above, which came from the old
                ' CGIUSA column.
                GeneralBindingSource.Current("CGIUSA") = General_PriceChangeType
                'Tabla ShippMethod
                ShippingBindingSource.Current("ShippingID") = 1
                ' TypeShipping and HandlingFee head the Shipping row. HandlingFee holds the old
                ' AddOnPrice value.
                ShippingBindingSource.Current("TypeShipping") = General_TypeShipping
                ShippingBindingSource.Current("HandlingFee") = General_HandlingFee
                ' The Min, Max and Free slots 0 to 5 are written slot for slot, so the old slot 0
                ' stays slot 0.
                ShippingBindingSource.Current("Min0Method") = General_Min0Method
                ShippingBindingSource.Current("Min1Method") = General_Min1Method
                ShippingBindingSource.Current("Min2Method") = General_Min2Method
                ShippingBindingSource.Current("Min3Method") = General_Min3Method
                ShippingBindingSource.Current("Min4Method") = General_Min4Method
                ShippingBindingSource.Current("Min5Method") = General_Min5Method
                ShippingBindingSource.Current("Max0Method") = General_Max0Method
                ShippingBindingSource.Current("Max1Method") = General_Max1Method
                ShippingBindingSource.Current("Max2Method") = General_Max2Method
                ShippingBindingSource.Current("Max3Method") = General_Max3Method
                ShippingBindingSource.Current("Max4Method") = General_Max4Method
                ShippingBindingSource.Current("Max5Method") = General_Max5Method
                ShippingBindingSource.Current("Free0Method") = General_Free0Method
                ShippingBindingSource.Current("Free1Method") = General_Free1Method
                ShippingBindingSource.Current("Free2Method") = General_Free2Method
                ShippingBindingSource.Current("Free3Method") = General_Free3Method
                ShippingBindingSource.Current("Free4Method") = General_Free4Method
                ShippingBindingSource.Current("Free5Method") = General_Free5Method
                ' The Enable flags 2 to 5 are written under the same numbers they were read with.
                ShippingBindingSource.Current("Enable2Method") = General_Enable2Method
                ShippingBindingSource.Current("Enable3Method") = General_Enable3Method
                ShippingBindingSource.Current("Enable4Method") = General_Enable4Method
                ShippingBindingSource.Current("Enable5Method") = General_Enable5Method
                ' The five method names are copied by number, 1 to 5.
                ShippingBindingSource.Current("Method1Name") = General_Method1Name
                ShippingBindingSource.Current("Method2Name") = General_Method2Name
                ShippingBindingSource.Current("Method3Name") = General_Method3Name
                ShippingBindingSource.Current("Method4Name") = General_Method4Name
                ShippingBindingSource.Current("Method5Name") = General_Method5Name
                ' The range type and the eleven table boxes are copied to the Shipping columns
                ' with the same names.
                ShippingBindingSource.Current("ShRangeType") = General_ShRangeType
                ShippingBindingSource.Current("Sh0TableBox") = General_Sh0TableBox
                ShippingBindingSource.Current("Sh1TableBox") = General_Sh1TableBox
                ShippingBindingSource.Current("Sh2TableBox") = General_Sh2TableBox
                ShippingBindingSource.Current("Sh3TableBox") = General_Sh3TableBox
                ShippingBindingSource.Current("Sh4TableBox") = General_Sh4TableBox
                ShippingBindingSource.Current("Sh5TableBox") = General_Sh5TableBox
                ShippingBindingSource.Current("Sh6TableBox") = General_Sh6TableBox
                ShippingBindingSource.Current("Sh7TableBox") = General_Sh7TableBox
                ShippingBindingSource.Current("Sh8TableBox") = General_Sh8TableBox
                ShippingBindingSource.Current("Sh9TableBox") = General_Sh9TableBox
                ShippingBindingSource.Current("Sh10TableBox") = General_Sh10TableBox
                'APi
                ShippingBindingSource.Current("UPS0") = General_UPS0
                ' The UPS and USPS slots 0 to 5 are copied by number.
                ShippingBindingSource.Current("UPS1") = General_UPS1
                ShippingBindingSource.Current("UPS2") = General_UPS2
                ShippingBindingSource.Current("UPS3") = General_UPS3
                ShippingBindingSource.Current("UPS4") = General_UPS4
                ShippingBindingSource.Current("UPS5") = General_UPS5
                ShippingBindingSource.Current("USPS0") = General_USPS0
                ShippingBindingSource.Current("USPS1") = General_USPS1
                ShippingBindingSource.Current("USPS2") = General_USPS2
                ShippingBindingSource.Current("USPS3") = General_USPS3
                ShippingBindingSource.Current("USPS4") = General_USPS4
                ShippingBindingSource.Current("USPS5") = General_USPS5
                ' The two FEDEX slots finish the Shipping row.
                ShippingBindingSource.Current("FEDEX0") = General_FEDEX0
                ShippingBindingSource.Current("FEDEX1") = General_FEDEX1
                'Tabla Discount
                DiscountsBindingSource.MoveFirst()
                ' Every discount row is visited once for each source row, using the row count
                ' taken when the loop starts.
                For ri As Integer = 0 To DiscountsBindingSource.Count - 1
                    ' A null ID cannot be converted to String, so the import stops here through
                    ' the Catch.
                    Dim ID As String = DiscountsBindingSource.Current("ID")
                    ' Discount groups D1 to D4 take the old group names, prices and quantities A
                    ' to D. They carry no code and are never flagged for checkout.
                    If ID = "D1" Then 'Desc 1
                        ' Row D1 takes its Name from GroupName1.
                        DiscountsBindingSource.Current("Name") = General_GroupName1
                        ' Code is set to "" so that any code the row held before is cleared.
                        DiscountsBindingSource.Current("Code") = ""
                        ' The Discount comes from PriceGroupA and the Qty from QtyGroupA, keeping
                        ' the pairing 1 with A.
                        DiscountsBindingSource.Current("Discount") = General_PriceGroupA
                        DiscountsBindingSource.Current("Qty") = General_QtyGroupA
                        ' CheckOut is forced to False on the discount group rows, whatever
                        ' CouponCheckOut holds.
                        DiscountsBindingSource.Current("CheckOut") = False
                    ElseIf ID = "D2" Then 'Desc 2
                        ' D2 follows the same layout as D1, using group 2 and letter B.
                        DiscountsBindingSource.Current("Name") = General_GroupName2
                        DiscountsBindingSource.Current("Code") = ""
                        DiscountsBindingSource.Current("Discount") = General_PriceGroupB
                        DiscountsBindingSource.Current("Qty") = General_QtyGroupB
                        DiscountsBindingSource.Current("CheckOut") = False
                    ElseIf ID = "D3" Then 'Desc 3
                        ' D3 uses group 3 and letter C.
                        DiscountsBindingSource.Current("Name") = General_GroupName3
                        DiscountsBindingSource.Current("Code") = ""
                        DiscountsBindingSource.Current("Discount") = General_PriceGroupC
                        DiscountsBindingSource.Current("Qty") = General_QtyGroupC
                        DiscountsBindingSource.Current("CheckOut") = False
                    ElseIf ID = "D4" Then 'Desc 4
                        ' D4 uses group 4 and letter D.
                        DiscountsBindingSource.Current("Name") = General_GroupName4
                        DiscountsBindingSource.Current("Code") = ""
                        DiscountsBindingSource.Current("Discount") = General_PriceGroupD
                        DiscountsBindingSource.Current("Qty") = General_QtyGroupD
                        DiscountsBindingSource.Current("CheckOut") = False
                    ElseIf ID = "C1" Then 'Cupon 1
                        ' Coupon row C1 takes its Name from Coupon1Name.
                        DiscountsBindingSource.Current("Name") = General_Coupon1Name
                        ' Code comes from Coup1Number, so the coupon's number becomes the code
                        ' stored on the row.
                        DiscountsBindingSource.Current("Code") = General_Coup1Number
                        ' Discount comes from Price1Group.
                        DiscountsBindingSource.Current("Discount") = General_Price1Group
                        ' Qty is set to the number 0 on every coupon row.
                        DiscountsBindingSource.Current("Qty") = 0
                        ' CheckOut is True only when CouponCheckOut is exactly the matching "Group
                        ' 1", "Group 2" or "Group 3", so at most one coupon is flagged. Any other
                        ' value, including "", clears the flag on all three coupons.
                        If General_CouponCheckOut = "Group 1" Then DiscountsBindingSource.Current("CheckOut") = True Else DiscountsBindingSource.Current("CheckOut") = False
                    ElseIf ID = "C2" Then 'Cupon 2
                        ' C2 follows the same layout as C1, using Coupon2Name, Coup2Number and
                        ' Price2Group.
                        DiscountsBindingSource.Current("Name") = General_Coupon2Name
                        DiscountsBindingSource.Current("Code") = General_Coup2Number
                        DiscountsBindingSource.Current("Discount") = General_Price2Group
                        DiscountsBindingSource.Current("Qty") = 0
                        If General_CouponCheckOut = "Group 2" Then DiscountsBindingSource.Current("CheckOut") = True Else DiscountsBindingSource.Current("CheckOut") = False
                    ElseIf ID = "C3" Then 'Cupon 3
                        ' C3 uses Coupon3Name, Coup3Number and Price3Group.
                        DiscountsBindingSource.Current("Name") = General_Coupon3Name
                        DiscountsBindingSource.Current("Code") = General_Coup3Number
                        DiscountsBindingSource.Current("Discount") = General_Price3Group
                        DiscountsBindingSource.Current("Qty") = 0
                        ' For example, a CouponCheckOut of "Group 3" leaves CheckOut True on C3
                        ' and False on C1 and C2.
                        If General_CouponCheckOut = "Group 3" Then DiscountsBindingSource.Current("CheckOut") = True Else DiscountsBindingSource.Current("CheckOut") = False
                    End If
                    ' MoveNext runs after the If chain for every row. A row whose ID matches none
                    ' of the seven values is left unchanged and still passed over, so the loop
                    ' visits the rows in list order.
                    DiscountsBindingSource.MoveNext()
                    ' DoEvents lets the form repaint and handle input while the discount rows are
                    ' filled.
                    Application.DoEvents()
                Next


                ' DoEvents lets the progress bar repaint before the next source row.
                Application.DoEvents()
                ' The step is counted after the row is fully copied, so the bar reaches its
                ' maximum just as the last source row is done.
                ImportProgressBar.Value = ImportProgressBar.Value + 1
                ' The cursor moves so that the next pass reads the next source row. After the last
                ' row the For bound is reached and the loop ends.
                Bi.MoveNext()
            Next
            ' Validate and the three EndEdit calls commit the edits made through Current into the
            ' DataSet rows. Without them the new values could stay pending and UpdateAll would not
            ' send them, so they must run before the save.
            Me.Validate()
            ' General, Shipping and Discounts are each committed through their own binding source,
            ' and all three must be committed before the single save.
            Me.GeneralBindingSource.EndEdit()
            Me.ShippingBindingSource.EndEdit()
            Me.DiscountsBindingSource.EndEdit()
            ' Writes the three edited tables back to the current store's database in one call. A
            ' failure here also ends in the Catch.
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            ' This line is reached only when every step above has succeeded.
            Con1.Close() : Con1.Dispose()
        Catch ex As Exception
            ' On any failure vCancel is set to True and the message is shown. If the failure comes
            ' before UpdateAll, nothing has been saved, though the in-memory rows may already hold
            ' part of the copied values.
            vCancel = True : MsgBox(ex.Message)
        End Try
    End Sub


End Class
