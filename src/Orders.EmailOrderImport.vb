Partial Public Class Orders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validate runs first, so the shadowed version below writes the boxes' text into the bound
    ''' row. EndEdit then commits the current row, and UpdateAll sends every pending change in the
    ''' dataset to the database.
    ''' </summary>
    Private Sub OrdersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.OrdersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    Private Sub Orders_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If ExportOrder.Visible = True Then
            ExportOrder.Close()
        End If
    End Sub

    Private Sub Orders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)
        Product.FollowNewRows(OrdersBindingSource)
        Me.OrdersTableAdapter.Fill(Me.DemoStore6DataSet.Orders)
        ' Newest first: AddNew reads the top row as the highest ID, and ButtonSave's MoveFirst
        ' lands on the order just imported.
        Me.OrdersBindingSource.Sort = "ID DESC"
        Me.TotalNumberToolStrip.Text = " Display Total: " & Me.OrdersBindingSource.Count
        Me.TabControl2.Visible = False
        Me.PrintOrderLiDetailsToolStripMenuItem.Visible = True
        Me.PrintOToolStripMenuItem.Visible = True
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        AddNew()
    End Sub

    ''' <summary>
    ''' Opens the entry tab with a blank order row. The guard stops a second blank row while one is
    ''' open. vLasID keeps the highest existing ID so ImportData can number the new order one above
    ''' it; with no orders it is left as it was.
    ''' </summary>
    Public Sub AddNew()
        If Me.TabControl2.Visible = True Then Exit Sub

        Me.OrdersBindingSource.Sort = "ID DESC"
        If Me.OrdersBindingSource.Count > 0 Then
            Me.OrdersBindingSource.MoveFirst()
            vLasID = Me.OrdersBindingSource.Current("ID")
        End If

        Me.TabControl1.Visible = False
        Me.TabControl2.Visible = True

        Me.PrintOrderLiDetailsToolStripMenuItem.Visible = False
        Me.PrintOToolStripMenuItem.Visible = False

        ' The new row is not committed yet, so it sits at the end of the sorted list until
        ' EndEdit.
        Me.OrdersBindingSource.AddNew()
        Me.NewTextBox.Text = ""
        Me.NewTextBox.Focus()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        If Me.TabControl2.Visible = True Then
            ' While entry is open the uncommitted new row is last, so this deletes the blank order
            ' AddNew made; otherwise cancel only moves to the last row.
            Me.OrdersBindingSource.MoveLast()
            Me.BindingNavigatorDeleteItem.PerformClick()
            Me.OrdersBindingSource.MoveLast()
        Else
            Me.OrdersBindingSource.MoveLast()
        End If

        Me.TabControl1.Visible = True
        Me.TabControl2.Visible = False

        Me.PrintOrderLiDetailsToolStripMenuItem.Visible = True
        Me.PrintOToolStripMenuItem.Visible = True

        Me.TabControl1.SelectTab(0)
        Me.NewTextBox.Text = ""

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        If Trim(Me.NewTextBox.Text) = "" Then
            Exit Sub
        End If

        ' ImportData reads NewTextBox after this call, so any change this handler makes to the
        ' text is what gets imported.
        DecryptButton_Click(sender, e)


        ' Both labels must appear after the first character; if either is missing the click does
        ' nothing and the entry tab stays open.
        If InStr(1, LCase(Me.NewTextBox.Text), LCase("Billing Address")) > 1 _
            And InStr(1, LCase(Me.NewTextBox.Text), LCase("Shipping Address")) > 1 Then
            ImportData()
            Me.TabControl1.Visible = True
            Me.TabControl2.Visible = False
            Me.PrintOrderLiDetailsToolStripMenuItem.Visible = True
            Me.PrintOToolStripMenuItem.Visible = True
            GoSave()
            Me.TotalNumberToolStrip.Text = " Display Total: " & Me.OrdersBindingSource.Count
            Application.DoEvents()
            Me.TabControl1.SelectTab(0)
            SetFieldVisible()
            Me.OrdersBindingSource.MoveFirst()
            Sound.PlayWaveFile(vAppPath & "\Sounds\Save.wav")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Rewrites NewTextBox from three markers. The digits between the first two markers are
    ''' multiplied by 8. Those between the second and third are multiplied by 4 and left-padded with
    ''' zeros to the length in the digit after the third marker. The markers are then removed. For
    ''' example "KJKIL12UJLK34IUOIU5" gives 12 → 96 and 34 → 136 → "00136", so the text becomes
    ''' "9600136".
    ''' </summary>
    Sub DecryptNumber()
        Dim vTextstr As String
        vTextstr = Me.NewTextBox.Text

        Dim vD5Str As String
        Dim vD5Str0 As String
        Dim vD5Str1 As String
        Dim vD6Str0 As String
        Dim vD6Str1 As String
        Dim vINputStr As String
        Dim vEndInteger As Integer
        Dim vLen0 As Integer

        Dim VD5Integer As Integer
        Dim VD6Integer As Integer
        Dim vEmpty As Boolean = False
        If Trim(vTextstr) <> "" Then
            vINputStr = Trim(vTextstr)
            VD5Integer = InStr(1, vINputStr, "KJKIL") + 5
            VD6Integer = InStr(1, vINputStr, "UJLK") + 4
            vEndInteger = InStr(1, vINputStr, "IUOIU")
            ' InStr gives 0 for an absent marker, so a missing third marker always fails this test
            ' and the text is left unchanged.
            If VD5Integer + 5 >= vEndInteger Then
                vEmpty = True
            Else
                ' The segment ends where the second marker's four characters begin: in the example
                ' Mid from 6 for 12 - 6 - 4 = 2 characters gives "12".
                vD5Str0 = Mid(vINputStr, VD5Integer, VD6Integer - VD5Integer - 4)
                vD5Str = Str(Val(vD5Str0) * 8)

                vD6Str0 = Mid(vINputStr, VD6Integer, vEndInteger - VD6Integer)
                vD6Str1 = Trim(Str(Val(vD6Str0) * 4))

                vLen0 = Len(vD6Str1)
                Dim vLen1 As Integer
                vLen1 = Mid(vINputStr, vEndInteger + 5, 1)

                ' Pads by the amount the given length exceeds the product's digits; a difference
                ' outside 0 to 9 leaves it unpadded.
                Select Case vLen1 - vLen0
                    Case 0
                        vD6Str1 = "" & vD6Str1 & ""
                    Case 1
                        vD6Str1 = "0" & vD6Str1 & ""
                    Case 2
                        vD6Str1 = "00" & vD6Str1 & ""
                    Case 3
                        vD6Str1 = "000" & vD6Str1 & ""
                    Case 4
                        vD6Str1 = "0000" & vD6Str1 & ""
                    Case 5
                        vD6Str1 = "00000" & vD6Str1 & ""
                    Case 6
                        vD6Str1 = "000000" & vD6Str1 & ""
                    Case 7
                        vD6Str1 = "0000000" & vD6Str1 & ""
                    Case 8
                        vD6Str1 = "00000000" & vD6Str1 & ""
                    Case 9
                        vD6Str1 = "000000000" & vD6Str1 & ""
                End Select

                Dim vDecryptStr As String
                vDecryptStr = vINputStr
                ' Replace changes every occurrence in the whole text, not only the one between the
                ' markers.
                vDecryptStr = Replace(vDecryptStr, Trim(vD5Str0), Trim(vD5Str))
                vDecryptStr = Replace(vDecryptStr, Trim(vD6Str0), Trim(vD6Str1))
                vDecryptStr = Replace(vDecryptStr, "KJKIL", "")
                vDecryptStr = Replace(vDecryptStr, "UJLK", "")
                vDecryptStr = Replace(vDecryptStr, "IUOIU" & Trim(Str(vLen1)), "")
                vDecryptStr = Replace(vDecryptStr, "Issuing Bank:", vbCrLf & "Issuing Bank:")
                Me.NewTextBox.Text = vDecryptStr
                vEmpty = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Reads the decrypted order e-mail in NewTextBox into the new order row. Lines read
    ''' "Label: value"; the label names the order's column (Order Number, Date, Email, Type of Payment,
    ''' Card Number, SubTotal, Freight, Method, Tax, Amount, Comment, ...). After a "Billing Address"
    ''' or "Shipping Address" line, Name, Company, Address, City, State, Zip, Country and Phone belong
    ''' to that address. The items ("Item:1 - Qty:2, Hammer, Price:$9.50", the form the QuickBooks
    ''' export reads) and the lines without a label after "Items" or "Description" make up the
    ''' description. Any other label is one of the checkout's extra fields and takes the next free
    ''' Extra field. The whole e-mail is kept in Email Order.
    ''' </summary>
    Private Sub ImportData()
        Dim vTable As DataTable = Me.DemoStore6DataSet.Orders
        Dim vBlock As String = ""
        Dim vColumn As String = ""
        ' vBlock holds " Billing" or " Shipping" while address lines are read; vColumn is where
        ' unlabeled lines go; vExtra counts the Extra slots used.
        Dim vExtra As Integer = 0
        ' The row is kept: once it has its ID it moves to the top of the newest-first list.
        Dim vOrder As DataRowView = Me.OrdersBindingSource.Current
        ' The email can never set ID, because the column check below excludes it.
        vOrder("ID") = vLasID + 1
        vOrder("Email Order") = Me.NewTextBox.Text
        ' CRs are dropped before splitting on LF, so CrLf and LF endings give the same lines.
        For Each vLine As String In Split(Replace(Me.NewTextBox.Text, vbCr, ""), vbLf)
            vLine = Trim(vLine)
            Dim vColon As Integer = InStr(vLine, ":")
            If LCase(vLine).StartsWith("billing address") Or LCase(vLine).StartsWith("shipping address") Then
                ' "Shipping Address" gives " Shipping", so a later "City:" fills "City Shipping".
                vBlock = " " & StrConv(Split(vLine, " ")(0), VbStrConv.ProperCase)
                vColumn = ""
            ElseIf vColon = 0 Or LCase(vLine).StartsWith("item:") Then
                If LCase(vLine).StartsWith("item:") Then vColumn = "Description"
                If vColumn = "Description" And vLine <> "" Then
                    If Not IsDBNull(vOrder("Description")) AndAlso vOrder("Description") <> "" Then vLine = vOrder("Description") & vbCrLf & vLine
                    vOrder("Description") = vLine
                End If
            Else
                ' Split at the first colon only, so "Order Number: A:1" gives label "Order Number"
                ' and value "A:1".
                Dim vLabel As String = Trim(Mid(vLine, 1, vColon - 1))
                Dim vValue As String = Trim(Mid(vLine, vColon + 1))
                vColumn = vLabel
                ' Any non-address label ends the block, so address fields after it are read as
                ' plain labels.
                If vBlock <> "" And InStr("|name|company|address|city|state|zip|country|phone|", "|" & LCase(vLabel) & "|") > 0 Then
                    vColumn = vLabel & vBlock
                Else
                    vBlock = ""
                End If
                If LCase(vLabel) = "items" Then vColumn = "Description"
                If LCase(vLabel) = "total" Then vColumn = "Amount"
                If LCase(vLabel) = "e-mail" Then vColumn = "Email"
                ' A value the column rejects, such as text in a numeric column, is dropped
                ' silently and does not go to an Extra slot.
                If vTable.Columns.Contains(vColumn) And Not vColumn.StartsWith("Extra") And vColumn <> "ID" Then
                    Try
                        vOrder(vColumn) = vValue
                    Catch ex As Exception
                    End Try
                ElseIf vExtra < 8 And vValue <> "" Then
                    vExtra += 1
                    vOrder("Extra" & vExtra & "FieldName") = vLabel
                    vOrder("Extra" & vExtra & "Field") = vValue
                End If
            End If
        Next
        vOrder.EndEdit()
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
