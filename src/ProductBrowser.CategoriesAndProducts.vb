Partial Public Class ProductBrowser

    Private Sub ProductBrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)
        Product.FollowNewRows(OptionsBindingSource, ExImagesBindingSource)
        Me.DiscountsTableAdapter.Fill(Me.DemoStore6DataSet.Discounts)
        Me.OptionsTableAdapter.Fill(Me.DemoStore6DataSet.Options)
        Me.ExImagesTableAdapter.Fill(Me.DemoStore6DataSet.ExImages)
        ReloadProductsData()
        LoadTree()
    End Sub

    ''' <summary>
    ''' Saves the grid's edits and closes the editors that work through this form.
    ''' </summary>
    Private Sub ProductBrowser_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            GoSave()
            If Application.OpenForms("Product") IsNot Nothing Then Product.Close()
            If Application.OpenForms("Category") IsNot Nothing Then Category.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills products and categories after another form saved its own copy. The next product ID
    ''' and position are the highest values plus one (1 for an empty table); the product filter of
    ''' the selected category stays.
    ''' </summary>
    Public Sub ReloadProductsData()
        Try
            Me.CategoryTableAdapter.Fill(Me.DemoStore6DataSet.Category)
            Me.ProductsTableAdapter.Fill(Me.DemoStore6DataSet.Products)
            vNewProductID = Val(Me.DemoStore6DataSet.Products.Compute("Max(ID)", "").ToString) + 1
            vNewProductPosition = Val(Me.DemoStore6DataSet.Products.Compute("Max(Position)", "").ToString) + 1
            vTotalProductCount = Me.DemoStore6DataSet.Products.Rows.Count
            ProductsBindingSource.Sort = "Position"
            TotalNumberToolStrip.Text = ProductsBindingSource.Count & " / " & vTotalProductCount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tree as CategoryExtra.LoadTree does: node Name = CatCtrl, parent = TreeID (0 is
    ''' the root "Menu"). Rows whose parent is not placed yet are taken on a later pass.
    ''' </summary>
    Public Sub LoadTree()
        Try
            Dim vAdded As Boolean = True
            TreeView1.BeginUpdate()
            TreeView1.Nodes.Clear()
            TreeView1.Nodes.Add("Root", "Menu", 4, 4)
            CategoryBindingSource.Sort = "TreeID, Position"
            Do While vAdded
                vAdded = False
                For Each vRow As DataRowView In CategoryBindingSource
                    Dim vParent As String = vRow("TreeID").ToString
                    If vParent = "0" Or vParent = "" Then vParent = "Root"
                    Dim oNodes() As TreeNode = TreeView1.Nodes.Find(vParent, True)
                    If oNodes.Length > 0 And TreeView1.Nodes.Find(vRow("CatCtrl").ToString, True).Length = 0 Then
                        oNodes(0).Nodes.Add(vRow("CatCtrl").ToString, vRow("Category").ToString, 0, 1)
                        vAdded = True
                    End If
                Next
            Loop
            TreeView1.EndUpdate()
            If vExpandAll Then TreeView1.ExpandAll() Else TreeView1.Nodes(0).Expand()
        Catch ex As Exception
            TreeView1.EndUpdate()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Throws on failure; callers that must not stop catch it. An open Product editor is refilled so
    ''' that it does not later save over these rows.
    ''' </summary>
    Sub GoSave()
        Me.Validate()
        ProductsBindingSource.EndEdit()
        CategoryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
        If Application.OpenForms("Product") IsNot Nothing Then Product.ProductsTableAdapter.Fill(Product.DemoStore6DataSet.Products)
    End Sub

    Sub ResetingProductCheckBox()
        Product.ResetingProductCheckBox()
    End Sub

    ''' <summary>
    ''' Fills Product's category lists (paths and CatCtrl values in the same order, as
    ''' CategoryTextBox_SelectedIndexChanged needs) and its discount and coupon lists, keeping the
    ''' texts already in the boxes.
    ''' </summary>
    Public Sub PopulateProductCategoryDiscount()
        With Product
            Dim vCategory As String = .CategoryTextBox.Text, vCatCtrl As String = .CatCtrlTextBox.Text
            .CategoryTextBox.Items.Clear()
            .CatCtrlTextBox.Items.Clear()
            For Each vRow As DataRowView In New DataView(Me.DemoStore6DataSet.Category, "", "CatPath", DataViewRowState.CurrentRows)
                .CategoryTextBox.Items.Add(vRow("CatPath").ToString)
                .CatCtrlTextBox.Items.Add(vRow("CatCtrl").ToString)
            Next
            .CatCtrlTextBox.Text = vCatCtrl
            .CategoryTextBox.Text = vCategory
            FillDiscountLists(.DiscountGroupTextBox, .CouponGroupTextBox)
        End With
    End Sub

    ''' <summary>
    ''' The groups hold a Discounts ID ("D1", "C2"...), which Create looks up.
    ''' </summary>
    Private Sub FillDiscountLists(ByVal vDiscount As ComboBox, ByVal vCoupon As ComboBox)
        Dim vDiscountText As String = vDiscount.Text, vCouponText As String = vCoupon.Text
        vDiscount.Items.Clear()
        vCoupon.Items.Clear()
        vDiscount.Items.Add("No Discount")
        vCoupon.Items.Add("No Coupon")
        For Each vRow As DataRow In Me.DemoStore6DataSet.Discounts.Rows
            If vRow("Type").ToString = "Discount" Then vDiscount.Items.Add(vRow("ID").ToString)
            If vRow("Type").ToString = "Coupon" Then vCoupon.Items.Add(vRow("ID").ToString)
        Next
        vDiscount.Text = vDiscountText
        vCoupon.Text = vCouponText
    End Sub

    Private Function SelectedCategory() As TreeNode
        If TreeView1.SelectedNode Is Nothing OrElse TreeView1.SelectedNode.Name = "Root" Then
            If vLanguage = "Portuguese" Then
                MsgBox("Por favor, selecione uma categoria antes de continuar.", MsgBoxStyle.Information)
            Else
                MsgBox("Please select a category first.", MsgBoxStyle.Information)
            End If
            Return Nothing
        End If
        Return TreeView1.SelectedNode
    End Function

    Private Function AskDelete(ByVal vName As String) As Boolean
        If vLanguage = "Portuguese" Then Return MsgBox("Tem certeza de que deseja excluir (" & vName & ") ?", 36) = MsgBoxResult.Yes
        Return MsgBox("Are you sure you want to delete (" & vName & ") ?", 36) = MsgBoxResult.Yes
    End Function

    Private Sub OpenCategory()
        Category.MdiParent = MDIMain
        Category.Show()
        Category.BringToFront()
        FillDiscountLists(Category.DiscountGroupTextBox, Category.CouponGroupTextBox)
    End Sub

    ''' <summary>
    ''' Shows the products of the selected category (all of them at the root) and its image.
    ''' AfterSelect is handled too, since the click may come before the selection moves.
    ''' </summary>
    Private Sub TreeView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView1.Click, TreeView1.AfterSelect
        If TreeView1.SelectedNode Is Nothing Then Exit Sub
        PictureBox1.Image = Nothing
        If TreeView1.SelectedNode.Name = "Root" Then
            ProductsBindingSource.RemoveFilter()
        Else
            ProductsBindingSource.Filter = "CatCtrl = " & TreeView1.SelectedNode.Name
            CategoryBindingSource.Position = CategoryBindingSource.Find("CatCtrl", CInt(TreeView1.SelectedNode.Name))
            Try
                PictureBox1.Image = ImageFromFile(vAppPath & "\Images\" & CategoryBindingSource.Current("Image"))
            Catch
            End Try
        End If
        TotalNumberToolStrip.Text = ProductsBindingSource.Count & " / " & vTotalProductCount
    End Sub

    ''' <summary>
    ''' Renames the category as Category.UpdateFullPath does: its path, the paths below it and the
    ''' category path held by its products follow the new name.
    ''' </summary>
    Private Sub TreeView1_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles TreeView1.AfterLabelEdit
        Try
            If e.Label Is Nothing Then Exit Sub
            If Trim(e.Label) = "" Or e.Node.Name = "Root" Then e.CancelEdit = True : Exit Sub
            Dim vRow As DataRow = Me.DemoStore6DataSet.Category.Rows.Find(CInt(e.Node.Name))
            Dim vOld As String = vRow("CatPath").ToString
            Dim vCut As Integer = InStrRev(vOld, "->")
            If vCut > 0 Then vCut = vCut + 1
            Dim vNew As String = Mid(vOld, 1, vCut) & Trim(e.Label)
            vRow("Category") = Trim(e.Label)
            For Each vCat As DataRow In Me.DemoStore6DataSet.Category.Rows
                If vCat("CatPath").ToString.StartsWith(vOld & "->") Then vCat("CatPath") = vNew & Mid(vCat("CatPath"), Len(vOld) + 1)
            Next
            vRow("CatPath") = vNew
            For Each vProduct As DataRow In Me.DemoStore6DataSet.Products.Rows
                If vProduct("Category").ToString = vOld Or vProduct("Category").ToString.StartsWith(vOld & "->") Then vProduct("Category") = vNew & Mid(vProduct("Category"), Len(vOld) + 1)
            Next
            GoSave()
            Sound.PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        Catch ex As Exception
            e.CancelEdit = True
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Category.ButtonNew makes a sibling of its current row; the new row is then put under the
    ''' selected node (or the root), and Category.GoSave appends the name to the "->" path.
    ''' </summary>
    Private Sub ButtonAddC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddC.Click
        Dim vParent As String = "0", vPath As String = "Category->"
        If TreeView1.SelectedNode IsNot Nothing AndAlso TreeView1.SelectedNode.Name <> "Root" Then
            vParent = TreeView1.SelectedNode.Name
            vPath = Me.DemoStore6DataSet.Category.Rows.Find(CInt(vParent))("CatPath").ToString & "->"
        End If
        OpenCategory()
        Category.ButtonNew.PerformClick()
        Category.TreeIDTextBox.Text = vParent
        Category.CatPathTextBox.Text = vPath
    End Sub

    Private Sub ButtonEditC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditC.Click, TreeView1.DoubleClick
        Dim vNode As TreeNode = SelectedCategory()
        If vNode Is Nothing Then Exit Sub
        OpenCategory()
        Category.CategoryBindingSource.Position = Category.CategoryBindingSource.Find("CatCtrl", CInt(vNode.Name))
    End Sub

    Private Sub ButtonDeleteC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteC.Click
        Try
            Dim vNode As TreeNode = SelectedCategory()
            If vNode Is Nothing Then Exit Sub
            If Not AskDelete(vNode.Text) Then Exit Sub
            DeleteCategoryNode(vNode)
            GoSave()
            ReloadProductsData()
            LoadTree()
            Sound.PlayWaveFile(vAppPath & "\Sounds\Delete.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the node's category row and those of its whole subtree (the products stay, as with
    ''' Category's own delete).
    ''' </summary>
    Private Sub DeleteCategoryNode(ByVal vNode As TreeNode)
        For Each vChild As TreeNode In vNode.Nodes
            DeleteCategoryNode(vChild)
        Next
        Me.DemoStore6DataSet.Category.Rows.Find(CInt(vNode.Name)).Delete()
    End Sub

    Private Sub ButtonAddP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddP.Click, NewToolStripButton.Click
        Dim vCatCtrl As String = "", vCatPath As String = ""
        If TreeView1.SelectedNode IsNot Nothing AndAlso TreeView1.SelectedNode.Name <> "Root" Then
            vCatCtrl = TreeView1.SelectedNode.Name
            vCatPath = Me.DemoStore6DataSet.Category.Rows.Find(CInt(vCatCtrl))("CatPath").ToString
        End If
        With Product
            .MdiParent = MDIMain
            .Show()
            .BringToFront()
            .ButtonNew.PerformClick()
            .CatCtrlTextBox.Text = vCatCtrl
            .CategoryTextBox.Text = vCatPath
            .NameTextBox.Focus()
        End With
    End Sub

    Private Sub ButtonEditP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditP.Click, EditToolStripButton.Click, ProductsDataGridView.DoubleClick
        If ProductsBindingSource.Count = 0 Then Exit Sub
        Dim vID As Integer = ProductsBindingSource.Current("ID")
        With Product
            .MdiParent = MDIMain
            .Show()
            .BringToFront()
            .ProductsBindingSource.Position = .ProductsBindingSource.Find("ID", vID)
            .ShowImage()
        End With
    End Sub

    Private Sub ButtonDeleteP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteP.Click, DeleteToolStripButton.Click
        If ProductsBindingSource.Count = 0 Then Exit Sub
        If DeleteProduct(ProductsBindingSource.Current("ID"), ProductsBindingSource.Current("Name").ToString) Then
            If Application.OpenForms("Product") IsNot Nothing Then Product.ProductsTableAdapter.Fill(Product.DemoStore6DataSet.Products)
        End If
    End Sub

    ''' <summary>
    ''' After confirmation deletes the product with its options and extra images (the rows the
    ''' duplicate copies), so a later product reusing the ID does not inherit them.
    ''' </summary>
    Public Function DeleteProduct(ByVal vID As Integer, ByVal vName As String) As Boolean
        Try
            If Not AskDelete(vName) Then Return False
            Me.OptionsTableAdapter.Fill(Me.DemoStore6DataSet.Options)
            Me.ExImagesTableAdapter.Fill(Me.DemoStore6DataSet.ExImages)
            For Each vRow As DataRow In Me.DemoStore6DataSet.Options.Select("ProductID = " & vID)
                vRow.Delete()
            Next
            For Each vRow As DataRow In Me.DemoStore6DataSet.ExImages.Select("ProductID = " & vID)
                vRow.Delete()
            Next
            Me.DemoStore6DataSet.Products.Rows.Find(vID).Delete()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            ReloadProductsData()
            Sound.PlayWaveFile(vAppPath & "\Sounds\Delete.wav")
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Out of stock is DisplayProduct: Create then hides the product's buy buttons. A second click
    ''' puts the product back on sale.
    ''' </summary>
    Private Sub ButtonOutStockP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOutStockP.Click
        Try
            If ProductsBindingSource.Count = 0 Then Exit Sub
            Dim vOut As Boolean = ProductsBindingSource.Current("DisplayProduct") IsNot DBNull.Value AndAlso ProductsBindingSource.Current("DisplayProduct")
            ProductsBindingSource.Current("DisplayProduct") = Not vOut
            GoSave()
            Sound.PlayWaveFile(vAppPath & "\Sounds\Save.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub UpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpToolStripButton.Click
        MoveProduct(-1)
    End Sub

    Private Sub DownToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownToolStripButton.Click
        MoveProduct(1)
    End Sub

    ''' <summary>
    ''' Swaps Position with the neighbour in the shown list (sorted by Position), as MenuOrder does
    ''' for categories, and keeps the moved product selected.
    ''' </summary>
    Private Sub MoveProduct(ByVal vStep As Integer)
        Try
            Dim vIndex As Integer = ProductsBindingSource.Position
            If vIndex < 0 Or vIndex + vStep < 0 Or vIndex + vStep >= ProductsBindingSource.Count Then Exit Sub
            Dim vRow As DataRow = ProductsBindingSource(vIndex).Row
            Dim vOther As DataRow = ProductsBindingSource(vIndex + vStep).Row
            Dim vPosition As Object = vRow("Position")
            vRow("Position") = vOther("Position")
            vOther("Position") = vPosition
            GoSave()
            ProductsBindingSource.Position = ProductsBindingSource.Find("ID", vRow("ID"))
            Sound.PlayWaveFile(vAppPath & "\Sounds\Click.wav")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FindToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripButton.Click
        Search.MdiParent = MDIMain
        Search.Show()
        Search.BringToFront()
    End Sub

    Private Sub MenuToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuToolStripButton.Click
        MenuOrder.MdiParent = MDIMain
        MenuOrder.Show()
        MenuOrder.BringToFront()
    End Sub

    Private Sub TreeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeToolStripButton.Click
        vExpandAll = Not vExpandAll
        If vExpandAll Then
            TreeView1.ExpandAll()
        Else
            TreeView1.CollapseAll()
            TreeView1.Nodes(0).Expand()
        End If
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Try
            HelpProvider1.HelpNamespace = vAppPath & "\" & vScsHelp
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "Product Information.htm")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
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
