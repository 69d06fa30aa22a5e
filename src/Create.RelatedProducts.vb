' Builds the related-products text for one product by filtering the related-products binding
' source to that product's key, then appending the "Related" template output for each linked
' product in Position order, updating the status bar and label and yielding to the UI between rows
' so the cancel flag can stop it.
Partial Public Class Create
    Inherits System.Windows.Forms.Form

    Function GetRelatedProducts(ByVal vProductID As Integer) As String

        GetRelatedProducts = ""
        Dim vPageName As String = ""
        Dim vID As Integer = 0
        Try
            If vLanguage = "Portuguese" Then
                StatusStrip1.Items("Status").Text = "Criando produtos relacionados"
            Else
                StatusStrip1.Items("Status").Text = "Getting related products"
            End If
            Application.DoEvents()
            ' The key is compared as a quoted string, so product 42 gives the filter RelKey='42'.
            QueryRelatedBindingSource.Filter = "RelKey='" & vProductID & "'"
            QueryRelatedBindingSource.Sort = "Position"
            QueryRelatedBindingSource.MoveFirst()

            For j = 0 To QueryRelatedBindingSource.Count - 1
                vPageName = ""
                vID = 0
                If Not IsDBNull(QueryRelatedBindingSource.Current("Name")) Then vPageName = QueryRelatedBindingSource.Current("Name")
                ' A null ProKey leaves vID at 0, which is still passed to GetProductInfo.
                If Not IsDBNull(QueryRelatedBindingSource.Current("ProKey")) Then vID = QueryRelatedBindingSource.Current("ProKey")
                LabelNames.Text = vPageName
                Application.DoEvents()
                GetRelatedProducts += GetProductInfo("StyleRelated.txt", vID, "Related")
                QueryRelatedBindingSource.MoveNext()
                Application.DoEvents()
                ' Cancelling returns the text gathered so far, and the filter set above stays
                ' applied.
                If vCancel Then Exit Function
            Next
            If QueryRelatedBindingSource.Count = 0 Then GetRelatedProducts = ""
            QueryRelatedBindingSource.RemoveFilter()
            If vLanguage = "Portuguese" Then
                StatusStrip1.Items("Status").Text = "Criando as páginas dos produtos"
            Else
                StatusStrip1.Items("Status").Text = "Creating products pages"
            End If
            Application.DoEvents()
        Catch ex As Exception
            ' Errors raised while cancelling are not shown.
            If Not vCancel Then MsgBox("Local-17:" & ex.Message)
        End Try


    End Function

End Class
