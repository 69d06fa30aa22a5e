Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QueryRelatedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.LImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LImage' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.LImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.LDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LDescription' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.LDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableRegular() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.EnableRegularColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableRegular' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.EnableRegularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayProduct() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.DisplayProductColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayProduct' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.DisplayProductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txtSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.txtSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtSales' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.txtSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txtRegular() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.txtRegularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtRegular' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.txtRegularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayItemN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.DisplayItemNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayItemN' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.DisplayItemNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.DiscountGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountGroup' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.DiscountGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOptType() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.DisplayOptTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayOptType' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.DisplayOptTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OptionTitle() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.OptionTitleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptionTitle' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.OptionTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CouponGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.CouponGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CouponGroup' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.CouponGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoTax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.NoTaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoTax' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.NoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brand() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.BrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brand' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.BrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DownloadFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.DownloadFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadFile' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.DownloadFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.PositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TechnicalSpecs() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.TechnicalSpecsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TechnicalSpecs' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.TechnicalSpecsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inventory() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryRelated.InventoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inventory' in table 'QueryRelated' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryRelated.InventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelatedIDNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.RelatedIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelatedIDNull()
            Me(Me.tableQueryRelated.RelatedIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelKeyNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.RelKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelKeyNull()
            Me(Me.tableQueryRelated.RelKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProKeyNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.ProKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProKeyNull()
            Me(Me.tableQueryRelated.ProKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableQueryRelated.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.ItemNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNNull()
            Me(Me.tableQueryRelated.ItemNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCatCtrlNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.CatCtrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCatCtrlNull()
            Me(Me.tableQueryRelated.CatCtrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableQueryRelated.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableQueryRelated.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableQueryRelated.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL_HtmNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.L_HtmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL_HtmNull()
            Me(Me.tableQueryRelated.L_HtmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_HtmNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.D_HtmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_HtmNull()
            Me(Me.tableQueryRelated.D_HtmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial_PriceNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.Special_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial_PriceNull()
            Me(Me.tableQueryRelated.Special_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSales_PriceNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.Sales_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSales_PriceNull()
            Me(Me.tableQueryRelated.Sales_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCost_PriceNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.Cost_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCost_PriceNull()
            Me(Me.tableQueryRelated.Cost_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeigthNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.WeigthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeigthNull()
            Me(Me.tableQueryRelated.WeigthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.ImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNull()
            Me(Me.tableQueryRelated.ImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStretchImageNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.StretchImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStretchImageNull()
            Me(Me.tableQueryRelated.StretchImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageWNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.ImageWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageWNull()
            Me(Me.tableQueryRelated.ImageWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageHNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.ImageHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageHNull()
            Me(Me.tableQueryRelated.ImageHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomizeNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.CustomizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomizeNull()
            Me(Me.tableQueryRelated.CustomizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptions1Null() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.Options1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptions1Null()
            Me(Me.tableQueryRelated.Options1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptions2Null() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.Options2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptions2Null()
            Me(Me.tableQueryRelated.Options2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptions3Null() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.Options3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptions3Null()
            Me(Me.tableQueryRelated.Options3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptDesc1Null() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.OptDesc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptDesc1Null()
            Me(Me.tableQueryRelated.OptDesc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptDesc2Null() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.OptDesc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptDesc2Null()
            Me(Me.tableQueryRelated.OptDesc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptDesc3Null() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.OptDesc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptDesc3Null()
            Me(Me.tableQueryRelated.OptDesc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowFirstPageNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.ShowFirstPageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowFirstPageNull()
            Me(Me.tableQueryRelated.ShowFirstPageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCatKEYNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.CatKEYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCatKEYNull()
            Me(Me.tableQueryRelated.CatKEYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinQtyNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.MinQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinQtyNull()
            Me(Me.tableQueryRelated.MinQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxQtyNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.MaxQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxQtyNull()
            Me(Me.tableQueryRelated.MaxQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSteQtyNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.SteQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSteQtyNull()
            Me(Me.tableQueryRelated.SteQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSaleFirstNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.OnSaleFirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSaleFirstNull()
            Me(Me.tableQueryRelated.OnSaleFirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkSaleCatNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.chkSaleCatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkSaleCatNull()
            Me(Me.tableQueryRelated.chkSaleCatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableNull()
            Me(Me.tableQueryRelated.EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLImageNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.LImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLImageNull()
            Me(Me.tableQueryRelated.LImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.LDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLDescriptionNull()
            Me(Me.tableQueryRelated.LDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableRegularNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.EnableRegularColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableRegularNull()
            Me(Me.tableQueryRelated.EnableRegularColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayProductNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.DisplayProductColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayProductNull()
            Me(Me.tableQueryRelated.DisplayProductColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtSalesNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.txtSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtSalesNull()
            Me(Me.tableQueryRelated.txtSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtRegularNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.txtRegularColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtRegularNull()
            Me(Me.tableQueryRelated.txtRegularColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayItemNNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.DisplayItemNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayItemNNull()
            Me(Me.tableQueryRelated.DisplayItemNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountGroupNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.DiscountGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountGroupNull()
            Me(Me.tableQueryRelated.DiscountGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayOptTypeNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.DisplayOptTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayOptTypeNull()
            Me(Me.tableQueryRelated.DisplayOptTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOptionTitleNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.OptionTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOptionTitleNull()
            Me(Me.tableQueryRelated.OptionTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouponGroupNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.CouponGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouponGroupNull()
            Me(Me.tableQueryRelated.CouponGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoTaxNull() As Boolean
            Return Me.IsNull(Me.tableQueryRelated.NoTaxColumn)
        End Function
        
    End Class
    
End Class
