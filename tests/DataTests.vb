''' <summary>The database jobs: File > New and Open, the start-up upgrade, saving through the table adapters, repair.</summary>
Public Class DataTests

    <Fact>
    Public Sub FileNewCopiesTheTemplateThatFileOpenAccepts()
        Dim vFolder As String = NewAppFolder()
        Dim vMain = OpenMain()
        Dim vNew As String = Path.Combine(vFolder, "Data", "Shop2.mdb")
        AnswerFileDialog(vNew)
        Answers.Enqueue(MsgBoxResult.No)
        OnUi(Sub() vMain.NewToolStripMenuItem.PerformClick())
        Assert.Contains("Database Created Successfully", String.Join("|", Messages))
        Assert.True(ValidateDataBase(vNew, "Products"))
        ' The open database itself is accepted with no message and no restart.
        Messages.Clear()
        AnswerFileDialog(vDataPath)
        OnUi(Sub() vMain.OpenToolStripMenuItem.PerformClick())
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub FileOpenRefusesAFileThatIsNotAShopDatabase()
        Dim vFolder As String = NewAppFolder()
        Dim vMain = OpenMain()
        Dim vText As String = Path.Combine(vFolder, "Data", "notes.mdb")
        File.WriteAllText(vText, "not a database")
        Dim vPartial As String = Path.Combine(vFolder, "Data", "partial.mdb")
        File.Copy(vDataPath, vPartial)
        Query("DROP TABLE Related", vPartial)
        ' Each refused file shows the message and the dialog again; the third dialog is cancelled.
        AnswerFileDialog(vText, vPartial)
        OnUi(Sub() vMain.OpenToolStripMenuItem.PerformClick())
        Assert.Equal({"Please select a valid SCSv6 site to open", "Please select a valid SCSv6 site to open"}, Messages.ToArray())
    End Sub

    <Fact>
    Public Sub StartUpAddsTheSocialNetworkTableAndLayoutColumnOnce()
        NewAppFolder()
        Query("DROP TABLE SocialNetwork")
        Query("ALTER TABLE Category DROP COLUMN Layout")
        OpenMain()
        Assert.Equal(1, Query("SELECT name FROM sqlite_master WHERE name = 'SocialNetwork'").Rows.Count)
Assert.True(Query("SELECT * FROM Category").Columns.Contains("Layout"))
        ' A second start finds both and changes nothing.
        CloseAllForms()
        OpenMain()
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub UpdateAllSavesAddedChangedAndDeletedRowsAndReportsAConflict()
        NewAppFolder()
        Query("INSERT INTO Category (CatCtrl, TreeID, Category, Position) VALUES (1, 0, 'Tea', 1), (2, 0, 'Coffee', 2)")
        Dim vData As New DemoStore6DataSet
        Dim vAdapter As New DemoStore6DataSetTableAdapters.CategoryTableAdapter
        Dim vManager As New DemoStore6DataSetTableAdapters.TableAdapterManager With {.CategoryTableAdapter = vAdapter}
        vAdapter.Fill(vData.Category)
        Dim vSource As New BindingSource(vData, "Category")
        vSource.Position = vSource.Find("CatCtrl", 1)
        vSource.Current("Category") = "Green Tea"
        vSource.Position = vSource.Find("CatCtrl", 2)
        vSource.RemoveCurrent()
        Dim vNew = CType(vSource.AddNew(), DataRowView)
        vNew("CatCtrl") = 3 : vNew("TreeID") = 0 : vNew("Category") = "Cocoa" : vNew("Position") = 2
        vNew.EndEdit()
        Dim vSaved As Integer = vManager.UpdateAll(vData)
        Assert.Equal("Green Tea,Cocoa", String.Join(",", Query("SELECT Category FROM Category ORDER BY CatCtrl").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.Equal(3, vSaved)
        ' Someone else changes the row in the meantime: the next save of it is refused.
        Query("UPDATE Category SET Category = 'Black Tea' WHERE CatCtrl = 1")
        vSource.Position = vSource.Find("CatCtrl", 1)
        vSource.Current("Category") = "White Tea"
        vSource.EndEdit()
        Assert.Throws(Of DBConcurrencyException)(Function() vManager.UpdateAll(vData))
        Assert.Equal("Black Tea", Query("SELECT Category FROM Category WHERE CatCtrl = 1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DatabaseRepairStartsTheRepairProgramAndEndsThisOne()
        Dim vFolder As String = NewAppFolder()
        ' Room left by deleted rows, which the repair's compacting gives back.
        Query("CREATE TABLE Filler (Data BLOB)")
        Query("INSERT INTO Filler VALUES (randomblob(2000000))")
        Query("DROP TABLE Filler")
        Dim vSize As Long = New FileInfo(vDataPath).Length
        Dim vMain = OpenMain()
        Try
            OnUi(Sub() vMain.DatabaseRepairToolStripMenuItem.PerformClick())
        Catch ex As Exception
            ' The exit disposes the main window under the click.
        End Try
        Assert.Empty(Messages)
        ' Application.Exit has closed the program's windows.
        Assert.False(vMain.Visible)
        Dim vRepair As Process = Nothing
        For vTry As Integer = 1 To 50
            vRepair = Process.GetProcesses().FirstOrDefault(Function(p) CommandLine(p).Contains(vFolder & "/Repair.exe") OrElse CommandLine(p).Contains(vFolder & "\Repair.exe"))
            If vRepair IsNot Nothing Then Exit For
            Thread.Sleep(100)
        Next
        Assert.NotNull(vRepair)
        ' The repair compacts the database named in the program's configuration, then shows its result.
        For vTry As Integer = 1 To 100
            If New FileInfo(vDataPath).Length < vSize Then Exit For
            Thread.Sleep(100)
        Next
        vRepair.Kill()
        Assert.InRange(New FileInfo(vDataPath).Length, 0, vSize - 1000000)
    End Sub

    Private Shared Function CommandLine(ByVal vProcess As Process) As String
        Try
            Return File.ReadAllText("/proc/" & vProcess.Id & "/cmdline").Replace(vbNullChar, " ")
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
