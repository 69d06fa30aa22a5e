' Builds the checkout coupon script and HTML from the Discounts rows whose Type is Coupon and
' whose CheckOut is True, storing them in vCouponCheckOutCode and vCouponBotton. The current
' General row's CouponType decides whether each discount is written as a percentage of
' parent.total_price or as the raw Discount value. The Discounts filter is set before the loop and
' removed at the end.
Partial Public Class Create
    Inherits System.Windows.Forms.Form

#Region " Coupon "

    Public Sub GetCouponCheckOut()
        vCouponCheckOutCode = ""
        vCouponBotton = ""

        Dim vDescription As String = ""
        Dim vPromotionCode As String = ""
        Dim vPercent As String = ""
        Dim vCouponType As String = ""
        Dim vCoupon As Boolean = False
        Dim vCheckOut As Boolean = False
        Dim vCouponCheckOut As String = ""

        If Not IsDBNull(GeneralBindingSource.Current("Coupon")) Then vCoupon = GeneralBindingSource.Current("Coupon")
        If Not IsDBNull(GeneralBindingSource.Current("CouponType")) Then vCouponType = GeneralBindingSource.Current("CouponType")

        ' Count, MoveFirst and Current all see only the filtered rows until RemoveFilter runs.
        DiscountsBindingSource.Filter = "Type='Coupon' And CheckOut='True'"
        DiscountsBindingSource.MoveFirst()
        For I As Integer = 0 To DiscountsBindingSource.Count - 1
            ' A DBNull Name or CheckOut keeps the value read for the previous row; Code and Discount
            ' are reset per iteration, and an empty Discount counts as 0.
            vPromotionCode = ""
            vPercent = ""
            If Not IsDBNull(DiscountsBindingSource.Current("Name")) Then vDescription = DiscountsBindingSource.Current("Name")
            If Not IsDBNull(DiscountsBindingSource.Current("Code")) Then vPromotionCode = DiscountsBindingSource.Current("Code")
            If Not IsDBNull(DiscountsBindingSource.Current("Discount")) Then vPercent = DiscountsBindingSource.Current("Discount")
            If vPercent.Trim() = "" Then vPercent = "0"
            If Not IsDBNull(DiscountsBindingSource.Current("CheckOut")) Then vCheckOut = DiscountsBindingSource.Current("CheckOut")
            vCouponCheckOut = vPercent
            ' For example, a Discount of 10 with "Use % Coupon" gives "(parent.total_price * 10) /
            ' 100", and any other type gives "10".
            If vCouponType = "Use % Coupon" Then vCouponCheckOut = "(parent.total_price * " & vPercent & ") / 100"
            ' The first row opens an if chain and later rows append else-if branches, so codes are
            ' tested in row order and the first matching code wins when codes repeat.
            If I = 0 Then
                vCouponCheckOutCode = "    if (Send.coupon_code.value=='" & vPromotionCode & "')" & vbNewLine & "        {parent.coupon_total = " & vCouponCheckOut & "}" & vbNewLine
            Else
                vCouponCheckOutCode = vCouponCheckOutCode & "    else if (Send.coupon_code.value=='" & vPromotionCode & "')" & vbNewLine & "        {parent.coupon_total = " & vCouponCheckOut & "}" & vbNewLine
            End If
            DiscountsBindingSource.MoveNext()
            Application.DoEvents()
        Next
        ' The closing else sets coupon_total to 0 for any code that matches no row.
        If DiscountsBindingSource.Count > 0 Then vCouponCheckOutCode = vCouponCheckOutCode & "    else" & vbNewLine & "        {parent.coupon_total = 0}" & vbNewLine & "    parent.coupon_code = Send.coupon_code.value;" & vbNewLine

        ' With several coupons the shared vSpecialPromotionCode label is shown; with one, that
        ' row's Name followed by a line break.
        If DiscountsBindingSource.Count > 1 Then vDescription = vSpecialPromotionCode Else vDescription = vDescription & "<br>"
        vCouponBotton = "<br><font size='2' face='Arial'>" & vDescription & " <input type='text' name='coupon_code' size='25'> <input type='button' value='" & vApply & "' onclick='Calculate(form)'></font>"

        ' With no checkout coupons there is no script, and a hidden field still supplies the
        ' coupon_code input.
        If DiscountsBindingSource.Count < 1 Then
            vCouponCheckOutCode = ""
            vCouponBotton = "<input type='hidden' name='coupon_code'>"
        End If
        DiscountsBindingSource.RemoveFilter()
    End Sub

#End Region

End Class
