''' <summary>The program's start: the trial dialog before the main window, the licence check, the shared helpers.</summary>
Public Class StartTests

    ''' <summary>
    ''' Writes the trial settings as if the trial began 30 - vDaysLeft days ago, with LastStart
    ''' yesterday and blank registration fields; for example, 20 puts StartDate ten days back and
    ''' TimeLeft at 20.
    ''' </summary>
    Private Shared Sub StartTrial(ByVal vDaysLeft As Integer)
        SaveSetting(VALVOFEN.My.MyProject.Application.Info.Title, "Settings", "StartDate", Now.AddDays(vDaysLeft - 30).ToString())
        SaveSetting(VALVOFEN.My.MyProject.Application.Info.Title, "Settings", "LastStart", Now.AddDays(-1).ToString())
        SaveSetting(VALVOFEN.My.MyProject.Application.Info.Title, "Settings", "TimeLeft", vDaysLeft.ToString())
        SaveSetting(VALVOFEN.My.MyProject.Application.Info.Title, "Settings", "RegistrationName", "")
        SaveSetting(VALVOFEN.My.MyProject.Application.Info.Title, "Settings", "RegistrationNumber", "")
    End Sub

    ''' <summary>Answers the trial dialog with "continue free" and returns what it showed.</summary>
    Private Shared Function ContinueFree(ByVal vSeen As List(Of String)) As Func(Of Form, Boolean)
        ' Other forms get False, so TestHost's timer keeps watching them and cancels one left
        ' unanswered for 20 seconds.
        Return Function(f)
                   If Not TypeOf f Is ProgramRegistration Then Return False
                   ' The label is read before the click, because the click closes the dialog.
                   vSeen.Add(CType(f, ProgramRegistration).DaysLeftLabel.Text)
                   CType(f, ProgramRegistration).ContinueFreeButton.PerformClick()
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub TrialDialogComesBeforeTheMainWindowAndContinueFreeOpensIt()
        NewAppFolder()
        StartTrial(20)
        Dim vSeen As New List(Of String)
        ' The handler is set before Show because the trial dialog is modal and opens while the
        ' main window loads, and the UI timer answers it.
        DialogHandler = ContinueFree(vSeen)
        Dim vTitle As String = "", vMenus As String = ""
        OnUi(Sub()
                 Dim vMain = VALVOFEN.My.MyProject.Forms.MDIMain
                 vMain.Show()
                 vTitle = vMain.Text
                 vMenus = String.Join(",", vMain.MenuStrip.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text.Replace("&", "")))
             End Sub)
        ' Exactly one trial dialog must appear, and it must show the 20 days left.
        Assert.Equal({"20 days"}, vSeen.ToArray())
        Assert.EndsWith(" - " & vDataPath, vTitle)
        Assert.Equal("File,Edit,View,Tools,Window,Help", vMenus)
    End Sub

    <Fact>
    Public Sub ExpiredTrialAndCancelEndTheProgram()
        NewAppFolder()
        ' Zero days left.
        StartTrial(0)
        Dim vSeen As New List(Of String)
        DialogHandler = ContinueFree(vSeen)
        ' The exception is expected and discarded, and Finally restores a 30-day trial so that
        ' later starts are not expired even when this part fails.
        Try
            OnUi(Sub() VALVOFEN.My.MyProject.Forms.MDIMain.Show())
        Catch ex As Exception
            ' The exit closes the main window while it is still loading.
        Finally
            StartTrial(30)
        End Try
        Assert.Equal({"0 day"}, vSeen.ToArray())
        ' UiRunning waits up to five seconds for the UI thread to end, so a loop that has stopped
        ' reads as False.
        Assert.False(UiRunning)
        ' Cancel ends it too, with days left.
        NewAppFolder()
        Dim vTicks As Integer = 0, vMain As MDIMain = Nothing
        DialogHandler = Function(f)
                            If Not TypeOf f Is ProgramRegistration Then Return False
                            ' Clicked once the dialog is up, as a user does, not while it is still loading.
                            vTicks += 1
                            ' Calls one to three return False, so the click comes on the fourth 50
                            ' ms tick, roughly 150 ms after the dialog is first seen.
                            If vTicks < 4 Then Return False
                            CType(f, ProgramRegistration).ButtonCancel.PerformClick()
                            Return True
                        End Function
        ' Any exception from the program ending is discarded; the disposed window is what the test
        ' checks.
        Try
            OnUi(Sub()
                     vMain = VALVOFEN.My.MyProject.Forms.MDIMain
                     vMain.Show()
                 End Sub)
        Catch ex As Exception
        End Try
        ' Application.Exit has closed the main window for good, which ends the program (the test's own loop stays).
        Assert.True(vMain.IsDisposed)
    End Sub

    <Fact>
    Public Sub PortugueseFromTheViewMenuIsSavedAndTheNextStartHasPortugueseMenus()
        ' The folder is kept because re-running the module's initializer below resets vAppPath.
        Dim vFolder As String = NewAppFolder()
        Dim vTitle As String = VALVOFEN.My.MyProject.Application.Info.Title
        ' No to "close your program now?": Yes restarts the running process, the test runner here.
        Answers.Enqueue(MsgBoxResult.No)
        Dim vFile As String = ""
        Try
            Dim vMain As MDIMain = OpenMain()
            OnUi(Sub() vMain.PortugueseToolStripMenuItem.PerformClick())
            ' Single fails unless exactly one message box was shown.
            Assert.StartsWith("You must restart your ""Shopping Cart System""", Messages.Single())
            Assert.Equal("Portuguese", GetSetting(vTitle, "Settings", "Language"))
            ' The next start: the program's globals are read again as the program starts, and the main window is built anew.
            CloseAllForms()
            ' Invoking ModuleSCS's type initializer again resets its shared fields, including
            ' vAppPath, which the next line points back at the test folder.
            GetType(ModuleSCS).TypeInitializer.Invoke(Nothing, Nothing)
            vAppPath = vFolder
            vMain = OpenMain()
            OnUi(Sub() vFile = vMain.FileMenu.Text.Replace("&", ""))
        Finally
            ' The saved language is cleared even when a step fails, so later tests do not start in
            ' Portuguese.
            SaveSetting(vTitle, "Settings", "Language", "")
        End Try
        Assert.Equal("Arquivo", vFile)
    End Sub

    <Fact>
    Public Sub RegistrationIsRefused()
        NewAppFolder()
        StartTrial(30)
        ' An empty name and number are refused, and so is a well-formed-looking pair.
        Assert.False(ValidateRegistration("", ""))
        Assert.False(ValidateRegistration("Shop Owner", "1234-5678-9012"))
        ' Through the dialog: a name and number are refused with the code's message, and the dialog stays.
        Dim vOpen As Boolean
        OnUi(Sub()
                 Dim vDialog As New ProgramRegistration
                 vDialog.Show()
                 vDialog.NameTextBox.Text = "Shop Owner"
                 vDialog.RegistrationTextBox.Text = "1234-5678-9012"
                 vDialog.RegistrationButton.PerformClick()
                 ' Read after the click has returned, so the refusal's message box has already
                 ' been answered by the UI timer.
                 vOpen = vDialog.Visible
                 ' Closes the dialog so that it is not left open on the UI thread.
                 vDialog.ContinueFreeButton.PerformClick()
             End Sub)
        Assert.True(vOpen)
        Assert.Contains("not a valid registration number", String.Join("|", Messages))
    End Sub

    <Fact>
    Public Sub ValidateDataBaseAcceptsOnlyADatabaseHoldingTheTable()
        Dim vFolder As String = NewAppFolder()
        ' The fresh copy of DataNew.bak holds a Category table.
        Assert.True(ValidateDataBase(vDataPath, "Category"))
        Assert.False(ValidateDataBase(vDataPath, "Shopzilla"))
        Dim vText As String = Path.Combine(vFolder, "notes.mdb")
        ' A text file with an .mdb name, so the extension alone is not enough to pass.
        File.WriteAllText(vText, "not a database")
        Assert.False(ValidateDataBase(vText, "Category"))
        ' A missing file must give False rather than throw.
        Assert.False(ValidateDataBase(Path.Combine(vFolder, "missing.mdb"), "Category"))
    End Sub

    <Fact>
    Public Sub DeleteAllFilesWithNoMatchDoesNothing()
        Dim vFolder As String = NewAppFolder()
        ' A pattern that matches nothing and a file that does not exist must both pass without
        ' throwing.
        DeleteAllFiles(vFolder & "\Images\*.mdb")
        DeleteAllFiles(vFolder & "\Data\backdata.bak")
        ' Relies on Out existing in the program folder copied from src/bin.
        File.WriteAllText(Path.Combine(vFolder, "Out", "a.txt"), "a")
        DeleteAllFiles(vFolder & "\Out\*")
        Assert.Empty(Directory.GetFiles(Path.Combine(vFolder, "Out")))
    End Sub

    <Fact>
    Public Sub ZipHelperAddsToAnArchiveAndExtractsItWithThePassword()
        Dim vFolder As String = NewAppFolder()
        Dim vSource As String = Directory.CreateDirectory(Path.Combine(vFolder, "zipsource")).FullName
        File.WriteAllText(Path.Combine(vSource, "one.txt"), "first")
        File.WriteAllText(Path.Combine(vSource, "two.txt"), "second")
        Dim vZip As String = Path.Combine(vFolder, "pack.scs")
        Dim vHelper As New ZipHelper
        ' The second call adds to the archive the first one made, under the same password.
        vHelper.AddFilesToZip(vZip, vSource, "one.txt", False, "secret")
        vHelper.AddFilesToZip(vZip, vSource, "two.txt", False, "secret")
        Dim vTarget As String = Path.Combine(vFolder, "unpacked")
        ' A wrong password must throw, and the test accepts any exception type.
        Assert.ThrowsAny(Of Exception)(Sub() vHelper.ExtractFilesFromZip(vZip, vTarget, "wrong"))
        ' The target is passed with a trailing backslash.
        vHelper.ExtractFilesFromZip(vZip, vTarget & "\", "secret")
        Assert.Equal("first", File.ReadAllText(Path.Combine(vTarget, "one.txt")))
        Assert.Equal("second", File.ReadAllText(Path.Combine(vTarget, "two.txt")))
    End Sub

End Class
