' Duplicates the product selected in the browser. Its field values are copied onto a new record on
' the Product form, that record is saved, and the source product's options and extra images are
' then re-created under the new product's ID. Control runs from the button click through the
' Product form (fill, save, read back the new ID) to the Options and ExImages binding sources.
' Each of those is saved with TableAdapterManager.UpdateAll. New option and image IDs are assigned
' by hand from the current maximum in each table, which is why both tables are refilled first. All
' errors are caught in one place, which also restores the cursor.
Imports System.Data.OleDb
Imports System.Data.Common
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Imports KellermanSoftware.NetFtpClient

Partial Public Class ProductBrowser
    ''' <summary>
    ''' Handles both the button and the toolbar button. The steps depend on their order: the copied
    ''' product must be saved before options and images are written, because their ProductID comes
    ''' from the saved row.
    ''' </summary>
    Private Sub ButtonDuplicateP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDuplicateP.Click, DuplicateToolStripButton.Click
        Try
            ' Refilling both tables first means the maximum-ID lookups and the rows copied below
            ' reflect what is currently in the database.
            Me.ExImagesTableAdapter.Fill(Me.DemoStore6DataSet.ExImages)
            Me.OptionsTableAdapter.Fill(Me.DemoStore6DataSet.Options)
            Me.Cursor = Cursors.WaitCursor
            Dim vP As Integer
            Dim vID As String
            Dim vItemN As String
            Dim vName As String
            Dim vBrand As String
            Dim vImage As String
            Dim vLImage As String
            Dim vWeight As String
            Dim vCostPrice As String
            Dim vSalesPrice As String
            Dim vSpecialPrice As String
            Dim vMinQty As String
            Dim vMaxQty As String
            Dim vStockQ As String
            Dim vDiscGroup As String
            Dim vCouponGroup As String
            Dim vDescription As String
            Dim vAdditionalInfo As String
            Dim vSpecification As String
            Dim vDProduct As Boolean
            Dim vDisplayProduct As Boolean
            Dim vNoTax As Boolean
            Dim vCustomize As Boolean
            Dim vInventory As String
            Dim vProdCatID As String
            Dim vProdCatN As String
            Dim vChkSale As Boolean
            Dim vStrectImage As Boolean
            Dim vShowFirstPage As Boolean
            Dim vOnsaleFirst As Boolean
            Dim vEnanle As Boolean
            Dim vEnableRegular As Boolean
            Dim vOptionID As Integer
            Dim vNewOptionID As String
            Dim vNewProdID As String
            Dim vKeyName As String
            Dim vPosition As String
            Dim vOptName As String
            Dim vPrice As String
            Dim vExImageID As Integer
            Dim vNewExImageID As Integer
            Dim vFileName As String
            Dim vCaption As String
            Dim vTxtRegular As String
            Dim vTxtSales As String
            Dim i As Integer
            Dim kp As Integer
            Dim vP_ID As Integer
            Dim iO As Integer
            Dim ko As Integer
            Dim vIO As String
            ' The first grid column of the current row identifies the source product, and the
            ' option and image filters later match ProductID against this value. With no current
            ' row this raises a NullReferenceException, which the Catch passes over without a
            ' message.
            vP = ProductsDataGridView.Item(0, ProductsDataGridView.CurrentRow.Index).Value
            vNewProdID = vNewProductID
            vProdCatID = ProductsBindingSource.Current("CatCtrl")
            vProdCatN = ProductsBindingSource.Current("Category")
            vItemN = ""
            ' Only ItemN, Brand, Description, LDescription and TechnicalSpecs fall back to an
            ' empty string on DBNull. Converting DBNull into the other String or Boolean variables
            ' raises an exception, which ends the duplication through the Catch.
            If Not IsDBNull(ProductsBindingSource.Current("ItemN")) Then
                vItemN = ProductsBindingSource.Current("ItemN")
            End If
            vName = ProductsBindingSource.Current("Name")
            vBrand = ""
            If Not IsDBNull(ProductsBindingSource.Current("Brand")) Then
                vBrand = ProductsBindingSource.Current("Brand")
            End If
            vImage = ProductsBindingSource.Current("Image")
            vLImage = ProductsBindingSource.Current("LImage")
            vWeight = ProductsBindingSource.Current("Weigth")
            vCostPrice = ProductsBindingSource.Current("Cost Price")
            vSalesPrice = ProductsBindingSource.Current("Sales Price")
            vSpecialPrice = ProductsBindingSource.Current("Special Price")
            vMinQty = ProductsBindingSource.Current("MinQty")
            vMaxQty = ProductsBindingSource.Current("MaxQty")
            vStockQ = ProductsBindingSource.Current("SteQty")
            vDiscGroup = ProductsBindingSource.Current("DiscountGroup")
            vCouponGroup = ProductsBindingSource.Current("CouponGroup")
            vTxtRegular = ProductsBindingSource.Current("TxtRegular")
            vTxtSales = ProductsBindingSource.Current("TxtSales")
            ' Inventory defaults to 1000 when the source row has none, and the number is held as
            ' the string "1000".
            vInventory = 1000
            If Not IsDBNull(ProductsBindingSource.Current("Inventory")) Then
                vInventory = ProductsBindingSource.Current("Inventory")
            End If
            vDescription = ""
            vAdditionalInfo = ""
            vSpecification = ""
            If Not IsDBNull(ProductsBindingSource.Current("Description")) Then
                vDescription = ProductsBindingSource.Current("Description")
            End If
            If Not IsDBNull(ProductsBindingSource.Current("LDescription")) Then
                vAdditionalInfo = ProductsBindingSource.Current("LDescription")
            End If
            If Not IsDBNull(ProductsBindingSource.Current("TechnicalSpecs")) Then
                vSpecification = ProductsBindingSource.Current("TechnicalSpecs")
            End If
            vDProduct = ProductsBindingSource.Current("DisplayItemN")
            vStrectImage = ProductsBindingSource.Current("StretchImage")
            vShowFirstPage = ProductsBindingSource.Current("ShowFirstPage")
            vOnsaleFirst = ProductsBindingSource.Current("OnSaleFirst")
            vChkSale = ProductsBindingSource.Current("ChkSaleCat")
            vEnanle = ProductsBindingSource.Current("Enable")
            vEnableRegular = ProductsBindingSource.Current("EnableRegular")
            vDisplayProduct = ProductsBindingSource.Current("DisplayProduct")
            vNoTax = ProductsBindingSource.Current("NoTax")
            vCustomize = ProductsBindingSource.Current("Customize")
            ' The Product form is shown as an MDI child, a new record is started with its
            ' navigator's add button, and its text boxes are then filled from the copied values.
            With Product
                .MdiParent = MDImain
                .Show()
                .BringToFront()
                .ProductsBindingNavigator.AddNewItem.PerformClick()
                .IDTextBox.Text = vNewProductID
                .PositionTextBox.Text = vNewProductPosition
                .CatCtrlTextBox.Text = vProdCatID
                .CategoryTextBox.Text = vProdCatN
                .ItemTextBox.Text = vItemN
                .NameTextBox.Text = vName
                .BrandTextBox.Text = vBrand
                .ImageTextBox.Text = vImage
                .LImageTextBox.Text = vLImage
                .WeigthTextBox.Text = vWeight
                .Cost_PriceTextBox.Text = vCostPrice
                .Sales_PriceTextBox.Text = vSalesPrice
                .Special_PriceTextBox.Text = vSpecialPrice
                .MinQtyTextBox.Text = vMinQty
                .MaxQtyTextBox.Text = vMaxQty
                .SteQtyTextBox.Text = vStockQ
                .DiscountGroupTextBox.Text = vDiscGroup
                .CouponGroupTextBox.Text = vCouponGroup
                .TxtRegularTextBox.Text = vTxtRegular
                .TxtSalesTextBox.Text = vTxtSales
                .DescriptionTextBox.Text = vDescription
                .LDescriptionTextBox.Text = vAdditionalInfo
                .TechnicalSpecsTextBox.Text = vSpecification
                .InventoryTextBox.Text = vInventory
                ' The check boxes are assigned only after ResetingProductCheckBox runs, so the
                ' copied states are the last values written to them here.
                ResetingProductCheckBox()
                .DisplayItemNCheckBox.Checked = vDProduct
                .CheckBoxStretchImage.Checked = vStrectImage
                .ShowFirstPageCheckBox.Checked = vShowFirstPage
                .OnSaleFirstCheckBox.Checked = vOnsaleFirst
                .ChkSaleCatCheckBox.Checked = vChkSale
                .EnableCheckBox.Checked = vEnanle
                .EnableRegularCheckBox.Checked = vEnableRegular
                .DisplayProductCheckBox.Checked = vDisplayProduct
                .NoTaxCheckBox.Checked = vNoTax
                .CustomizeCheckBox.Checked = vCustomize
                PopulateProductCategoryDiscount()
                .TextBoxNew.Text = "True"
                .ButtonNew.Enabled = False
                .ButtonDelete.Enabled = False
                .ButtonPrevious.Enabled = False
                .ButtonNext.Enabled = False
                .ButtonSearch.Enabled = False
                .ItemTextBox.Focus()

                .ShowImage()
                .GoSave()
                Application.DoEvents()

                ' After GoSave the filter is cleared and the rows are sorted by ID, so the last
                ' row holds the highest ID. That row is taken as the saved copy, and its ID
                ' (vP_ID) becomes the ProductID of every option and image copied below.
                .ProductsBindingSource.RemoveFilter()
                .ProductsBindingSource.Sort = "ID"
                .ProductsBindingSource.MoveLast()
                vP_ID = .ProductsBindingSource.Current("ID")
            End With
            OptionsBindingSource.Filter = "ProductID = " & vP
            OptionsBindingSource.Sort = "ID"
            Dim vArraySize As Integer
            vArraySize = OptionsBindingSource.Count
            ' VB array bounds are upper indexes, so this holds 6 columns and vArraySize + 1 rows,
            ' of which only rows 0 to vArraySize - 1 are used.
            Dim strArray(5, vArraySize) As String
            If vArraySize > 0 Then
                OptionsBindingSource.Sort = "ID"
                OptionsBindingSource.MoveLast()
                ' New option IDs start one past the highest ID in the whole table, so they cannot
                ' clash with another product's options.
                vOptionID = Val(Me.DemoStore6DataSet.Options.Compute("Max(ID)", "").ToString) + 1
                OptionsBindingSource.MoveFirst()
                ' Snapshots every option of the source product before any row is added. Each add
                ' moves Current, which would otherwise disturb the walk through the filtered view.
                ' Null columns are stored as empty strings.
                For iO = 0 To (OptionsBindingSource.Count - 1)
                    vID = ""
                    vItemN = ""
                    vKeyName = ""
                    vPosition = ""
                    vOptName = ""
                    vPrice = ""
                    If Not IsDBNull(OptionsBindingSource.Current("ID")) Then
                        vID = OptionsBindingSource.Current("ID")
                    End If
                    If Not IsDBNull(OptionsBindingSource.Current("ProductID")) Then
                        vItemN = OptionsBindingSource.Current("ProductID")
                    End If
                    If Not IsDBNull(OptionsBindingSource.Current("KeyName")) Then
                        vKeyName = OptionsBindingSource.Current("KeyName")
                    End If
                    If Not IsDBNull(OptionsBindingSource.Current("Position")) Then
                        vPosition = OptionsBindingSource.Current("Position")
                    End If
                    If Not IsDBNull(OptionsBindingSource.Current("OptName")) Then
                        vOptName = OptionsBindingSource.Current("OptName")
                    End If
                    If Not IsDBNull(OptionsBindingSource.Current("Price")) Then
                        vPrice = OptionsBindingSource.Current("Price")
                    End If
                    strArray(0, iO) = vID
                    strArray(1, iO) = vItemN
                    strArray(2, iO) = vKeyName
                    strArray(3, iO) = vPosition
                    strArray(4, iO) = vOptName
                    strArray(5, iO) = vPrice
                    Application.DoEvents()
                    OptionsBindingSource.MoveNext()
                Next
                For ko = 0 To (vArraySize - 1)
                    vID = ""
                    vItemN = ""
                    vKeyName = ""
                    vPosition = ""
                    vOptName = ""
                    vPrice = ""
                    vID = strArray(0, ko)
                    vItemN = strArray(1, ko)
                    vKeyName = strArray(2, ko)
                    vPosition = strArray(3, ko)
                    vOptName = strArray(4, ko)
                    vPrice = strArray(5, ko)
                    ' Only top-level options are copied at this level, since Val gives 0 for an
                    ' empty, zero or non-numeric KeyName. A non-zero KeyName holds a parent
                    ' option's ID, and such rows are copied only by the inner loop, under a
                    ' top-level parent. Rows whose parent is not top-level, or not among the
                    ' snapshot, are not copied.
                    If Val(vKeyName) = 0 Then
                        Me.OptionsBindingNavigator.AddNewItem.PerformClick()
                        OptionsBindingSource.Current("ID") = vOptionID
                        OptionsBindingSource.Current("ProductID") = vP_ID
                        OptionsBindingSource.Current("KeyName") = vKeyName
                        OptionsBindingSource.Current("Position") = vPosition
                        OptionsBindingSource.Current("OptName") = vOptName
                        OptionsBindingSource.Current("Price") = vPrice
                        ' vIO keeps the parent's old ID so its children can be found, and
                        ' vNewOptionID keeps its new ID to write into their KeyName.
                        vIO = vID
                        vNewOptionID = vOptionID
                        vOptionID = vOptionID + 1
                        ' Example: with Max(ID) 40 and options 10 (KeyName "0"), 11 and 12
                        ' (KeyName "10"), row 10 becomes 41 with KeyName "0". Rows 11 and 12 then
                        ' become 42 and 43 with KeyName "41". When the outer loop reaches 11 and
                        ' 12, Val gives 10 and they are skipped.
                        For i = 0 To (vArraySize - 1)
                            vID = ""
                            vItemN = ""
                            vKeyName = ""
                            vPosition = ""
                            vOptName = ""
                            vPrice = ""
                            vID = strArray(0, i)
                            vItemN = strArray(1, i)
                            vKeyName = strArray(2, i)
                            vPosition = strArray(3, i)
                            vOptName = strArray(4, i)
                            vPrice = strArray(5, i)
                            ' Matching is an exact string comparison between KeyName and the
                            ' parent's ID text, so "010" would not match "10".
                            If vKeyName = vIO Then
                                Me.OptionsBindingNavigator.AddNewItem.PerformClick()
                                OptionsBindingSource.Current("ID") = vOptionID
                                OptionsBindingSource.Current("ProductID") = vP_ID
                                OptionsBindingSource.Current("KeyName") = vNewOptionID
                                OptionsBindingSource.Current("Position") = vPosition
                                OptionsBindingSource.Current("OptName") = vOptName
                                OptionsBindingSource.Current("Price") = vPrice
                                vOptionID = vOptionID + 1
                            End If
                            Application.DoEvents()
                        Next
                    End If
                    Application.DoEvents()
                Next
                ' Pending edits are committed, and all changed tables in the dataset are written
                ' back in one UpdateAll call.
                Me.Validate()
                OptionsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            End If
            ' New image IDs start at 1 for an empty table, otherwise one past the highest
            ' ExImageID. The sort and the cleared filter make the last row the maximum over all
            ' products. Example: a highest ID of 7 and source images 3 and 5 give copies numbered
            ' 8 and 9.
            vNewExImageID = 1
            ExImagesBindingSource.Sort = "ExImageID"
            ExImagesBindingSource.RemoveFilter()
            If ExImagesBindingSource.Count > 0 Then
                ExImagesBindingSource.MoveLast()
                vNewExImageID = Val(ExImagesBindingSource.Current("ExImageID")) + 1
            End If
            ExImagesBindingSource.Filter = "ProductID=" & vP
            ExImagesBindingSource.MoveFirst()
            ' The loop's end value is evaluated once when the For starts, so rows added inside the
            ' loop do not extend it.
            For kp = 0 To (ExImagesBindingSource.Count - 1)
                vFileName = ""
                vCaption = ""
                If Not IsDBNull(ExImagesBindingSource.Current("ExImageID")) Then
                    vExImageID = ExImagesBindingSource.Current("ExImageID")
                End If
                If Not IsDBNull(ExImagesBindingSource.Current("FileName")) Then
                    vFileName = ExImagesBindingSource.Current("FileName")
                End If
                If Not IsDBNull(ExImagesBindingSource.Current("Caption")) Then
                    vCaption = ExImagesBindingSource.Current("Caption")
                End If
                ' Adding a row moves Current to the new row, so the copy is filled in first. Find
                ' on the source row's ExImageID then puts the position back on that row, so
                ' MoveNext continues from it.
                ExImagesBindingNavigator.AddNewItem.PerformClick()
                ExImagesBindingSource.Current("ExImageID") = vNewExImageID
                ExImagesBindingSource.Current("FileName") = vFileName
                ExImagesBindingSource.Current("Caption") = vCaption
                ExImagesBindingSource.Current("ProductID") = vP_ID
                ExImagesBindingSource.Position = ExImagesBindingSource.Find("ExImageID", vExImageID)
                ExImagesBindingSource.Position = ExImagesBindingSource.Find("ExImageID", vExImageID)
                vNewExImageID = vNewExImageID + 1
                Application.DoEvents()
                ExImagesBindingSource.MoveNext()
            Next
            ' Saving runs only if the view filtered to the source product is not empty.
            If ExImagesBindingSource.Count > 0 Then
                Me.Validate()
                ExImagesBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
            End If

            Me.Cursor = Cursors.Default
            ' Places the Product form using the size of this form's MdiParent. With a 1024 × 768
            ' parent, X = 512 − 382 = 130 and Y = 384 − 180.5 − 50 = 153.5, which converts to 154
            ' for the Integer point.
            Product.Location = New Drawing.Point(MdiParent.Width / 2 - (382), ((MdiParent.Height / 2 - (180.5)) - 50))
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Error 91 is Visual Basic's number for a NullReferenceException. It is suppressed,
            ' and any other error is shown in a message box.
            If Err.Number <> 91 Then MsgBox(ex.Message)
        End Try
    End Sub
End Class
