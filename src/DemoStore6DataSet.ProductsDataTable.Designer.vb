Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProductsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnItemN As Global.System.Data.DataColumn
        
        Private columnCatCtrl As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnL_Htm As Global.System.Data.DataColumn
        
        Private columnD_Htm As Global.System.Data.DataColumn
        
        Private columnSpecial_Price As Global.System.Data.DataColumn
        
        Private columnSales_Price As Global.System.Data.DataColumn
        
        Private columnCost_Price As Global.System.Data.DataColumn
        
        Private columnWeigth As Global.System.Data.DataColumn
        
        Private columnImage As Global.System.Data.DataColumn
        
        Private columnStretchImage As Global.System.Data.DataColumn
        
        Private columnImageW As Global.System.Data.DataColumn
        
        Private columnImageH As Global.System.Data.DataColumn
        
        Private columnCustomize As Global.System.Data.DataColumn
        
        Private columnOptions1 As Global.System.Data.DataColumn
        
        Private columnOptions2 As Global.System.Data.DataColumn
        
        Private columnOptions3 As Global.System.Data.DataColumn
        
        Private columnOptDesc1 As Global.System.Data.DataColumn
        
        Private columnOptDesc2 As Global.System.Data.DataColumn
        
        Private columnOptDesc3 As Global.System.Data.DataColumn
        
        Private columnShowFirstPage As Global.System.Data.DataColumn
        
        Private columnCatKEY As Global.System.Data.DataColumn
        
        Private columnMinQty As Global.System.Data.DataColumn
        
        Private columnMaxQty As Global.System.Data.DataColumn
        
        Private columnSteQty As Global.System.Data.DataColumn
        
        Private columnOnSaleFirst As Global.System.Data.DataColumn
        
        Private columnchkSaleCat As Global.System.Data.DataColumn
        
        Private columnEnable As Global.System.Data.DataColumn
        
        Private columnLImage As Global.System.Data.DataColumn
        
        Private columnLDescription As Global.System.Data.DataColumn
        
        Private columnEnableRegular As Global.System.Data.DataColumn
        
        Private columnDisplayProduct As Global.System.Data.DataColumn
        
        Private columntxtSales As Global.System.Data.DataColumn
        
        Private columntxtRegular As Global.System.Data.DataColumn
        
        Private columnDisplayItemN As Global.System.Data.DataColumn
        
        Private columnDiscountGroup As Global.System.Data.DataColumn
        
        Private columnDisplayOptType As Global.System.Data.DataColumn
        
        Private columnOptionTitle As Global.System.Data.DataColumn
        
        Private columnCouponGroup As Global.System.Data.DataColumn
        
        Private columnNoTax As Global.System.Data.DataColumn
        
        Private columnBrand As Global.System.Data.DataColumn
        
        Private columnDownloadFile As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnTechnicalSpecs As Global.System.Data.DataColumn
        
        Private columnInventory As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Products"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CatCtrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatCtrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L_HtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL_Htm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_HtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Htm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Special_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sales_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSales_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cost_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeigthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeigth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StretchImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStretchImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Options1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptions1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Options2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptions2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Options3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptions3
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductsRow
            Get
                Return CType(Me.Rows(index),ProductsRow)
            End Get
        End Property
        
        Public Event ProductsRowChanging As ProductsRowChangeEventHandler
        
        Public Event ProductsRowChanged As ProductsRowChangeEventHandler
        
        Public Event ProductsRowDeleting As ProductsRowChangeEventHandler
        
        Public Event ProductsRowDeleted As ProductsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProductsRow(ByVal row As ProductsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProductsRow( _
                    ByVal ID As Integer,  _
                    ByVal ItemN As String,  _
                    ByVal parentCategoryRowByCategoryProducts As CategoryRow,  _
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
                    ByVal Inventory As Integer) As ProductsRow
            Dim rowProductsRow As ProductsRow = CType(Me.NewRow,ProductsRow)
            Dim columnValuesArray() As Object = New Object() {ID, ItemN, Nothing, Category, Name, Description, L_Htm, D_Htm, Special_Price, Sales_Price, Cost_Price, Weigth, Image, StretchImage, ImageW, ImageH, Customize, Options1, Options2, Options3, OptDesc1, OptDesc2, OptDesc3, ShowFirstPage, CatKEY, MinQty, MaxQty, SteQty, OnSaleFirst, chkSaleCat, Enable, LImage, LDescription, EnableRegular, DisplayProduct, txtSales, txtRegular, DisplayItemN, DiscountGroup, DisplayOptType, OptionTitle, CouponGroup, NoTax, Brand, DownloadFile, Position, TechnicalSpecs, Inventory}
            If (Not (parentCategoryRowByCategoryProducts) Is Nothing) Then
                columnValuesArray(2) = parentCategoryRowByCategoryProducts(0)
            End If
            rowProductsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductsRow)
            Return rowProductsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ProductsRow
            Return CType(Me.Rows.Find(New Object() {ID}),ProductsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductsDataTable = CType(MyBase.Clone,ProductsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductsDataTable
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
        End Sub
        
    End Class
    
End Class
