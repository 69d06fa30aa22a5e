Option Strict Off
Option Explicit On

Partial Public Class DemoStore6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GeneralRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceChangeNull()
            Me(Me.tableGeneral.PriceChangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceChangeTypeNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PriceChangeTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceChangeTypeNull()
            Me(Me.tableGeneral.PriceChangeTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToolbarPositionNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.ToolbarPositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToolbarPositionNull()
            Me(Me.tableGeneral.ToolbarPositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHightToolbarNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.HightToolbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHightToolbarNull()
            Me(Me.tableGeneral.HightToolbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderByNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.OrderByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderByNull()
            Me(Me.tableGeneral.OrderByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDispSearchNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.DispSearchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDispSearchNull()
            Me(Me.tableGeneral.DispSearchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDispBlendNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.DispBlendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDispBlendNull()
            Me(Me.tableGeneral.DispBlendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDomainNameNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.DomainNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDomainNameNull()
            Me(Me.tableGeneral.DomainNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFTPNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.UserFTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFTPNull()
            Me(Me.tableGeneral.UserFTPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tableGeneral.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteFTPNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.SiteFTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteFTPNull()
            Me(Me.tableGeneral.SiteFTPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPathFTPNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PathFTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPathFTPNull()
            Me(Me.tableGeneral.PathFTPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageControlNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.ImageControlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageControlNull()
            Me(Me.tableGeneral.ImageControlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImagesWidthNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.ImagesWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImagesWidthNull()
            Me(Me.tableGeneral.ImagesWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImagesHeigthNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.ImagesHeigthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImagesHeigthNull()
            Me(Me.tableGeneral.ImagesHeigthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMenuWidthNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.MenuWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMenuWidthNull()
            Me(Me.tableGeneral.MenuWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyTypeNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CurrencyTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyTypeNull()
            Me(Me.tableGeneral.CurrencyTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfirmationEmailNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.ConfirmationEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfirmationEmailNull()
            Me(Me.tableGeneral.ConfirmationEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeywordsNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.KeywordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeywordsNull()
            Me(Me.tableGeneral.KeywordsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEncryptedNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.EncryptedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEncryptedNull()
            Me(Me.tableGeneral.EncryptedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassEncryptNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PassEncryptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassEncryptNull()
            Me(Me.tableGeneral.PassEncryptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSendTypeNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.SendTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSendTypeNull()
            Me(Me.tableGeneral.SendTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldItemsNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FieldItemsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldItemsNull()
            Me(Me.tableGeneral.FieldItemsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldTotalNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FieldTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldTotalNull()
            Me(Me.tableGeneral.FieldTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldFreightNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FieldFreightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldFreightNull()
            Me(Me.tableGeneral.FieldFreightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FieldSalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSalesTaxNull()
            Me(Me.tableGeneral.FieldSalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldTotalOrderNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FieldTotalOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldTotalOrderNull()
            Me(Me.tableGeneral.FieldTotalOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FieldPayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldPayTypeNull()
            Me(Me.tableGeneral.FieldPayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldOrderNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FieldOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldOrderNull()
            Me(Me.tableGeneral.FieldOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldConfirmationNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FieldConfirmationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldConfirmationNull()
            Me(Me.tableGeneral.FieldConfirmationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldSendInfoNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FieldSendInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldSendInfoNull()
            Me(Me.tableGeneral.FieldSendInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSingleLineNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.SingleLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSingleLineNull()
            Me(Me.tableGeneral.SingleLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayTotalOrderNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.DisplayTotalOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayTotalOrderNull()
            Me(Me.tableGeneral.DisplayTotalOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayPalNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PayPalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayPalNull()
            Me(Me.tableGeneral.PayPalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnablePayPalNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.EnablePayPalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnablePayPalNull()
            Me(Me.tableGeneral.EnablePayPalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayPalCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PayPalCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayPalCurrencyNull()
            Me(Me.tableGeneral.PayPalCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnablePayOptionsNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.EnablePayOptionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnablePayOptionsNull()
            Me(Me.tableGeneral.EnablePayOptionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditCardFieldNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CreditCardFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditCardFieldNull()
            Me(Me.tableGeneral.CreditCardFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupName1Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.GroupName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupName1Null()
            Me(Me.tableGeneral.GroupName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupName2Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.GroupName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupName2Null()
            Me(Me.tableGeneral.GroupName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupName3Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.GroupName3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupName3Null()
            Me(Me.tableGeneral.GroupName3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupName4Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.GroupName4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupName4Null()
            Me(Me.tableGeneral.GroupName4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceGroupANull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PriceGroupAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceGroupANull()
            Me(Me.tableGeneral.PriceGroupAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceGroupBNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PriceGroupBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceGroupBNull()
            Me(Me.tableGeneral.PriceGroupBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceGroupCNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PriceGroupCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceGroupCNull()
            Me(Me.tableGeneral.PriceGroupCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceGroupDNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.PriceGroupDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceGroupDNull()
            Me(Me.tableGeneral.PriceGroupDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyGroupANull() As Boolean
            Return Me.IsNull(Me.tableGeneral.QtyGroupAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyGroupANull()
            Me(Me.tableGeneral.QtyGroupAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyGroupBNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.QtyGroupBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyGroupBNull()
            Me(Me.tableGeneral.QtyGroupBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyGroupCNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.QtyGroupCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyGroupCNull()
            Me(Me.tableGeneral.QtyGroupCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyGroupDNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.QtyGroupDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyGroupDNull()
            Me(Me.tableGeneral.QtyGroupDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableGeneral.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountTypeNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.DiscountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountTypeNull()
            Me(Me.tableGeneral.DiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoupon1NameNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Coupon1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoupon1NameNull()
            Me(Me.tableGeneral.Coupon1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoupon2NameNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Coupon2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoupon2NameNull()
            Me(Me.tableGeneral.Coupon2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoupon3NameNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Coupon3NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoupon3NameNull()
            Me(Me.tableGeneral.Coupon3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice1GroupNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Price1GroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice1GroupNull()
            Me(Me.tableGeneral.Price1GroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice2GroupNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Price2GroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice2GroupNull()
            Me(Me.tableGeneral.Price2GroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrice3GroupNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Price3GroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrice3GroupNull()
            Me(Me.tableGeneral.Price3GroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoup1NumberNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Coup1NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoup1NumberNull()
            Me(Me.tableGeneral.Coup1NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoup2NumberNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Coup2NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoup2NumberNull()
            Me(Me.tableGeneral.Coup2NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoup3NumberNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.Coup3NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoup3NumberNull()
            Me(Me.tableGeneral.Coup3NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouponNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CouponColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouponNull()
            Me(Me.tableGeneral.CouponColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouponTypeNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CouponTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouponTypeNull()
            Me(Me.tableGeneral.CouponTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouponCheckOutNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CouponCheckOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouponCheckOutNull()
            Me(Me.tableGeneral.CouponCheckOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiniOrderNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.MiniOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiniOrderNull()
            Me(Me.tableGeneral.MiniOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBasketTypeNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.BasketTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBasketTypeNull()
            Me(Me.tableGeneral.BasketTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGIVALNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CGIVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGIVALNull()
            Me(Me.tableGeneral.CGIVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGIUSANull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CGIUSAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGIUSANull()
            Me(Me.tableGeneral.CGIUSAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.EnableInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableInventoryNull()
            Me(Me.tableGeneral.EnableInventoryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ImagesRow
        Inherits Global.System.Data.DataRow
        
        Private tableImages As ImagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImages = CType(Me.Table,ImagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableImages.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableImages.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableImages.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Images' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImages.NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
