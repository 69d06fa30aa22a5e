' Copies tables from an older database into the form's bound tables and saves them. Each import
' opens the source through GetConnection, fills a throwaway DataSet with OleDb, walks the rows
' while stepping ImportProgressBar and calling Application.DoEvents so the form keeps repainting,
' then commits through TableAdapterManager.UpdateAll. Options, category extensions and related
' links are kept only when ProductsBindingSource or CategoryBindingSource already holds the rows
' they point at, so those tables must be loaded first. ImportTable holds the shared column-by-name
' copy, and the Clear methods empty a table through its navigator's delete button. Any error shows
' a message box and sets vCancel.
Partial Public Class ImportData
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds an Options row for each source option whose Key matches an ID in ProductsBindingSource,
    ''' storing Key as ProductID. A second pass then replaces each non-"0" KeyName with the ID of a
    ''' matching option.
    ''' </summary>
    Public Sub ImportOption(ByVal From_DataBasePath As String)
        Dim Q_CN As OleDb.OleDbConnection = GetConnection(From_DataBasePath)
        Dim Q_TableName As String

        Try

            Q_TableName = "Options"

            Dim Q_DataSet As New DataSet
            Dim Q_DataAdapter As New OleDb.OleDbDataAdapter("Select * From " & Q_TableName, Q_CN)
            Dim Q_BindingSource As New BindingSource

            ' Fill creates a table named Q_TableName in the DataSet. Binding it as DataMember lets
            ' Current("column") read the row at the BindingSource's Position.
            Q_DataAdapter.Fill(Q_DataSet, Q_TableName)
            Q_BindingSource.DataSource = Q_DataSet
            Q_BindingSource.DataMember = Q_TableName

            Q_BindingSource.MoveFirst()
            ' One increment per row, so the bar ends exactly at Maximum. With zero rows the loop
            ' body never runs.
            ImportProgressBar.Maximum = Q_BindingSource.Count
            ImportProgressBar.Value = 0

            ' Q_Col only counts passes. The row itself advances through MoveNext at the end of
            ' each pass.
            For Q_Col As Integer = 0 To Q_BindingSource.Count - 1

                ' Dim inside a loop is not re-initialised on each pass. Q_ID and Q_Position keep the
                ' previous row's value when their field is null, while Q_Key and the strings below
                ' are reset by their initialisers.
                Dim Q_ID As Long
                Dim Q_Key As Long = 0
                Dim Q_Position As Long
                Dim Q_KeyName As String = ""
                Dim Q_OptName As String = ""
                Dim Q_Price As String = ""

                ' The IsDBNull guard avoids converting DBNull to Long, which would throw.
                If Not IsDBNull(Q_BindingSource.Current("ID")) Then
                    Q_ID = Q_BindingSource.Current("ID")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Key")) Then
                    Q_Key = Q_BindingSource.Current("Key")
                End If

                If Not IsDBNull(Q_BindingSource.Current("KeyName")) Then
                    Q_KeyName = Q_BindingSource.Current("KeyName")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Position")) Then
                    Q_Position = Q_BindingSource.Current("Position")
                End If

                If Not IsDBNull(Q_BindingSource.Current("OptName")) Then
                    Q_OptName = Q_BindingSource.Current("OptName")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Price")) Then
                    Q_Price = Q_BindingSource.Current("Price")
                End If

                ' Find returns the row index, or -1 when no product has that ID. For example, an
                ' option with Key 12 and no product 12 is dropped, but the progress bar still
                ' advances.
                If ProductsBindingSource.Find("ID", Q_Key) > -1 Then

                    ' AddNew makes the new row current, so the Current assignments below fill it.
                    ' The row is committed by the next AddNew or by EndEdit after the loop.
                    OptionsBindingSource.AddNew()
                    OptionsBindingSource.Current("ID") = Q_ID
                    OptionsBindingSource.Current("ProductID") = Q_Key
                    ' Apostrophes become ´ because KeyName and OptName are later placed inside the
                    ' quoted filter text of the second pass, where an apostrophe would end the
                    ' literal.
                    OptionsBindingSource.Current("KeyName") = Replace(Q_KeyName, "'", "´")
                    OptionsBindingSource.Current("Position") = Q_Position
                    OptionsBindingSource.Current("OptName") = Replace(Q_OptName, "'", "´")
                    OptionsBindingSource.Current("Price") = Q_Price

                End If

                Application.DoEvents()
                ImportProgressBar.Value += 1
                Q_BindingSource.MoveNext()

            Next

            ' This pass has its own error handler, so a failure here shows a message but the save
            ' below still runs.
            Try
                'corrigir ordem na inclusão, a ordem gravada está errada
                OptionsBindingSource.MoveFirst()
                ImportProgressBar.Maximum = OptionsBindingSource.Count
                ImportProgressBar.Value = 0

                ' For each option whose KeyName is not "0", the code finds the same product's
                ' option with KeyName '0' whose OptName equals this KeyName, and writes that
                ' option's ID into KeyName. Example: product 5 has option 40 (KeyName "0", OptName
                ' "Size") and option 41 (KeyName "Size"), so option 41's KeyName becomes 40. With
                ' no match, QPrdPos stays 0.
                For Q_Col As Integer = 0 To OptionsBindingSource.Count - 1

                    Dim QOpt As String
                    Dim QOptID As Integer
                    Dim QPrdID As Integer
                    Dim QPrdPos As Integer = 0

                    QOpt = OptionsBindingSource.Current("KeyName")
                    QOptID = OptionsBindingSource.Current("ID")
                    QPrdID = OptionsBindingSource.Current("ProductID")

                    If QOpt <> "0" Then
                        ' While filtered, Count and Current see only the matching rows, and the
                        ' first match's ID is taken.
                        OptionsBindingSource.Filter = "ProductID=" & QPrdID & " And KeyName='0' And OptName='" & QOpt & "'"
                        If OptionsBindingSource.Count > 0 Then
                            If Not IsDBNull(OptionsBindingSource.Current("ID")) Then
                                QPrdPos = OptionsBindingSource.Current("ID")
                            End If
                        End If
                        ' Removing the filter changes what Position points at. Find by QOptID
                        ' therefore puts the row being processed back as Current before KeyName is
                        ' written, and MoveNext continues from there.
                        OptionsBindingSource.RemoveFilter()

                        OptionsBindingSource.Position = OptionsBindingSource.Find("ID", QOptID)
                        OptionsBindingSource.Current("KeyName") = QPrdPos
                    End If

                    OptionsBindingSource.MoveNext()
                    Application.DoEvents()
                    ImportProgressBar.Value += 1
                Next

                Application.DoEvents()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Validate and EndEdit commit the last pending new row. UpdateAll then writes every
            ' changed table of the form's dataset.
            Me.Validate()
            Me.OptionsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            Q_CN.Close()
            Q_CN.Dispose()

        Catch ex As Exception
            vCancel = True
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies CatExt rows that link a product to an additional category. A row is kept only when
    ''' its category differs from the product's own CatCtrl, a category with that CatCtrl exists,
    ''' and the product exists.
    ''' </summary>
    Public Sub ImportCatExt(ByVal From_DataBasePath As String)
        Dim Q_CN As OleDb.OleDbConnection = GetConnection(From_DataBasePath)
        Dim Q_TableName As String

        Try

            Q_TableName = "CatExt"

            Dim Q_DataSet As New DataSet
            Dim Q_DataAdapter As New OleDb.OleDbDataAdapter("Select * From " & Q_TableName, Q_CN)
            Dim Q_BindingSource As New BindingSource

            Q_DataAdapter.Fill(Q_DataSet, Q_TableName)
            Q_BindingSource.DataSource = Q_DataSet
            Q_BindingSource.DataMember = Q_TableName

            Q_BindingSource.MoveFirst()
            ImportProgressBar.Maximum = Q_BindingSource.Count
            ImportProgressBar.Value = 0

            For Q_Col As Integer = 0 To Q_BindingSource.Count - 1

                ' As in ImportOption, these uninitialised locals keep the previous row's value
                ' when their field is null.
                Dim Q_ID As Long
                Dim Q_CategoryID As Long
                Dim Q_ProductID As Long
                Dim Q_CatPath As String = ""
                Dim Q_xCategoryID As Integer

                If Not IsDBNull(Q_BindingSource.Current("ID")) Then
                    Q_ID = Q_BindingSource.Current("ID")
                End If

                If Not IsDBNull(Q_BindingSource.Current("CatPath")) Then
                    Q_CatPath = Q_BindingSource.Current("CatPath")
                End If

                If Not IsDBNull(Q_BindingSource.Current("ProductID")) Then
                    Q_ProductID = Q_BindingSource.Current("ProductID")
                End If

                If Not IsDBNull(Q_BindingSource.Current("CategoryID")) Then
                    Q_CategoryID = Q_BindingSource.Current("CategoryID")
                End If

                ' Positions ProductsBindingSource on the product, so Current reads its CatCtrl,
                ' the category the product already belongs to.
                ProductsBindingSource.Position = ProductsBindingSource.Find("ID", Q_ProductID)
                Q_xCategoryID = ProductsBindingSource.Current("CatCtrl")

                ' Because the code uses And rather than AndAlso, all three tests always run.
                ' Example: product 7 with CatCtrl 3 skips a row with CategoryID 3, and keeps
                ' CategoryID 4 if a category with CatCtrl 4 exists.
                If (Q_xCategoryID <> Q_CategoryID) And CategoryBindingSource.Find("CatCtrl", Q_CategoryID) > -1 And ProductsBindingSource.Find("ID", Q_ProductID) > -1 Then

                    CatExtBindingSource.AddNew()
                    CatExtBindingSource.Current("ID") = Q_ID
                    CatExtBindingSource.Current("CatPath") = Q_CatPath
                    CatExtBindingSource.Current("ProductID") = Q_ProductID
                    CatExtBindingSource.Current("CategoryID") = Q_CategoryID

                End If

                Application.DoEvents()
                ImportProgressBar.Value += 1
                Q_BindingSource.MoveNext()

            Next

            Me.Validate()
            Me.CatExtBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            Q_CN.Close()
            Q_CN.Dispose()

        Catch ex As Exception
            vCancel = True
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clicks the navigator's DeleteItem once per row counted at the start, since a VB For reads
    ''' its upper bound only once. It then saves the deletions.
    ''' </summary>
    Private Sub ClearLocationTable()
        Try
            Me.LocationsBindingSource.MoveFirst()
            For Q_Col As Integer = 0 To Me.LocationsBindingSource.Count - 1
                Me.LocationsBindingNavigator.DeleteItem.PerformClick()
                Me.LocationsBindingSource.MoveNext()
                Application.DoEvents()
            Next

            Me.Validate()
            Me.LocationsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            Application.DoEvents()
        Catch ex As Exception
            vCancel = True
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every Shipping row into Locations with no filtering. Rows already in Locations are
    ''' not removed here; ClearLocationTable does that.
    ''' </summary>
    Public Sub ImportLocation(ByVal From_DataBasePath As String)
        Dim Q_CN As OleDb.OleDbConnection = GetConnection(From_DataBasePath)
        Dim Q_TableName As String

        Try

            Q_TableName = "Shipping"

            Dim Q_DataSet As New DataSet
            Dim Q_DataAdapter As New OleDb.OleDbDataAdapter("Select * From " & Q_TableName, Q_CN)
            Dim Q_BindingSource As New BindingSource

            Q_DataAdapter.Fill(Q_DataSet, Q_TableName)
            Q_BindingSource.DataSource = Q_DataSet
            Q_BindingSource.DataMember = Q_TableName

            Q_BindingSource.MoveFirst()
            ImportProgressBar.Maximum = Q_BindingSource.Count
            ImportProgressBar.Value = 0

            ' The Met and Tax doubles and Position have no initialisers, so a null field keeps the
            ' previous row's value.
            For Q_Col As Integer = 0 To Q_BindingSource.Count - 1

                Dim Q_ID As Long
                Dim Q_Location As String = ""
                Dim Q_Met1 As Double
                Dim Q_Met2 As Double
                Dim Q_Met3 As Double
                Dim Q_Met4 As Double
                Dim Q_Met5 As Double
                Dim Q_Tax1 As Double
                Dim Q_Tax2 As Double
                Dim Q_Tax3 As Double
                Dim Q_Position As Long

                If Not IsDBNull(Q_BindingSource.Current("ID")) Then
                    Q_ID = Q_BindingSource.Current("ID")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Location")) Then
                    Q_Location = Q_BindingSource.Current("Location")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Met 1")) Then
                    Q_Met1 = Q_BindingSource.Current("Met 1")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Met 2")) Then
                    Q_Met2 = Q_BindingSource.Current("Met 2")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Met 3")) Then
                    Q_Met3 = Q_BindingSource.Current("Met 3")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Met 4")) Then
                    Q_Met4 = Q_BindingSource.Current("Met 4")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Met 5")) Then
                    Q_Met5 = Q_BindingSource.Current("Met 5")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Tax 1")) Then
                    Q_Tax1 = Q_BindingSource.Current("Tax 1")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Tax 2")) Then
                    Q_Tax2 = Q_BindingSource.Current("Tax 2")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Tax 3")) Then
                    Q_Tax3 = Q_BindingSource.Current("Tax 3")
                End If

                If Not IsDBNull(Q_BindingSource.Current("Position")) Then
                    Q_Position = Q_BindingSource.Current("Position")
                End If

                ' Column names with spaces, such as "Met 1", must be the same in source and
                ' target, because both are looked up by the same strings.
                Me.LocationsBindingSource.AddNew()
                Me.LocationsBindingSource.Current("ID") = Q_ID
                Me.LocationsBindingSource.Current("Location") = Q_Location
                Me.LocationsBindingSource.Current("Met 1") = Q_Met1
                Me.LocationsBindingSource.Current("Met 2") = Q_Met2
                Me.LocationsBindingSource.Current("Met 3") = Q_Met3
                Me.LocationsBindingSource.Current("Met 4") = Q_Met4
                Me.LocationsBindingSource.Current("Met 5") = Q_Met5
                Me.LocationsBindingSource.Current("Tax 1") = Q_Tax1
                Me.LocationsBindingSource.Current("Tax 2") = Q_Tax2
                Me.LocationsBindingSource.Current("Tax 3") = Q_Tax3
                Me.LocationsBindingSource.Current("Position") = Q_Position

                Application.DoEvents()
                ImportProgressBar.Value += 1
                Q_BindingSource.MoveNext()

            Next

            Me.Validate()
            Me.LocationsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            Q_CN.Close()
            Q_CN.Dispose()

        Catch ex As Exception
            vCancel = True
            MsgBox(ex.Message)
        End Try

    End Sub

    Public Sub ImportCategory(ByVal From_DataBasePath As String)
        ' Passing Nothing as Keep copies every row of the table.
        ImportTable(From_DataBasePath, "Category", CategoryBindingSource, Nothing)
    End Sub

    Public Sub ImportProduct(ByVal From_DataBasePath As String)
        ImportTable(From_DataBasePath, "Products", ProductsBindingSource, Nothing)
    End Sub

    ''' <summary>
    ''' The image control list; older databases that have none leave it as it is.
    ''' </summary>
    Public Sub ImportImage(ByVal From_DataBasePath As String)
        ' The Images table is only touched when ValidateDataBase returns True for it.
        If ValidateDataBase(From_DataBasePath, "Images") = True Then
            ImportTable(From_DataBasePath, "Images", ImagesBindingSource, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Links whose two products are both in the shop.
    ''' </summary>
    Public Sub ImportRelated(ByVal From_DataBasePath As String)
        ' Both Finds always run, because And does not short-circuit. Products must already be
        ' loaded, or every link is dropped.
        ImportTable(From_DataBasePath, "Related", RelatedBindingSource, _
            Function(Q_Row As DataRow) ProductsBindingSource.Find("ID", Q_Row("RelKey")) > -1 And ProductsBindingSource.Find("ID", Q_Row("ProKey")) > -1)
    End Sub

    Public Sub ImportExPages(ByVal From_DataBasePath As String)
        ImportTable(From_DataBasePath, "ExPages", ExPagesBindingSource, Nothing)
    End Sub

    Public Sub ImportOrder(ByVal From_DataBasePath As String)
        ImportTable(From_DataBasePath, "Orders", OrdersBindingSource, Nothing)
    End Sub

    ''' <summary>
    ''' Works the same way as ClearLocationTable, but on ExPages through its own navigator.
    ''' </summary>
    Private Sub ClearExPagesTable()
        Try
            Me.ExPagesBindingSource.MoveFirst()
            For Q_Col As Integer = 0 To Me.ExPagesBindingSource.Count - 1
                Me.ExPagesBindingNavigator.DeleteItem.PerformClick()
                Me.ExPagesBindingSource.MoveNext()
                Application.DoEvents()
            Next

            Me.Validate()
            Me.ExPagesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            Application.DoEvents()
        Catch ex As Exception
            vCancel = True
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the rows of the older database's table into the table behind Target, as ImportOption
    ''' does: each column the two tables share by name is copied, with ' turned into ´ in short
    ''' texts (names end up in filter expressions; long texts such as page HTML are kept as they
    ''' are). Keep, when given, drops the rows it returns False for. The table is then saved; on
    ''' error the import stops.
    ''' </summary>
    Private Sub ImportTable(ByVal From_DataBasePath As String, ByVal Q_TableName As String, ByVal Target As BindingSource, ByVal Keep As Func(Of DataRow, Boolean))
        ' The connection is opened before the Try and closed only after a successful save.
        Dim Q_CN As OleDb.OleDbConnection = GetConnection(From_DataBasePath)

        Try
            Dim Q_DataSet As New DataSet
            Dim Q_DataAdapter As New OleDb.OleDbDataAdapter("Select * From " & Q_TableName, Q_CN)
            Q_DataAdapter.Fill(Q_DataSet, Q_TableName)
            Dim Q_Table As DataTable = Q_DataSet.Tables(Q_TableName)
            ' Target.List is cast to DataView to reach the underlying DataTable. If Target is
            ' bound to anything else, the cast throws and the catch below ends the import.
            Dim T_Table As DataTable = CType(Target.List, DataView).Table

            ' The count includes rows that Keep rejects, because progress advances for every
            ' source row.
            ImportProgressBar.Maximum = Q_Table.Rows.Count
            ImportProgressBar.Value = 0

            For Each Q_Row As DataRow In Q_Table.Rows
                If Keep Is Nothing OrElse Keep(Q_Row) Then
                    Dim T_Row As DataRow = T_Table.NewRow()
                    For Each T_Col As DataColumn In T_Table.Columns
                        ' Target columns missing from the source, and source nulls, are left at
                        ' the new row's defaults. Source-only columns are ignored.
                        If Q_Table.Columns.Contains(T_Col.ColumnName) AndAlso Not IsDBNull(Q_Row(T_Col.ColumnName)) Then
                            Dim Q_Value As Object = Q_Row(T_Col.ColumnName)
                            ' Only text columns with a known MaxLength between 1 and 255 get the
                            ' replacement. Example: a 50-character name column is changed, while a
                            ' column with MaxLength -1 (unknown) is kept as it is.
                            If TypeOf Q_Value Is String And T_Col.MaxLength > 0 And T_Col.MaxLength <= 255 Then Q_Value = Replace(Q_Value, "'", "´")
                            ' A value the new column cannot hold is left empty rather than stopping the import.
                            Try
                                T_Row(T_Col.ColumnName) = Q_Value
                            Catch ex As Exception
                            End Try
                        End If
                    Next
                    ' The row is added straight to the DataTable, not through Target.AddNew. A
                    ' duplicate primary key raises a constraint error here, which stops the whole
                    ' table through the outer catch.
                    T_Table.Rows.Add(T_Row)
                End If

                Application.DoEvents()
                ImportProgressBar.Value += 1
            Next

            Me.Validate()
            Target.EndEdit()
            ' Saves every changed table of the form's dataset, not just this one.
            Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

            Q_CN.Close()
            Q_CN.Dispose()

        Catch ex As Exception
            ' Any failure sets vCancel and reports the message.
            vCancel = True
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
