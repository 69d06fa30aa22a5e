''' <summary>
''' The related products of one product (Product.ButtonRelated sets the RelKey filter, the name
''' and TextBoxID after Show). Links are rows of table Related (RelKey = this product, ProKey =
''' the related one); the list shows them through the QueryRelated view.
''' </summary>
Public Class Related

    Private Sub Related_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProductsTableAdapter.Fill(Me.DemoStore6DataSet.Products)
        Me.RelatedTableAdapter.Fill(Me.DemoStore6DataSet.Related)
        Me.QueryRelatedTableAdapter.Fill(Me.DemoStore6DataSet.QueryRelated)
    End Sub

    ''' <summary>
    ''' Offers every product except this one and those already related to it.
    ''' </summary>
    Public Sub FilterProductsList()
        Dim vFilter As String = "ID <> " & Val(TextBoxID.Text)
        For Each vRow As DataRowView In QueryRelatedBindingSource
            vFilter = vFilter & " AND ID <> " & vRow("ProKey")
        Next
        ProductsBindingSource.Filter = vFilter
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        If ProductsBindingSource.Count = 0 Then Exit Sub
        Dim vRow As DataRow = Me.DemoStore6DataSet.Related.NewRow()
        vRow("RelatedID") = Val(Me.DemoStore6DataSet.Related.Compute("Max(RelatedID)", "").ToString) + 1
        vRow("RelKey") = Val(TextBoxID.Text)
        vRow("ProKey") = ProductsBindingSource.Current("ID")
        Me.DemoStore6DataSet.Related.Rows.Add(vRow)
        SaveRelated()
    End Sub

    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        If QueryRelatedBindingSource.Count = 0 Then Exit Sub
        Me.DemoStore6DataSet.Related.Rows.Find(QueryRelatedBindingSource.Current("RelatedID")).Delete()
        SaveRelated()
    End Sub

    Private Sub SaveRelated()
        Try
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            Me.QueryRelatedTableAdapter.Fill(Me.DemoStore6DataSet.QueryRelated)
            FilterProductsList()
            PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
