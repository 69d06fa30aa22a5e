Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QueryProCatExtRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableRegularNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.EnableRegularColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableRegularNull()
            Me(Me.tableQueryProCatExt.EnableRegularColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayProductNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.DisplayProductColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayProductNull()
            Me(Me.tableQueryProCatExt.DisplayProductColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtSalesNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.txtSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtSalesNull()
            Me(Me.tableQueryProCatExt.txtSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtRegularNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.txtRegularColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtRegularNull()
            Me(Me.tableQueryProCatExt.txtRegularColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayItemNNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.DisplayItemNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayItemNNull()
            Me(Me.tableQueryProCatExt.DisplayItemNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountGroupNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.DiscountGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountGroupNull()
            Me(Me.tableQueryProCatExt.DiscountGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayOptTypeNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.DisplayOptTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayOptTypeNull()
            Me(Me.tableQueryProCatExt.DisplayOptTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptionTitleNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.OptionTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptionTitleNull()
            Me(Me.tableQueryProCatExt.OptionTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouponGroupNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.CouponGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouponGroupNull()
            Me(Me.tableQueryProCatExt.CouponGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoTaxNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.NoTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoTaxNull()
            Me(Me.tableQueryProCatExt.NoTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrandNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.BrandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrandNull()
            Me(Me.tableQueryProCatExt.BrandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDownloadFileNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.DownloadFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDownloadFileNull()
            Me(Me.tableQueryProCatExt.DownloadFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableQueryProCatExt.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTechnicalSpecsNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.TechnicalSpecsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTechnicalSpecsNull()
            Me(Me.tableQueryProCatExt.TechnicalSpecsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInventoryNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.InventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInventoryNull()
            Me(Me.tableQueryProCatExt.InventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryIDNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.CategoryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryIDNull()
            Me(Me.tableQueryProCatExt.CategoryIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QueryRelatedRow
        Inherits Global.System.Data.DataRow
        
        Private tableQueryRelated As QueryRelatedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQueryRelated = CType(Me.Table,QueryRelatedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelatedID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.RelatedIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelatedID' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.RelatedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.RelKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelKey' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.RelKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.ProKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProKey' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.ProKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemN() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.ItemNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemN' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.ItemNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatCtrl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.CatCtrlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CatCtrl' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.CatCtrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L_Htm() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.L_HtmColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L_Htm' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.L_HtmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Htm() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.D_HtmColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_Htm' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.D_HtmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special_Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.Special_PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special Price' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.Special_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sales_Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.Sales_PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sales Price' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.Sales_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost_Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.Cost_PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost Price' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.Cost_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weigth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.WeigthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weigth' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.WeigthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.ImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StretchImage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.StretchImageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StretchImage' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.StretchImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.ImageWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageW' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.ImageWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.ImageHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageH' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.ImageHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Customize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.CustomizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Customize' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.CustomizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Options1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.Options1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Options1' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.Options1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Options2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.Options2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Options2' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.Options2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Options3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.Options3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Options3' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.Options3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptDesc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.OptDesc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptDesc1' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.OptDesc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptDesc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.OptDesc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptDesc2' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.OptDesc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptDesc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.OptDesc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptDesc3' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.OptDesc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowFirstPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.ShowFirstPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowFirstPage' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.ShowFirstPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatKEY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.CatKEYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CatKEY' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.CatKEYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.MinQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinQty' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.MinQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.MaxQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxQty' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.MaxQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SteQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.SteQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SteQty' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.SteQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSaleFirst() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.OnSaleFirstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSaleFirst' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.OnSaleFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkSaleCat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.chkSaleCatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkSaleCat' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.chkSaleCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.EnableColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
