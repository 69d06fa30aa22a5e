''' <summary>
''' Lets the user reorder categories in a grid, keeping the Category table's Position column as a
''' 1-based sequence with no gaps. On load, the table is filled, the binding source is sorted by
''' Position, and FixPosition renumbers the rows and saves them. The up and down buttons swap the
''' Position values of the current row and its neighbour, and the Position sort then shows the new
''' order. Saving commits edits through the table adapter manager and has ProductBrowser reload its
''' data and tree.
''' </summary>
Public Class MenuOrder

    ''' <summary>
    ''' Commits pending edits from the bound controls, then writes every changed table in the
    ''' dataset back to the database.
    ''' </summary>
    Private Sub CategoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CategoryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    Private Sub MenuOrder_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.CategoryTableAdapter.Fill(Me.DemoStore6DataSet.Category)
        ' The sort must be set before FixPosition, because that method numbers rows in their
        ' current list order. Sorting by Position keeps the existing order while closing any gaps.
        CategoryBindingSource.Sort = "Position"
        FixPosition()

    End Sub


    Public Sub FixPosition()
        Try
            CategoryBindingSource.MoveFirst()
            ' Walks the sorted list from the first row and numbers the rows 1, 2, 3 and so on. For
            ' example, stored positions 2, 5 and 9 become 1, 2 and 3. An empty table skips the
            ' loop and just saves.
            For I = 0 To CategoryBindingSource.Count - 1
                CategoryBindingSource.Current.Item("Position") = I + 1
                CategoryBindingSource.MoveNext()
            Next
            Me.Validate()
            Me.CategoryBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub _Toolbar1_Button1_Click(sender As System.Object, e As System.EventArgs) Handles UpToolbarButton.Click
        Try

            ' With an empty grid, CurrentRow is Nothing, so the error lands in the message box
            ' below.
            Dim CuRow As Integer = CategoryDataGridView.CurrentRow.Index
            Dim CuCode As Integer = CategoryBindingSource.Current.Item("CatCtrl")
            Dim CuPos As Integer = CategoryBindingSource.Current.Item("Position")
            ' On the first row, MovePrevious leaves the current item unchanged, so PrevCode equals
            ' CuCode, and the CuRow guard skips the swap.
            CategoryBindingSource.MovePrevious()
            Dim PrevCode As Integer = CategoryBindingSource.Current.Item("CatCtrl")
            Dim PrevPos As Integer = CategoryBindingSource.Current.Item("Position")
            If CuRow > 0 Then
                ' The previous row takes the current row's position. For example, if the current
                ' row is at 3 and the previous row at 2, the previous row becomes 3 and the
                ' current row, found again, becomes 2.
                CategoryBindingSource.Current.Item("Position") = CuPos
                ' Rows are located by their CatCtrl key rather than by index, because the list is
                ' sorted by Position and changing a position can move rows.
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", CuCode)
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", CuCode)
                CategoryBindingSource.Current.Item("Position") = PrevPos
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", PrevCode)
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", PrevCode)
                ' Ends with the moved row selected, so repeated clicks keep moving the same
                ' category.
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", CuCode)
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", CuCode)
                PlayWaveFile(vAppPath & "\Sounds\Click.wav")
            End If
        Catch ex As Exception
            MsgBox(Err.Description & " " & Err.Number)
        End Try
    End Sub

    Private Sub _Toolbar1_Button2_Click(sender As System.Object, e As System.EventArgs) Handles DownToolbarButton.Click
        Try
            Dim DGVrowCount As Integer = CategoryDataGridView.RowCount
            Dim CuRow As Integer = CategoryDataGridView.CurrentRow.Index
            Dim CuCode As Integer = CategoryBindingSource.Current.Item("CatCtrl")
            Dim CuPos As Integer = CategoryBindingSource.Current.Item("Position")
            ' On the last row, MoveNext stays put, so NextCode equals CuCode and the row-count
            ' guard skips the swap.
            CategoryBindingSource.MoveNext()
            Dim NextPos As Integer = CategoryBindingSource.Current.Item("Position")
            Dim NextCode As Integer = CategoryBindingSource.Current.Item("CatCtrl")
            If CuRow < DGVrowCount - 1 Then
                ' Mirrors the up swap: the next row takes the current row's position, and the
                ' current row takes NextPos.
                CategoryBindingSource.Current.Item("Position") = CuPos
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", CuCode)
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", CuCode)
                CategoryBindingSource.Current.Item("Position") = NextPos
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", NextCode)
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", NextCode)
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", CuCode)
                CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", CuCode)
                PlayWaveFile(vAppPath & "\Sounds\Click.wav")
            End If
        Catch ex As Exception
            MsgBox(Err.Description & " " & Err.Number)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolbarButton.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolbarButton.Click
        Try
            Me.Validate()
            Me.CategoryBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            ' After the database write, ProductBrowser reloads so its product data and tree
            ' reflect the saved categories.
            ProductBrowser.ReloadProductsData()
            ProductBrowser.LoadTree()
            PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
