Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GeneralDataTable
        Inherits Global.System.Data.TypedTableBase(Of GeneralRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyGroupAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyGroupA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyGroupBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyGroupB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyGroupCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyGroupC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyGroupDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyGroupD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Coupon1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoupon1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Coupon2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoupon2Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Coupon3NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoupon3Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price1GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice1Group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price2GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice2Group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Price3GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice3Group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Coup1NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoup1Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Coup2NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoup2Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Coup3NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoup3Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CouponColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoupon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CouponTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CouponCheckOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponCheckOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MiniOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiniOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BasketTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasketType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CGIVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGIVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CGIUSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGIUSA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableInventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GeneralRow
            Get
                Return CType(Me.Rows(index),GeneralRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGeneralRow(ByVal row As GeneralRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGeneralRow( _
                    ByVal GeneralID As Integer,  _
                    ByVal CompanyName As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal Phone As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal BackupEmail As String,  _
                    ByVal Payment As String,  _
                    ByVal TaxName1 As String,  _
                    ByVal TaxName2 As String,  _
                    ByVal TaxName3 As String,  _
                    ByVal Tax1Shipping As Boolean,  _
                    ByVal Tax2Shipping As Boolean,  _
                    ByVal Tax3Shipping As Boolean,  _
                    ByVal ItemsPerScreen As Double,  _
                    ByVal ItemsRow As Integer,  _
                    ByVal LogoImage As String,  _
                    ByVal PriceChange As Double,  _
                    ByVal PriceChangeType As String,  _
                    ByVal ToolbarPosition As String,  _
                    ByVal HightToolbar As Integer,  _
                    ByVal OrderBy As String,  _
                    ByVal DispSearch As Boolean,  _
                    ByVal DispBlend As Boolean,  _
                    ByVal DomainName As String,  _
                    ByVal UserFTP As String,  _
                    ByVal Password As String,  _
                    ByVal SiteFTP As String,  _
                    ByVal PathFTP As String,  _
                    ByVal ImageControl As Integer,  _
                    ByVal ImagesWidth As Double,  _
                    ByVal ImagesHeigth As Double,  _
                    ByVal MenuWidth As Double,  _
                    ByVal CurrencyType As String,  _
                    ByVal ConfirmationEmail As String,  _
                    ByVal Keywords As String,  _
                    ByVal Encrypted As Boolean,  _
                    ByVal PassEncrypt As Integer,  _
                    ByVal SendType As Double,  _
                    ByVal FieldItems As String,  _
                    ByVal FieldTotal As String,  _
                    ByVal FieldFreight As String,  _
                    ByVal FieldSalesTax As String,  _
                    ByVal FieldTotalOrder As String,  _
                    ByVal FieldPayType As String,  _
                    ByVal FieldOrder As String,  _
                    ByVal FieldConfirmation As String,  _
                    ByVal FieldSendInfo As String,  _
                    ByVal SingleLine As Boolean,  _
                    ByVal DisplayTotalOrder As Boolean,  _
                    ByVal PayPal As String,  _
                    ByVal EnablePayPal As Boolean,  _
                    ByVal PayPalCurrency As String,  _
                    ByVal EnablePayOptions As Boolean,  _
                    ByVal CreditCardField As Boolean,  _
                    ByVal GroupName1 As String,  _
                    ByVal GroupName2 As String,  _
                    ByVal GroupName3 As String,  _
                    ByVal GroupName4 As String,  _
                    ByVal PriceGroupA As Double,  _
                    ByVal PriceGroupB As Double,  _
                    ByVal PriceGroupC As Double,  _
                    ByVal PriceGroupD As Double,  _
                    ByVal QtyGroupA As Integer,  _
                    ByVal QtyGroupB As Integer,  _
                    ByVal QtyGroupC As Integer,  _
                    ByVal QtyGroupD As Integer,  _
                    ByVal Discount As Boolean,  _
                    ByVal DiscountType As String,  _
                    ByVal Coupon1Name As String,  _
                    ByVal Coupon2Name As String,  _
                    ByVal Coupon3Name As String,  _
                    ByVal Price1Group As Double,  _
                    ByVal Price2Group As Double,  _
                    ByVal Price3Group As Double,  _
                    ByVal Coup1Number As Integer,  _
                    ByVal Coup2Number As Integer,  _
                    ByVal Coup3Number As Integer,  _
                    ByVal Coupon As Boolean,  _
                    ByVal CouponType As String,  _
                    ByVal CouponCheckOut As String,  _
                    ByVal MiniOrder As Double,  _
                    ByVal BasketType As String,  _
                    ByVal CGIVAL As Short,  _
                    ByVal CGIUSA As Short,  _
                    ByVal EnableInventory As Boolean) As GeneralRow
            Dim rowGeneralRow As GeneralRow = CType(Me.NewRow,GeneralRow)
            Dim columnValuesArray() As Object = New Object() {GeneralID, CompanyName, Address, City, State, Zip, Country, Phone, Fax, Email, BackupEmail, Payment, TaxName1, TaxName2, TaxName3, Tax1Shipping, Tax2Shipping, Tax3Shipping, ItemsPerScreen, ItemsRow, LogoImage, PriceChange, PriceChangeType, ToolbarPosition, HightToolbar, OrderBy, DispSearch, DispBlend, DomainName, UserFTP, Password, SiteFTP, PathFTP, ImageControl, ImagesWidth, ImagesHeigth, MenuWidth, CurrencyType, ConfirmationEmail, Keywords, Encrypted, PassEncrypt, SendType, FieldItems, FieldTotal, FieldFreight, FieldSalesTax, FieldTotalOrder, FieldPayType, FieldOrder, FieldConfirmation, FieldSendInfo, SingleLine, DisplayTotalOrder, PayPal, EnablePayPal, PayPalCurrency, EnablePayOptions, CreditCardField, GroupName1, GroupName2, GroupName3, GroupName4, PriceGroupA, PriceGroupB, PriceGroupC, PriceGroupD, QtyGroupA, QtyGroupB, QtyGroupC, QtyGroupD, Discount, DiscountType, Coupon1Name, Coupon2Name, Coupon3Name, Price1Group, Price2Group, Price3Group, Coup1Number, Coup2Number, Coup3Number, Coupon, CouponType, CouponCheckOut, MiniOrder, BasketType, CGIVAL, CGIUSA, EnableInventory}
            rowGeneralRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGeneralRow)
            Return rowGeneralRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGeneralID(ByVal GeneralID As Integer) As GeneralRow
            Return CType(Me.Rows.Find(New Object() {GeneralID}),GeneralRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GeneralDataTable = CType(MyBase.Clone,GeneralDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GeneralDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGeneralID = MyBase.Columns("GeneralID")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnBackupEmail = MyBase.Columns("BackupEmail")
            Me.columnPayment = MyBase.Columns("Payment")
            Me.columnTaxName1 = MyBase.Columns("TaxName1")
            Me.columnTaxName2 = MyBase.Columns("TaxName2")
            Me.columnTaxName3 = MyBase.Columns("TaxName3")
            Me.columnTax1Shipping = MyBase.Columns("Tax1Shipping")
            Me.columnTax2Shipping = MyBase.Columns("Tax2Shipping")
            Me.columnTax3Shipping = MyBase.Columns("Tax3Shipping")
            Me.columnItemsPerScreen = MyBase.Columns("ItemsPerScreen")
            Me.columnItemsRow = MyBase.Columns("ItemsRow")
            Me.columnLogoImage = MyBase.Columns("LogoImage")
            Me.columnPriceChange = MyBase.Columns("PriceChange")
            Me.columnPriceChangeType = MyBase.Columns("PriceChangeType")
            Me.columnToolbarPosition = MyBase.Columns("ToolbarPosition")
            Me.columnHightToolbar = MyBase.Columns("HightToolbar")
            Me.columnOrderBy = MyBase.Columns("OrderBy")
            Me.columnDispSearch = MyBase.Columns("DispSearch")
            Me.columnDispBlend = MyBase.Columns("DispBlend")
            Me.columnDomainName = MyBase.Columns("DomainName")
            Me.columnUserFTP = MyBase.Columns("UserFTP")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnSiteFTP = MyBase.Columns("SiteFTP")
            Me.columnPathFTP = MyBase.Columns("PathFTP")
            Me.columnImageControl = MyBase.Columns("ImageControl")
            Me.columnImagesWidth = MyBase.Columns("ImagesWidth")
            Me.columnImagesHeigth = MyBase.Columns("ImagesHeigth")
            Me.columnMenuWidth = MyBase.Columns("MenuWidth")
            Me.columnCurrencyType = MyBase.Columns("CurrencyType")
            Me.columnConfirmationEmail = MyBase.Columns("ConfirmationEmail")
            Me.columnKeywords = MyBase.Columns("Keywords")
            Me.columnEncrypted = MyBase.Columns("Encrypted")
            Me.columnPassEncrypt = MyBase.Columns("PassEncrypt")
            Me.columnSendType = MyBase.Columns("SendType")
            Me.columnFieldItems = MyBase.Columns("FieldItems")
            Me.columnFieldTotal = MyBase.Columns("FieldTotal")
            Me.columnFieldFreight = MyBase.Columns("FieldFreight")
            Me.columnFieldSalesTax = MyBase.Columns("FieldSalesTax")
            Me.columnFieldTotalOrder = MyBase.Columns("FieldTotalOrder")
            Me.columnFieldPayType = MyBase.Columns("FieldPayType")
            Me.columnFieldOrder = MyBase.Columns("FieldOrder")
            Me.columnFieldConfirmation = MyBase.Columns("FieldConfirmation")
            Me.columnFieldSendInfo = MyBase.Columns("FieldSendInfo")
            Me.columnSingleLine = MyBase.Columns("SingleLine")
            Me.columnDisplayTotalOrder = MyBase.Columns("DisplayTotalOrder")
            Me.columnPayPal = MyBase.Columns("PayPal")
            Me.columnEnablePayPal = MyBase.Columns("EnablePayPal")
            Me.columnPayPalCurrency = MyBase.Columns("PayPalCurrency")
            Me.columnEnablePayOptions = MyBase.Columns("EnablePayOptions")
            Me.columnCreditCardField = MyBase.Columns("CreditCardField")
            Me.columnGroupName1 = MyBase.Columns("GroupName1")
            Me.columnGroupName2 = MyBase.Columns("GroupName2")
            Me.columnGroupName3 = MyBase.Columns("GroupName3")
            Me.columnGroupName4 = MyBase.Columns("GroupName4")
            Me.columnPriceGroupA = MyBase.Columns("PriceGroupA")
            Me.columnPriceGroupB = MyBase.Columns("PriceGroupB")
            Me.columnPriceGroupC = MyBase.Columns("PriceGroupC")
            Me.columnPriceGroupD = MyBase.Columns("PriceGroupD")
            Me.columnQtyGroupA = MyBase.Columns("QtyGroupA")
            Me.columnQtyGroupB = MyBase.Columns("QtyGroupB")
            Me.columnQtyGroupC = MyBase.Columns("QtyGroupC")
            Me.columnQtyGroupD = MyBase.Columns("QtyGroupD")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnDiscountType = MyBase.Columns("DiscountType")
            Me.columnCoupon1Name = MyBase.Columns("Coupon1Name")
            Me.columnCoupon2Name = MyBase.Columns("Coupon2Name")
            Me.columnCoupon3Name = MyBase.Columns("Coupon3Name")
            Me.columnPrice1Group = MyBase.Columns("Price1Group")
            Me.columnPrice2Group = MyBase.Columns("Price2Group")
            Me.columnPrice3Group = MyBase.Columns("Price3Group")
            Me.columnCoup1Number = MyBase.Columns("Coup1Number")
            Me.columnCoup2Number = MyBase.Columns("Coup2Number")
            Me.columnCoup3Number = MyBase.Columns("Coup3Number")
            Me.columnCoupon = MyBase.Columns("Coupon")
            Me.columnCouponType = MyBase.Columns("CouponType")
            Me.columnCouponCheckOut = MyBase.Columns("CouponCheckOut")
            Me.columnMiniOrder = MyBase.Columns("MiniOrder")
            Me.columnBasketType = MyBase.Columns("BasketType")
            Me.columnCGIVAL = MyBase.Columns("CGIVAL")
            Me.columnCGIUSA = MyBase.Columns("CGIUSA")
            Me.columnEnableInventory = MyBase.Columns("EnableInventory")
        End Sub
        
    End Class
    
End Class
