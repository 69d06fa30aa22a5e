''' <summary>
''' Finds products whose name or item number contains the typed text, and opens the chosen one in
''' Product (opened from Product.ButtonSearch and ProductBrowser's Find).
''' </summary>
Public Class Search

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        Me.ProductsTableAdapter.Fill(Me.DemoStore6DataSet.Products)
        ' A filter expression, not SQL: quotes are doubled.
        Dim vText As String = Replace(Trim(SearchTextBox.Text), "'", "''")
        ProductsBindingSource.Filter = "Name LIKE '%" & vText & "%' OR ItemN LIKE '%" & vText & "%'"
    End Sub

    Private Sub ButtonOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpen.Click, ResultsListBox.DoubleClick
        If ProductsBindingSource.Count = 0 Then Exit Sub
        Dim vID As Integer = ProductsBindingSource.Current("ID")
        Product.MdiParent = MDIMain
        Product.Show()
        Product.BringToFront()
        Product.ProductsBindingSource.Position = Product.ProductsBindingSource.Find("ID", vID)
        Product.ShowImage()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
