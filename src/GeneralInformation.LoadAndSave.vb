Partial Public Class GeneralInformation
    Inherits System.Windows.Forms.Form

    Private Sub GeneralInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)
        Product.FollowNewRows(DiscountsBindingSource)
        For Each vSource As BindingSource In BoundSources()
            For Each vBinding As Binding In vSource.CurrencyManager.Bindings
                AddHandler vBinding.Parse, AddressOf Binding_Parse
            Next
        Next
        Me.GeneralTableAdapter.Fill(Me.DemoStore6DataSet.General)
        Me.FormFieldsTableAdapter.Fill(Me.DemoStore6DataSet.FormFields)
        Me.DiscountsTableAdapter.Fill(Me.DemoStore6DataSet.Discounts)
        Me.ShippingTableAdapter.Fill(Me.DemoStore6DataSet.Shipping)
        Me.AddOnTableAdapter.Fill(Me.DemoStore6DataSet.AddOn)

        ' A new discount or coupon takes the DiscountID after the highest one, and the number after
        ' the highest "D<n>" or "C<n>" code. For example, rows D1, D2 and C1 give D3 and C2.
        vNextDiscountID = 1
        vNextDiscount = 1
        vNextCoupon = 1
        For Each row As DataRow In Me.DemoStore6DataSet.Discounts.Rows
            Dim vID As String = row("ID").ToString
            If row("DiscountID") >= vNextDiscountID Then vNextDiscountID = row("DiscountID") + 1
            If Mid(vID, 1, 1) = "D" And Val(Mid(vID, 2)) >= vNextDiscount Then vNextDiscount = Val(Mid(vID, 2)) + 1
            If Mid(vID, 1, 1) = "C" And Val(Mid(vID, 2)) >= vNextCoupon Then vNextCoupon = Val(Mid(vID, 2)) + 1
        Next

        ' ImageControl "1" keeps the images' own size; anything else resizes them to ImagesWidth.
        If Me.ImageControlTextBox.Text = "1" Then
            Me.RadioImageControl1.Checked = True
        Else
            Me.RadioImageControl2.Checked = True
        End If

        LoadingSettings()
        frmUndoRedoManager = New UndoRedoManager(Me, txtRedo, txtUndo)
        vFormLoaded = True
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Checked here too, so that an invalid entry keeps the window open.
        If Not GoValidateAll() Then Exit Sub
        ButtonApplyl_Click(sender, e)
        SavingSettings()
        Me.Close()
    End Sub

    Private Sub ButtonApplyl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        If Not GoValidateAll() Then Exit Sub
        Try
            Me.Validate()
            Me.GeneralBindingSource.EndEdit()
            Me.FormFieldsBindingSource.EndEdit()
            Me.DiscountsBindingSource.EndEdit()
            Me.ShippingBindingSource.EndEdit()
            Me.AddOnBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function BoundSources() As BindingSource()
        Return New BindingSource() {GeneralBindingSource, FormFieldsBindingSource, DiscountsBindingSource, ShippingBindingSource, AddOnBindingSource}
    End Function

    Private Sub Binding_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' .NET reads a number in any style, as the code writes them ("$51.00", "1,234.50"); Mono's
        ' converters take plain numbers only.
        Dim vNumber As Decimal
        If e.DesiredType IsNot GetType(String) AndAlso Decimal.TryParse(CStr(e.Value), Globalization.NumberStyles.Any, Nothing, vNumber) Then
            e.Value = Convert.ChangeType(vNumber, e.DesiredType)
        End If
    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
    ''' Validate and EndEdit would (see Product.WriteBoundValues).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Product.WriteBoundValues(Me)
        Return True
    End Function

End Class
