Option Strict Off
Option Explicit On

Namespace DemoStore6DataSetTableAdapters
    
    Partial Public Class GeneralTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal GeneralID As Global.System.Nullable(Of Integer), ByVal CompanyName As String, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal Phone As String, ByVal Fax As String, ByVal Email As String, ByVal BackupEmail As String, ByVal Payment As String, ByVal TaxName1 As String, ByVal TaxName2 As String, ByVal TaxName3 As String, ByVal Tax1Shipping As Boolean, ByVal Tax2Shipping As Boolean, ByVal Tax3Shipping As Boolean, ByVal ItemsPerScreen As Global.System.Nullable(Of Double), ByVal ItemsRow As Global.System.Nullable(Of Integer), ByVal LogoImage As String, ByVal PriceChange As Global.System.Nullable(Of Double), ByVal PriceChangeType As String, ByVal ToolbarPosition As String, ByVal HightToolbar As Global.System.Nullable(Of Integer), ByVal OrderBy As String, ByVal DispSearch As Boolean, ByVal DispBlend As Boolean, ByVal DomainName As String, ByVal UserFTP As String, ByVal Password As String, ByVal SiteFTP As String, ByVal PathFTP As String, ByVal ImageControl As Global.System.Nullable(Of Integer), ByVal ImagesWidth As Global.System.Nullable(Of Double), ByVal ImagesHeigth As Global.System.Nullable(Of Double), ByVal MenuWidth As Global.System.Nullable(Of Double), ByVal CurrencyType As String, ByVal ConfirmationEmail As String, ByVal Keywords As String, ByVal Encrypted As Boolean, ByVal PassEncrypt As Global.System.Nullable(Of Integer), ByVal SendType As Global.System.Nullable(Of Double), ByVal FieldItems As String, ByVal FieldTotal As String, ByVal FieldFreight As String, ByVal FieldSalesTax As String, ByVal FieldTotalOrder As String, ByVal FieldPayType As String, ByVal FieldOrder As String, ByVal FieldConfirmation As String, ByVal FieldSendInfo As String, ByVal SingleLine As Boolean, ByVal DisplayTotalOrder As Boolean, ByVal PayPal As String, ByVal EnablePayPal As Boolean, ByVal PayPalCurrency As String, ByVal EnablePayOptions As Boolean, ByVal CreditCardField As Boolean, ByVal GroupName1 As String, ByVal GroupName2 As String, ByVal GroupName3 As String, ByVal GroupName4 As String, ByVal PriceGroupA As Global.System.Nullable(Of Double), ByVal PriceGroupB As Global.System.Nullable(Of Double), ByVal PriceGroupC As Global.System.Nullable(Of Double), ByVal PriceGroupD As Global.System.Nullable(Of Double), ByVal QtyGroupA As Global.System.Nullable(Of Integer), ByVal QtyGroupB As Global.System.Nullable(Of Integer), ByVal QtyGroupC As Global.System.Nullable(Of Integer), ByVal QtyGroupD As Global.System.Nullable(Of Integer), ByVal Discount As Boolean, ByVal DiscountType As String, ByVal Coupon1Name As String, ByVal Coupon2Name As String, ByVal Coupon3Name As String, ByVal Price1Group As Global.System.Nullable(Of Double), ByVal Price2Group As Global.System.Nullable(Of Double), ByVal Price3Group As Global.System.Nullable(Of Double), ByVal Coup1Number As Global.System.Nullable(Of Integer), ByVal Coup2Number As Global.System.Nullable(Of Integer), ByVal Coup3Number As Global.System.Nullable(Of Integer), ByVal Coupon As Boolean, ByVal CouponType As String, ByVal CouponCheckOut As String, ByVal MiniOrder As Global.System.Nullable(Of Double), ByVal BasketType As String, ByVal CGIVAL As Global.System.Nullable(Of Short), ByVal CGIUSA As Global.System.Nullable(Of Short), ByVal EnableInventory As Boolean) As Integer
            If (GeneralID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(GeneralID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CompanyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CompanyName,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Address,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(State,String)
            End If
            If (Zip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Zip,String)
            End If
            If (Country Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Country,String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Phone,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fax,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Email,String)
            End If
            If (BackupEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(BackupEmail,String)
            End If
            If (Payment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Payment,String)
            End If
            If (TaxName1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TaxName1,String)
            End If
            If (TaxName2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(TaxName2,String)
            End If
            If (TaxName3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TaxName3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Tax1Shipping,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Tax2Shipping,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Tax3Shipping,Boolean)
            If (ItemsPerScreen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ItemsPerScreen.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ItemsRow.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ItemsRow.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (LogoImage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(LogoImage,String)
            End If
            If (PriceChange.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PriceChange.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PriceChangeType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PriceChangeType,String)
            End If
            If (ToolbarPosition Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ToolbarPosition,String)
            End If
            If (HightToolbar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(HightToolbar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (OrderBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(OrderBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(DispSearch,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(DispBlend,Boolean)
            If (DomainName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DomainName,String)
            End If
            If (UserFTP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(UserFTP,String)
            End If
            If (Password Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Password,String)
            End If
            If (SiteFTP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SiteFTP,String)
            End If
            If (PathFTP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PathFTP,String)
            End If
            If (ImageControl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ImageControl.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ImagesWidth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ImagesWidth.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ImagesHeigth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ImagesHeigth.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (MenuWidth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(MenuWidth.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CurrencyType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CurrencyType,String)
            End If
            If (ConfirmationEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ConfirmationEmail,String)
            End If
            If (Keywords Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Keywords,String)
            End If
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Encrypted,Boolean)
            If (PassEncrypt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PassEncrypt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SendType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SendType.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (FieldItems Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(FieldItems,String)
            End If
            If (FieldTotal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(FieldTotal,String)
            End If
            If (FieldFreight Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(FieldFreight,String)
            End If
            If (FieldSalesTax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(FieldSalesTax,String)
            End If
            If (FieldTotalOrder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(FieldTotalOrder,String)
            End If
            If (FieldPayType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(FieldPayType,String)
            End If
            If (FieldOrder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(FieldOrder,String)
            End If
            If (FieldConfirmation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FieldConfirmation,String)
            End If
            If (FieldSendInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(FieldSendInfo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(SingleLine,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(DisplayTotalOrder,Boolean)
            If (PayPal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(PayPal,String)
            End If
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(EnablePayPal,Boolean)
            If (PayPalCurrency Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(PayPalCurrency,String)
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(EnablePayOptions,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(CreditCardField,Boolean)
            If (GroupName1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(GroupName1,String)
            End If
            If (GroupName2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(GroupName2,String)
            End If
            If (GroupName3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(GroupName3,String)
            End If
            If (GroupName4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(GroupName4,String)
            End If
            If (PriceGroupA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(PriceGroupA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PriceGroupB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PriceGroupB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (PriceGroupC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(PriceGroupC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (PriceGroupD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(PriceGroupD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (QtyGroupA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(QtyGroupA.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (QtyGroupB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(QtyGroupB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (QtyGroupC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(QtyGroupC.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (QtyGroupD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(QtyGroupD.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Discount,Boolean)
            If (DiscountType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(DiscountType,String)
            End If
            If (Coupon1Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Coupon1Name,String)
            End If
            If (Coupon2Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Coupon2Name,String)
            End If
            If (Coupon3Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Coupon3Name,String)
            End If
            If (Price1Group.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Price1Group.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Price2Group.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Price2Group.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Price3Group.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(Price3Group.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Coup1Number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Coup1Number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Coup2Number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Coup2Number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Coup3Number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Coup3Number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Coupon,Boolean)
            If (CouponType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(CouponType,String)
            End If
            If (CouponCheckOut Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(CouponCheckOut,String)
            End If
            If (MiniOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(MiniOrder.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (BasketType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(BasketType,String)
            End If
            If (CGIVAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(CGIVAL.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (CGIUSA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(CGIUSA.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(EnableInventory,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
