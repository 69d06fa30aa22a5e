Namespace DemoStore6DataSetTableAdapters
    
    Partial Public Class GeneralTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal GeneralID As Global.System.Nullable(Of Integer),  _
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
                    ByVal ItemsPerScreen As Global.System.Nullable(Of Double),  _
                    ByVal ItemsRow As Global.System.Nullable(Of Integer),  _
                    ByVal LogoImage As String,  _
                    ByVal PriceChange As Global.System.Nullable(Of Double),  _
                    ByVal PriceChangeType As String,  _
                    ByVal ToolbarPosition As String,  _
                    ByVal HightToolbar As Global.System.Nullable(Of Integer),  _
                    ByVal OrderBy As String,  _
                    ByVal DispSearch As Boolean,  _
                    ByVal DispBlend As Boolean,  _
                    ByVal DomainName As String,  _
                    ByVal UserFTP As String,  _
                    ByVal Password As String,  _
                    ByVal SiteFTP As String,  _
                    ByVal PathFTP As String,  _
                    ByVal ImageControl As Global.System.Nullable(Of Integer),  _
                    ByVal ImagesWidth As Global.System.Nullable(Of Double),  _
                    ByVal ImagesHeigth As Global.System.Nullable(Of Double),  _
                    ByVal MenuWidth As Global.System.Nullable(Of Double),  _
                    ByVal CurrencyType As String,  _
                    ByVal ConfirmationEmail As String,  _
                    ByVal Keywords As String,  _
                    ByVal Encrypted As Boolean,  _
                    ByVal PassEncrypt As Global.System.Nullable(Of Integer),  _
                    ByVal SendType As Global.System.Nullable(Of Double),  _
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
                    ByVal PriceGroupA As Global.System.Nullable(Of Double),  _
                    ByVal PriceGroupB As Global.System.Nullable(Of Double),  _
                    ByVal PriceGroupC As Global.System.Nullable(Of Double),  _
                    ByVal PriceGroupD As Global.System.Nullable(Of Double),  _
                    ByVal QtyGroupA As Global.System.Nullable(Of Integer),  _
                    ByVal QtyGroupB As Global.System.Nullable(Of Integer),  _
                    ByVal QtyGroupC As Global.System.Nullable(Of Integer),  _
                    ByVal QtyGroupD As Global.System.Nullable(Of Integer),  _
                    ByVal Discount As Boolean,  _
                    ByVal DiscountType As String,  _
                    ByVal Coupon1Name As String,  _
                    ByVal Coupon2Name As String,  _
                    ByVal Coupon3Name As String,  _
                    ByVal Price1Group As Global.System.Nullable(Of Double),  _
                    ByVal Price2Group As Global.System.Nullable(Of Double),  _
                    ByVal Price3Group As Global.System.Nullable(Of Double),  _
                    ByVal Coup1Number As Global.System.Nullable(Of Integer),  _
                    ByVal Coup2Number As Global.System.Nullable(Of Integer),  _
                    ByVal Coup3Number As Global.System.Nullable(Of Integer),  _
                    ByVal Coupon As Boolean,  _
                    ByVal CouponType As String,  _
                    ByVal CouponCheckOut As String,  _
                    ByVal MiniOrder As Global.System.Nullable(Of Double),  _
                    ByVal BasketType As String,  _
                    ByVal CGIVAL As Global.System.Nullable(Of Short),  _
                    ByVal CGIUSA As Global.System.Nullable(Of Short),  _
                    ByVal EnableInventory As Boolean,  _
                    ByVal Original_GeneralID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CompanyName As String,  _
                    ByVal Original_Address As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_Zip As String,  _
                    ByVal Original_Country As String,  _
                    ByVal Original_Phone As String,  _
                    ByVal Original_Fax As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_BackupEmail As String,  _
                    ByVal Original_TaxName1 As String,  _
                    ByVal Original_TaxName2 As String,  _
                    ByVal Original_TaxName3 As String,  _
                    ByVal Original_Tax1Shipping As Boolean,  _
                    ByVal Original_Tax2Shipping As Boolean,  _
                    ByVal Original_Tax3Shipping As Boolean,  _
                    ByVal Original_ItemsPerScreen As Global.System.Nullable(Of Double),  _
                    ByVal Original_ItemsRow As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LogoImage As String,  _
                    ByVal Original_PriceChange As Global.System.Nullable(Of Double),  _
                    ByVal Original_ToolbarPosition As String,  _
                    ByVal Original_HightToolbar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OrderBy As String,  _
                    ByVal Original_DispSearch As Boolean,  _
                    ByVal Original_DispBlend As Boolean,  _
                    ByVal Original_DomainName As String,  _
                    ByVal Original_UserFTP As String,  _
                    ByVal Original_Password As String,  _
                    ByVal Original_SiteFTP As String,  _
                    ByVal Original_PathFTP As String,  _
                    ByVal Original_ImageControl As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ImagesWidth As Global.System.Nullable(Of Double),  _
                    ByVal Original_ImagesHeigth As Global.System.Nullable(Of Double),  _
                    ByVal Original_MenuWidth As Global.System.Nullable(Of Double),  _
                    ByVal Original_CurrencyType As String,  _
                    ByVal Original_Encrypted As Boolean,  _
                    ByVal Original_PassEncrypt As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SendType As Global.System.Nullable(Of Double),  _
                    ByVal Original_FieldItems As String,  _
                    ByVal Original_FieldTotal As String,  _
                    ByVal Original_FieldFreight As String,  _
                    ByVal Original_FieldSalesTax As String,  _
                    ByVal Original_FieldTotalOrder As String,  _
                    ByVal Original_FieldPayType As String,  _
                    ByVal Original_FieldOrder As String,  _
                    ByVal Original_FieldConfirmation As String,  _
                    ByVal Original_SingleLine As Boolean,  _
                    ByVal Original_DisplayTotalOrder As Boolean,  _
                    ByVal Original_EnablePayPal As Boolean,  _
                    ByVal Original_PayPalCurrency As String,  _
                    ByVal Original_EnablePayOptions As Boolean,  _
                    ByVal Original_CreditCardField As Boolean,  _
                    ByVal Original_GroupName1 As String,  _
                    ByVal Original_GroupName2 As String,  _
                    ByVal Original_GroupName3 As String,  _
                    ByVal Original_GroupName4 As String,  _
                    ByVal Original_PriceGroupA As Global.System.Nullable(Of Double),  _
                    ByVal Original_PriceGroupB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PriceGroupC As Global.System.Nullable(Of Double),  _
                    ByVal Original_PriceGroupD As Global.System.Nullable(Of Double),  _
                    ByVal Original_QtyGroupA As Global.System.Nullable(Of Integer),  _
                    ByVal Original_QtyGroupB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_QtyGroupC As Global.System.Nullable(Of Integer),  _
                    ByVal Original_QtyGroupD As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Discount As Boolean,  _
                    ByVal Original_DiscountType As String,  _
                    ByVal Original_Coupon1Name As String,  _
                    ByVal Original_Coupon2Name As String,  _
                    ByVal Original_Coupon3Name As String,  _
                    ByVal Original_Price1Group As Global.System.Nullable(Of Double),  _
                    ByVal Original_Price2Group As Global.System.Nullable(Of Double),  _
                    ByVal Original_Price3Group As Global.System.Nullable(Of Double),  _
                    ByVal Original_Coup1Number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Coup2Number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Coup3Number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Coupon As Boolean,  _
                    ByVal Original_CouponType As String,  _
                    ByVal Original_CouponCheckOut As String,  _
                    ByVal Original_MiniOrder As Global.System.Nullable(Of Double),  _
                    ByVal Original_BasketType As String,  _
                    ByVal Original_CGIVAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_CGIUSA As Global.System.Nullable(Of Short),  _
                    ByVal Original_EnableInventory As Boolean) As Integer
            If (GeneralID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(GeneralID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CompanyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CompanyName,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Address,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(State,String)
            End If
            If (Zip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Zip,String)
            End If
            If (Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Country,String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Phone,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Fax,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Email,String)
            End If
            If (BackupEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(BackupEmail,String)
            End If
            If (Payment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Payment,String)
            End If
            If (TaxName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TaxName1,String)
            End If
            If (TaxName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TaxName2,String)
            End If
            If (TaxName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TaxName3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Tax1Shipping,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Tax2Shipping,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Tax3Shipping,Boolean)
            If (ItemsPerScreen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ItemsPerScreen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ItemsRow.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ItemsRow.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (LogoImage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(LogoImage,String)
            End If
            If (PriceChange.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PriceChange.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PriceChangeType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PriceChangeType,String)
            End If
            If (ToolbarPosition Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ToolbarPosition,String)
            End If
            If (HightToolbar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(HightToolbar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (OrderBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(OrderBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DispSearch,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DispBlend,Boolean)
            If (DomainName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DomainName,String)
            End If
            If (UserFTP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(UserFTP,String)
            End If
            If (Password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Password,String)
            End If
            If (SiteFTP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SiteFTP,String)
            End If
            If (PathFTP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PathFTP,String)
            End If
            If (ImageControl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ImageControl.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ImagesWidth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ImagesWidth.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ImagesHeigth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ImagesHeigth.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (MenuWidth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(MenuWidth.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CurrencyType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CurrencyType,String)
            End If
            If (ConfirmationEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ConfirmationEmail,String)
            End If
            If (Keywords Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Keywords,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Encrypted,Boolean)
            If (PassEncrypt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PassEncrypt.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SendType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SendType.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (FieldItems Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(FieldItems,String)
            End If
            If (FieldTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(FieldTotal,String)
            End If
            If (FieldFreight Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(FieldFreight,String)
            End If
            If (FieldSalesTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(FieldSalesTax,String)
            End If
            If (FieldTotalOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(FieldTotalOrder,String)
            End If
            If (FieldPayType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(FieldPayType,String)
            End If
            If (FieldOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(FieldOrder,String)
            End If
            If (FieldConfirmation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(FieldConfirmation,String)
            End If
            If (FieldSendInfo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(FieldSendInfo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(SingleLine,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(DisplayTotalOrder,Boolean)
            If (PayPal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(PayPal,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(EnablePayPal,Boolean)
            If (PayPalCurrency Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(PayPalCurrency,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(EnablePayOptions,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(CreditCardField,Boolean)
            If (GroupName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(GroupName1,String)
            End If
            If (GroupName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(GroupName2,String)
            End If
            If (GroupName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(GroupName3,String)
            End If
            If (GroupName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(GroupName4,String)
            End If
            If (PriceGroupA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(PriceGroupA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PriceGroupB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(PriceGroupB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (PriceGroupC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(PriceGroupC.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (PriceGroupD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(PriceGroupD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (QtyGroupA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(QtyGroupA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (QtyGroupB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(QtyGroupB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (QtyGroupC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(QtyGroupC.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (QtyGroupD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(QtyGroupD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Discount,Boolean)
            If (DiscountType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(DiscountType,String)
            End If
            If (Coupon1Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Coupon1Name,String)
            End If
            If (Coupon2Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Coupon2Name,String)
            End If
            If (Coupon3Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Coupon3Name,String)
            End If
            If (Price1Group.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Price1Group.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Price2Group.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Price2Group.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Price3Group.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Price3Group.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Coup1Number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Coup1Number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Coup2Number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Coup2Number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Coup3Number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Coup3Number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Coupon,Boolean)
            If (CouponType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(CouponType,String)
            End If
            If (CouponCheckOut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(CouponCheckOut,String)
            End If
            If (MiniOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(MiniOrder.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (BasketType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(BasketType,String)
            End If
            If (CGIVAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(CGIVAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (CGIUSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(CGIUSA.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(EnableInventory,Boolean)
            If (Original_GeneralID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_GeneralID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_CompanyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_CompanyName,String)
            End If
            If (Original_Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Address,String)
            End If
            If (Original_City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_City,String)
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_State,String)
            End If
            If (Original_Zip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Zip,String)
            End If
            If (Original_Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Country,String)
            End If
            If (Original_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Phone,String)
            End If
            If (Original_Fax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Fax,String)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Email,String)
            End If
            If (Original_BackupEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_BackupEmail,String)
            End If
            If (Original_TaxName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_TaxName1,String)
            End If
            If (Original_TaxName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_TaxName2,String)
            End If
            If (Original_TaxName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_TaxName3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Tax1Shipping,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Tax2Shipping,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Tax3Shipping,Boolean)
            If (Original_ItemsPerScreen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_ItemsPerScreen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_ItemsRow.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_ItemsRow.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_LogoImage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_LogoImage,String)
            End If
            If (Original_PriceChange.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_PriceChange.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_ToolbarPosition Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_ToolbarPosition,String)
            End If
            If (Original_HightToolbar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_HightToolbar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_OrderBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_DispSearch,Boolean)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_DispBlend,Boolean)
            If (Original_DomainName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_DomainName,String)
            End If
            If (Original_UserFTP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_UserFTP,String)
            End If
            If (Original_Password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Password,String)
            End If
            If (Original_SiteFTP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_SiteFTP,String)
            End If
            If (Original_PathFTP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_PathFTP,String)
            End If
            If (Original_ImageControl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_ImageControl.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_ImagesWidth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_ImagesWidth.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_ImagesHeigth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_ImagesHeigth.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_MenuWidth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_MenuWidth.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_CurrencyType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_CurrencyType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Encrypted,Boolean)
            If (Original_PassEncrypt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_PassEncrypt.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_SendType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_SendType.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_FieldItems Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_FieldItems,String)
            End If
            If (Original_FieldTotal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_FieldTotal,String)
            End If
            If (Original_FieldFreight Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_FieldFreight,String)
            End If
            If (Original_FieldSalesTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_FieldSalesTax,String)
            End If
            If (Original_FieldTotalOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_FieldTotalOrder,String)
            End If
            If (Original_FieldPayType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_FieldPayType,String)
            End If
            If (Original_FieldOrder Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_FieldOrder,String)
            End If
            If (Original_FieldConfirmation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_FieldConfirmation,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_SingleLine,Boolean)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_DisplayTotalOrder,Boolean)
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_EnablePayPal,Boolean)
            If (Original_PayPalCurrency Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_PayPalCurrency,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_EnablePayOptions,Boolean)
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_CreditCardField,Boolean)
            If (Original_GroupName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_GroupName1,String)
            End If
            If (Original_GroupName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_GroupName2,String)
            End If
            If (Original_GroupName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_GroupName3,String)
            End If
            If (Original_GroupName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_GroupName4,String)
            End If
            If (Original_PriceGroupA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_PriceGroupA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_PriceGroupB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_PriceGroupB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_PriceGroupC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_PriceGroupC.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_PriceGroupD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_PriceGroupD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_QtyGroupA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_QtyGroupA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_QtyGroupB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_QtyGroupB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_QtyGroupC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_QtyGroupC.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_QtyGroupD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_QtyGroupD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Discount,Boolean)
            If (Original_DiscountType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_DiscountType,String)
            End If
            If (Original_Coupon1Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Coupon1Name,String)
            End If
            If (Original_Coupon2Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Coupon2Name,String)
            End If
            If (Original_Coupon3Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Coupon3Name,String)
            End If
            If (Original_Price1Group.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Price1Group.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_Price2Group.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Price2Group.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_Price3Group.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Price3Group.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_Coup1Number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Coup1Number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_Coup2Number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_Coup2Number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_Coup3Number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Coup3Number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_Coupon,Boolean)
            If (Original_CouponType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_CouponType,String)
            End If
            If (Original_CouponCheckOut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_CouponCheckOut,String)
            End If
            If (Original_MiniOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_MiniOrder.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_BasketType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_BasketType,String)
            End If
            If (Original_CGIVAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_CGIVAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_CGIUSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_CGIUSA.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_EnableInventory,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
