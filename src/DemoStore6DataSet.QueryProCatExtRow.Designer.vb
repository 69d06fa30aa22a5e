Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QueryProCatExtRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.MinQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinQty' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.MinQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.MaxQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxQty' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.MaxQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SteQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.SteQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SteQty' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.SteQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSaleFirst() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.OnSaleFirstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSaleFirst' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.OnSaleFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkSaleCat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.chkSaleCatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkSaleCat' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.chkSaleCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.LImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LImage' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.LImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.LDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LDescription' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.LDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableRegular() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.EnableRegularColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableRegular' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.EnableRegularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayProduct() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.DisplayProductColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayProduct' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.DisplayProductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txtSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.txtSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtSales' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.txtSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txtRegular() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.txtRegularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtRegular' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.txtRegularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayItemN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.DisplayItemNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayItemN' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.DisplayItemNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.DiscountGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountGroup' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.DiscountGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOptType() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.DisplayOptTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayOptType' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.DisplayOptTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptionTitle() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.OptionTitleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptionTitle' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.OptionTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CouponGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.CouponGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CouponGroup' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.CouponGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoTax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.NoTaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoTax' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.NoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brand() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.BrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brand' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.BrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.DownloadFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadFile' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.DownloadFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.PositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TechnicalSpecs() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.TechnicalSpecsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TechnicalSpecs' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.TechnicalSpecsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inventory() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.InventoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inventory' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.InventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CategoryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryProCatExt.CategoryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoryID' in table 'QueryProCatExt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryProCatExt.CategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableQueryProCatExt.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.ItemNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNNull()
            Me(Me.tableQueryProCatExt.ItemNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCatCtrlNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.CatCtrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCatCtrlNull()
            Me(Me.tableQueryProCatExt.CatCtrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableQueryProCatExt.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableQueryProCatExt.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableQueryProCatExt.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_HtmNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.L_HtmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_HtmNull()
            Me(Me.tableQueryProCatExt.L_HtmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_HtmNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.D_HtmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_HtmNull()
            Me(Me.tableQueryProCatExt.D_HtmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial_PriceNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.Special_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial_PriceNull()
            Me(Me.tableQueryProCatExt.Special_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSales_PriceNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.Sales_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSales_PriceNull()
            Me(Me.tableQueryProCatExt.Sales_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCost_PriceNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.Cost_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCost_PriceNull()
            Me(Me.tableQueryProCatExt.Cost_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeigthNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.WeigthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeigthNull()
            Me(Me.tableQueryProCatExt.WeigthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.ImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNull()
            Me(Me.tableQueryProCatExt.ImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStretchImageNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.StretchImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStretchImageNull()
            Me(Me.tableQueryProCatExt.StretchImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageWNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.ImageWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageWNull()
            Me(Me.tableQueryProCatExt.ImageWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageHNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.ImageHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageHNull()
            Me(Me.tableQueryProCatExt.ImageHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomizeNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.CustomizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomizeNull()
            Me(Me.tableQueryProCatExt.CustomizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptions1Null() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.Options1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptions1Null()
            Me(Me.tableQueryProCatExt.Options1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptions2Null() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.Options2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptions2Null()
            Me(Me.tableQueryProCatExt.Options2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptions3Null() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.Options3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptions3Null()
            Me(Me.tableQueryProCatExt.Options3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptDesc1Null() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.OptDesc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptDesc1Null()
            Me(Me.tableQueryProCatExt.OptDesc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptDesc2Null() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.OptDesc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptDesc2Null()
            Me(Me.tableQueryProCatExt.OptDesc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptDesc3Null() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.OptDesc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptDesc3Null()
            Me(Me.tableQueryProCatExt.OptDesc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowFirstPageNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.ShowFirstPageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowFirstPageNull()
            Me(Me.tableQueryProCatExt.ShowFirstPageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCatKEYNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.CatKEYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCatKEYNull()
            Me(Me.tableQueryProCatExt.CatKEYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinQtyNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.MinQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinQtyNull()
            Me(Me.tableQueryProCatExt.MinQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxQtyNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.MaxQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxQtyNull()
            Me(Me.tableQueryProCatExt.MaxQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSteQtyNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.SteQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSteQtyNull()
            Me(Me.tableQueryProCatExt.SteQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSaleFirstNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.OnSaleFirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSaleFirstNull()
            Me(Me.tableQueryProCatExt.OnSaleFirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkSaleCatNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.chkSaleCatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkSaleCatNull()
            Me(Me.tableQueryProCatExt.chkSaleCatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableNull()
            Me(Me.tableQueryProCatExt.EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLImageNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.LImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLImageNull()
            Me(Me.tableQueryProCatExt.LImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableQueryProCatExt.LDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLDescriptionNull()
            Me(Me.tableQueryProCatExt.LDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
