Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GeneralRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayPalCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.PayPalCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayPalCurrency' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.PayPalCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnablePayOptions() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.EnablePayOptionsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnablePayOptions' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.EnablePayOptionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditCardField() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CreditCardFieldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditCardField' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CreditCardFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.GroupName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName1' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.GroupName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.GroupName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName2' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.GroupName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.GroupName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName3' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.GroupName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.GroupName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName4' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.GroupName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceGroupA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.PriceGroupAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceGroupA' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.PriceGroupAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceGroupB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.PriceGroupBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceGroupB' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.PriceGroupBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceGroupC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.PriceGroupCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceGroupC' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.PriceGroupCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceGroupD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.PriceGroupDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceGroupD' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.PriceGroupDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyGroupA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.QtyGroupAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyGroupA' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.QtyGroupAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyGroupB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.QtyGroupBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyGroupB' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.QtyGroupBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyGroupC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.QtyGroupCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyGroupC' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.QtyGroupCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyGroupD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.QtyGroupDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyGroupD' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.QtyGroupDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.DiscountColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.DiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountType' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.DiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coupon1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Coupon1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon1Name' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Coupon1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coupon2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Coupon2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon2Name' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Coupon2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coupon3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Coupon3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon3Name' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Coupon3NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price1Group() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Price1GroupColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price1Group' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Price1GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price2Group() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Price2GroupColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price2Group' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Price2GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price3Group() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Price3GroupColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price3Group' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Price3GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coup1Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Coup1NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coup1Number' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Coup1NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coup2Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Coup2NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coup2Number' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Coup2NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coup3Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Coup3NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coup3Number' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Coup3NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coupon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CouponColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CouponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CouponType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CouponTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CouponType' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CouponTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CouponCheckOut() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CouponCheckOutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CouponCheckOut' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CouponCheckOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MiniOrder() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.MiniOrderColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiniOrder' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.MiniOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BasketType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.BasketTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BasketType' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.BasketTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGIVAL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CGIVALColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGIVAL' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CGIVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGIUSA() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CGIUSAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGIUSA' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CGIUSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableInventory() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.EnableInventoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableInventory' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.EnableInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableGeneral.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableGeneral.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableGeneral.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableGeneral.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipNull()
            Me(Me.tableGeneral.ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableGeneral.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableGeneral.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableGeneral.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableGeneral.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackupEmailNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.BackupEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackupEmailNull()
            Me(Me.tableGeneral.BackupEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentNull()
            Me(Me.tableGeneral.PaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxName1Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.TaxName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxName1Null()
            Me(Me.tableGeneral.TaxName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxName2Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.TaxName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxName2Null()
            Me(Me.tableGeneral.TaxName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxName3Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.TaxName3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxName3Null()
            Me(Me.tableGeneral.TaxName3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax1ShippingNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Tax1ShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax1ShippingNull()
            Me(Me.tableGeneral.Tax1ShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax2ShippingNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Tax2ShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax2ShippingNull()
            Me(Me.tableGeneral.Tax2ShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax3ShippingNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Tax3ShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax3ShippingNull()
            Me(Me.tableGeneral.Tax3ShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemsPerScreenNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.ItemsPerScreenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemsPerScreenNull()
            Me(Me.tableGeneral.ItemsPerScreenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemsRowNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.ItemsRowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemsRowNull()
            Me(Me.tableGeneral.ItemsRowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoImageNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.LogoImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoImageNull()
            Me(Me.tableGeneral.LogoImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceChangeNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PriceChangeColumn)
        End Function
        
    End Class
    
End Class
