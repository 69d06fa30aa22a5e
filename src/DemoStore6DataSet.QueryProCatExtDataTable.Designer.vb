Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QueryProCatExtDataTable
        Inherits Global.System.Data.TypedTableBase(Of QueryProCatExtRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptDesc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptDesc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptDesc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptDesc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptDesc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptDesc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowFirstPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowFirstPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CatKEYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatKEY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SteQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnSaleFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnSaleFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkSaleCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkSaleCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableRegularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableRegular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayProductColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayProduct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txtSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txtRegularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtRegular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayItemNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayItemN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayOptTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayOptType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OptionTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptionTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CouponGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownloadFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TechnicalSpecsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTechnicalSpecs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoryID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As QueryProCatExtRow
            Get
                Return CType(Me.Rows(index),QueryProCatExtRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQueryProCatExtRow(ByVal row As QueryProCatExtRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQueryProCatExtRow( _
                    ByVal ID As Integer,  _
                    ByVal ItemN As String,  _
                    ByVal CatCtrl As Integer,  _
                    ByVal Category As String,  _
                    ByVal Name As String,  _
                    ByVal Description As String,  _
                    ByVal L_Htm As Boolean,  _
                    ByVal D_Htm As Boolean,  _
                    ByVal Special_Price As Double,  _
                    ByVal Sales_Price As Double,  _
                    ByVal Cost_Price As Double,  _
                    ByVal Weigth As Double,  _
                    ByVal Image As String,  _
                    ByVal StretchImage As Boolean,  _
                    ByVal ImageW As Integer,  _
                    ByVal ImageH As Integer,  _
                    ByVal Customize As Boolean,  _
                    ByVal Options1 As Boolean,  _
                    ByVal Options2 As Boolean,  _
                    ByVal Options3 As Boolean,  _
                    ByVal OptDesc1 As String,  _
                    ByVal OptDesc2 As String,  _
                    ByVal OptDesc3 As String,  _
                    ByVal ShowFirstPage As Boolean,  _
                    ByVal CatKEY As Integer,  _
                    ByVal MinQty As Integer,  _
                    ByVal MaxQty As Integer,  _
                    ByVal SteQty As Integer,  _
                    ByVal OnSaleFirst As Boolean,  _
                    ByVal chkSaleCat As Boolean,  _
                    ByVal Enable As Boolean,  _
                    ByVal LImage As String,  _
                    ByVal LDescription As String,  _
                    ByVal EnableRegular As Boolean,  _
                    ByVal DisplayProduct As Boolean,  _
                    ByVal txtSales As String,  _
                    ByVal txtRegular As String,  _
                    ByVal DisplayItemN As Boolean,  _
                    ByVal DiscountGroup As String,  _
                    ByVal DisplayOptType As String,  _
                    ByVal OptionTitle As Boolean,  _
                    ByVal CouponGroup As String,  _
                    ByVal NoTax As Boolean,  _
                    ByVal Brand As String,  _
                    ByVal DownloadFile As String,  _
                    ByVal Position As Integer,  _
                    ByVal TechnicalSpecs As String,  _
                    ByVal Inventory As Integer,  _
                    ByVal CategoryID As Integer) As QueryProCatExtRow
            Dim rowQueryProCatExtRow As QueryProCatExtRow = CType(Me.NewRow,QueryProCatExtRow)
            Dim columnValuesArray() As Object = New Object() {ID, ItemN, CatCtrl, Category, Name, Description, L_Htm, D_Htm, Special_Price, Sales_Price, Cost_Price, Weigth, Image, StretchImage, ImageW, ImageH, Customize, Options1, Options2, Options3, OptDesc1, OptDesc2, OptDesc3, ShowFirstPage, CatKEY, MinQty, MaxQty, SteQty, OnSaleFirst, chkSaleCat, Enable, LImage, LDescription, EnableRegular, DisplayProduct, txtSales, txtRegular, DisplayItemN, DiscountGroup, DisplayOptType, OptionTitle, CouponGroup, NoTax, Brand, DownloadFile, Position, TechnicalSpecs, Inventory, CategoryID}
            rowQueryProCatExtRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQueryProCatExtRow)
            Return rowQueryProCatExtRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QueryProCatExtDataTable = CType(MyBase.Clone,QueryProCatExtDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QueryProCatExtDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnItemN = MyBase.Columns("ItemN")
            Me.columnCatCtrl = MyBase.Columns("CatCtrl")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnL_Htm = MyBase.Columns("L_Htm")
            Me.columnD_Htm = MyBase.Columns("D_Htm")
            Me.columnSpecial_Price = MyBase.Columns("Special Price")
            Me.columnSales_Price = MyBase.Columns("Sales Price")
            Me.columnCost_Price = MyBase.Columns("Cost Price")
            Me.columnWeigth = MyBase.Columns("Weigth")
            Me.columnImage = MyBase.Columns("Image")
            Me.columnStretchImage = MyBase.Columns("StretchImage")
            Me.columnImageW = MyBase.Columns("ImageW")
            Me.columnImageH = MyBase.Columns("ImageH")
            Me.columnCustomize = MyBase.Columns("Customize")
            Me.columnOptions1 = MyBase.Columns("Options1")
            Me.columnOptions2 = MyBase.Columns("Options2")
            Me.columnOptions3 = MyBase.Columns("Options3")
            Me.columnOptDesc1 = MyBase.Columns("OptDesc1")
            Me.columnOptDesc2 = MyBase.Columns("OptDesc2")
            Me.columnOptDesc3 = MyBase.Columns("OptDesc3")
            Me.columnShowFirstPage = MyBase.Columns("ShowFirstPage")
            Me.columnCatKEY = MyBase.Columns("CatKEY")
            Me.columnMinQty = MyBase.Columns("MinQty")
            Me.columnMaxQty = MyBase.Columns("MaxQty")
            Me.columnSteQty = MyBase.Columns("SteQty")
            Me.columnOnSaleFirst = MyBase.Columns("OnSaleFirst")
            Me.columnchkSaleCat = MyBase.Columns("chkSaleCat")
            Me.columnEnable = MyBase.Columns("Enable")
            Me.columnLImage = MyBase.Columns("LImage")
            Me.columnLDescription = MyBase.Columns("LDescription")
            Me.columnEnableRegular = MyBase.Columns("EnableRegular")
            Me.columnDisplayProduct = MyBase.Columns("DisplayProduct")
            Me.columntxtSales = MyBase.Columns("txtSales")
            Me.columntxtRegular = MyBase.Columns("txtRegular")
            Me.columnDisplayItemN = MyBase.Columns("DisplayItemN")
            Me.columnDiscountGroup = MyBase.Columns("DiscountGroup")
            Me.columnDisplayOptType = MyBase.Columns("DisplayOptType")
            Me.columnOptionTitle = MyBase.Columns("OptionTitle")
            Me.columnCouponGroup = MyBase.Columns("CouponGroup")
            Me.columnNoTax = MyBase.Columns("NoTax")
            Me.columnBrand = MyBase.Columns("Brand")
            Me.columnDownloadFile = MyBase.Columns("DownloadFile")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnTechnicalSpecs = MyBase.Columns("TechnicalSpecs")
            Me.columnInventory = MyBase.Columns("Inventory")
            Me.columnCategoryID = MyBase.Columns("CategoryID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnItemN = New Global.System.Data.DataColumn("ItemN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemN)
            Me.columnCatCtrl = New Global.System.Data.DataColumn("CatCtrl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatCtrl)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnL_Htm = New Global.System.Data.DataColumn("L_Htm", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL_Htm)
            Me.columnD_Htm = New Global.System.Data.DataColumn("D_Htm", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Htm)
            Me.columnSpecial_Price = New Global.System.Data.DataColumn("Special Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial_Price)
            Me.columnSales_Price = New Global.System.Data.DataColumn("Sales Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSales_Price)
            Me.columnCost_Price = New Global.System.Data.DataColumn("Cost Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost_Price)
            Me.columnWeigth = New Global.System.Data.DataColumn("Weigth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeigth)
            Me.columnImage = New Global.System.Data.DataColumn("Image", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage)
            Me.columnStretchImage = New Global.System.Data.DataColumn("StretchImage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStretchImage)
            Me.columnImageW = New Global.System.Data.DataColumn("ImageW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageW)
            Me.columnImageH = New Global.System.Data.DataColumn("ImageH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageH)
            Me.columnCustomize = New Global.System.Data.DataColumn("Customize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomize)
            Me.columnOptions1 = New Global.System.Data.DataColumn("Options1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptions1)
            Me.columnOptions2 = New Global.System.Data.DataColumn("Options2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptions2)
            Me.columnOptions3 = New Global.System.Data.DataColumn("Options3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptions3)
            Me.columnOptDesc1 = New Global.System.Data.DataColumn("OptDesc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptDesc1)
            Me.columnOptDesc2 = New Global.System.Data.DataColumn("OptDesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptDesc2)
            Me.columnOptDesc3 = New Global.System.Data.DataColumn("OptDesc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptDesc3)
            Me.columnShowFirstPage = New Global.System.Data.DataColumn("ShowFirstPage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowFirstPage)
            Me.columnCatKEY = New Global.System.Data.DataColumn("CatKEY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatKEY)
            Me.columnMinQty = New Global.System.Data.DataColumn("MinQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinQty)
            Me.columnMaxQty = New Global.System.Data.DataColumn("MaxQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxQty)
            Me.columnSteQty = New Global.System.Data.DataColumn("SteQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteQty)
            Me.columnOnSaleFirst = New Global.System.Data.DataColumn("OnSaleFirst", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnSaleFirst)
            Me.columnchkSaleCat = New Global.System.Data.DataColumn("chkSaleCat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkSaleCat)
            Me.columnEnable = New Global.System.Data.DataColumn("Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable)
            Me.columnLImage = New Global.System.Data.DataColumn("LImage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLImage)
            Me.columnLDescription = New Global.System.Data.DataColumn("LDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLDescription)
            Me.columnEnableRegular = New Global.System.Data.DataColumn("EnableRegular", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableRegular)
            Me.columnDisplayProduct = New Global.System.Data.DataColumn("DisplayProduct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayProduct)
            Me.columntxtSales = New Global.System.Data.DataColumn("txtSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtSales)
            Me.columntxtRegular = New Global.System.Data.DataColumn("txtRegular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtRegular)
            Me.columnDisplayItemN = New Global.System.Data.DataColumn("DisplayItemN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayItemN)
            Me.columnDiscountGroup = New Global.System.Data.DataColumn("DiscountGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountGroup)
            Me.columnDisplayOptType = New Global.System.Data.DataColumn("DisplayOptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOptType)
            Me.columnOptionTitle = New Global.System.Data.DataColumn("OptionTitle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionTitle)
            Me.columnCouponGroup = New Global.System.Data.DataColumn("CouponGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponGroup)
            Me.columnNoTax = New Global.System.Data.DataColumn("NoTax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoTax)
            Me.columnBrand = New Global.System.Data.DataColumn("Brand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrand)
            Me.columnDownloadFile = New Global.System.Data.DataColumn("DownloadFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadFile)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnTechnicalSpecs = New Global.System.Data.DataColumn("TechnicalSpecs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTechnicalSpecs)
            Me.columnInventory = New Global.System.Data.DataColumn("Inventory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventory)
            Me.columnCategoryID = New Global.System.Data.DataColumn("CategoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryID)
            Me.columnItemN.MaxLength = 50
            Me.columnCategory.MaxLength = 536870910
            Me.columnName.MaxLength = 201
            Me.columnDescription.MaxLength = 536870910
            Me.columnImage.MaxLength = 50
            Me.columnOptDesc1.MaxLength = 536870910
            Me.columnOptDesc2.MaxLength = 536870910
            Me.columnOptDesc3.MaxLength = 536870910
            Me.columnLImage.MaxLength = 50
            Me.columnLDescription.MaxLength = 536870910
            Me.columntxtSales.MaxLength = 50
            Me.columntxtRegular.MaxLength = 50
            Me.columnDiscountGroup.MaxLength = 50
            Me.columnDisplayOptType.MaxLength = 50
            Me.columnCouponGroup.MaxLength = 50
            Me.columnBrand.MaxLength = 250
            Me.columnDownloadFile.MaxLength = 250
            Me.columnTechnicalSpecs.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQueryProCatExtRow() As QueryProCatExtRow
            Return CType(Me.NewRow,QueryProCatExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QueryProCatExtRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QueryProCatExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent QueryProCatExtRowChanged(Me, New QueryProCatExtRowChangeEvent(CType(e.Row,QueryProCatExtRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent QueryProCatExtRowChanging(Me, New QueryProCatExtRowChangeEvent(CType(e.Row,QueryProCatExtRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent QueryProCatExtRowDeleted(Me, New QueryProCatExtRowChangeEvent(CType(e.Row,QueryProCatExtRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent QueryProCatExtRowDeleting(Me, New QueryProCatExtRowChangeEvent(CType(e.Row,QueryProCatExtRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQueryProCatExtRow(ByVal row As QueryProCatExtRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DemoStore6DataSet = New DemoStore6DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "QueryProCatExtDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
