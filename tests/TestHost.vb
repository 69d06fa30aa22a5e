''' <summary>
''' What every test needs: one UI thread with a message loop, a fresh program folder with its own database,
''' and message boxes answered automatically (their texts kept in Messages).
''' </summary>
Public Module TestHost

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of MsgBoxResult)
    ''' <summary>Called for any other modal form that opens while a test runs; returns True once it has handled it.</summary>
    Public DialogHandler As Func(Of Form, Boolean)

    Private vUi As Control
    Private vUiThread As Thread
    Private ReadOnly vHandled As New HashSet(Of Form)
    Private ReadOnly vSeen As New Dictionary(Of Form, Date)

    Private Sub StartUi()
        ' Application.Exit (an expired trial) ends the loop: a new one is started then.
        If vUiThread IsNot Nothing AndAlso vUiThread.IsAlive Then Exit Sub
        Dim vReady As New ManualResetEvent(False)
        vUiThread = New Thread(
            Sub()
                vUi = New Control()
                vUi.CreateControl()
                Dim vTimer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler vTimer.Tick, AddressOf AnswerDialogs
                vTimer.Start()
                vReady.Set()
                Application.Run()
            End Sub)
        vUiThread.IsBackground = True
        vUiThread.SetApartmentState(ApartmentState.STA)
        vUiThread.Start()
        vReady.WaitOne()
    End Sub

    ''' <summary>Runs the code on the UI thread and waits for it, rethrowing its exception.</summary>
    Public Sub OnUi(ByVal vAction As Action)
        StartUi()
        Dim vError As Exception = Nothing
        Dim vCall As IAsyncResult = vUi.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    vAction()
                Catch ex As Exception
                    vError = ex
                End Try
            End Sub))
        ' A UI thread that does not come back is left behind, and the next call starts a new one.
        If Not vCall.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(3)) Then
            vUiThread = Nothing
            Throw New TimeoutException("The UI thread did not return within 3 minutes.")
        End If
        If vError IsNot Nothing Then Throw New Exception(vError.Message, vError)
    End Sub

    ''' <summary>True while the UI thread's message loop runs; Application.Exit (the program ending) stops it.</summary>
    Public ReadOnly Property UiRunning As Boolean
        Get
            Return vUiThread IsNot Nothing AndAlso vUiThread.Join(5000) = False
        End Get
    End Property

    ''' <summary>Lets the message loop run for a while (timers, posted events, modal answers).</summary>
    Public Sub Pump(ByVal vMilliseconds As Integer)
        OnUi(Sub()
                 Dim vEnd As Date = Now.AddMilliseconds(vMilliseconds)
                 Do While Now < vEnd
                     Application.DoEvents()
                     Thread.Sleep(10)
                 Loop
             End Sub)
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        ' A dialog shown again later is answered again.
        vHandled.RemoveWhere(Function(f) Not f.Visible)
        For Each vForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not vForm.Visible OrElse Not vForm.Modal OrElse vHandled.Contains(vForm) Then Continue For
            If vForm.GetType().Name = "MessageBoxForm" Then
                vHandled.Add(vForm)
                Messages.Add(MessageText(vForm))
                ' Mono's message box buttons carry no DialogResult: a queued answer is set on the box itself,
                ' otherwise its first button (Yes or OK) is clicked.
                If Answers.Count > 0 Then
                    vForm.DialogResult = CType(Answers.Dequeue(), DialogResult)
                Else
                    vForm.Controls.OfType(Of Button)().First().PerformClick()
                End If
            ElseIf DialogHandler IsNot Nothing AndAlso DialogHandler(vForm) Then
                vHandled.Add(vForm)
            ElseIf Not vSeen.ContainsKey(vForm) Then
                vSeen(vForm) = Now
            ElseIf Now > vSeen(vForm).AddSeconds(20) Then
                ' A dialog no test answers would hang the run: it is cancelled, and that is recorded.
                vHandled.Add(vForm)
                Messages.Add("(unanswered " & vForm.Name & ")")
                vForm.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ''' <summary>Opens the main window as the program starts it: the trial dialog (30 days left) is passed with "continue free".</summary>
    Public Function OpenMain() As MDIMain
        Dim vTitle As String = VALVOFEN.My.MyProject.Application.Info.Title
        SaveSetting(vTitle, "Settings", "StartDate", Now.ToString())
        SaveSetting(vTitle, "Settings", "LastStart", Now.AddDays(-1).ToString())
        SaveSetting(vTitle, "Settings", "TimeLeft", "30")
        DialogHandler = Function(f)
                            If Not TypeOf f Is ProgramRegistration Then Return False
                            CType(f, ProgramRegistration).ContinueFreeButton.PerformClick()
                            Return True
                        End Function
        Dim vMain As MDIMain = Nothing
        OnUi(Sub()
                 vMain = VALVOFEN.My.MyProject.Forms.MDIMain
                 vMain.Show()
             End Sub)
        DialogHandler = Nothing
        Return vMain
    End Function

    ''' <summary>Answers the next open or save file dialogs with these files, one each (typed into the dialog's name box); a dialog after them is cancelled.</summary>
    Public Sub AnswerFileDialog(ByVal ParamArray vFiles() As String)
        Dim vQueue As New Queue(Of String)(vFiles)
        Dim vFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim vOpened As New Dictionary(Of Form, Date)
        DialogHandler = Function(f)
                            Dim vOwner = f.GetType().GetField("owner", vFlags)
                            If vOwner Is Nothing OrElse Not TypeOf vOwner.GetValue(f) Is FileDialog Then Return False
                            ' Mono's dialog makes thumbnails of the pictures in its folder on a thread that dead-locks with
                            ' a close meanwhile: a dialog is answered once it has been open for a second.
                            If Not vOpened.ContainsKey(f) Then vOpened(f) = Now
                            If Now < vOpened(f).AddSeconds(1) Then Return False
                            If vQueue.Count = 0 Then f.DialogResult = DialogResult.Cancel : Return True
                            Dim vDialog As Object = vOwner.GetValue(f)
                            CType(GetType(FileDialog).GetField("fileNameComboBox", vFlags).GetValue(vDialog), ComboBox).Text = vQueue.Dequeue()
                            CType(GetType(FileDialog).GetField("openSaveButton", vFlags).GetValue(vDialog), Button).PerformClick()
                            Return True
                        End Function
    End Sub

    ''' <summary>A small GIF picture of this name in a folder of the user's (pictures\ in the program folder), to be picked in a file dialog.</summary>
    Public Function Picture(ByVal vName As String) As String
        Dim vFile As String = Path.Combine(Directory.CreateDirectory(Path.Combine(ModuleSCS.vAppPath, "pictures")).FullName, vName)
        Using vBitmap As New Drawing.Bitmap(40, 20)
            vBitmap.Save(vFile, Drawing.Imaging.ImageFormat.Gif)
        End Using
        Return vFile
    End Function

    Private Function MessageText(ByVal vForm As Form) As String
        For Each vField In vForm.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If vField.FieldType Is GetType(String) AndAlso vField.Name.Contains("text") Then Return CStr(vField.GetValue(vForm))
        Next
        Return vForm.Text
    End Function

    ''' <summary>The program's default form instances (My.Forms); read them on the UI thread.</summary>
    Friend ReadOnly Property Forms As VALVOFEN.My.MyProject.MyForms
        Get
            Return VALVOFEN.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The built program's folder (src/bin), whose run-time files each test copies.</summary>
    Public ReadOnly Property ProgramFolder As String
        Get
            Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(TestHost).Assembly.Location), "..", "..", "src", "bin"))
        End Get
    End Property

    ''' <summary>
    ''' A fresh program folder with the run-time files and a new database made from DataNew.bak; the program's
    ''' globals and its connection string point at it. Forms left open by an earlier test are closed first.
    ''' </summary>
    Public Function NewAppFolder() As String
        CloseAllForms()
        ModuleSCS.vLanguage = "English"
        ModuleSCS.vFTPFormLoaded = False
        Messages.Clear()
        Answers.Clear()
        DialogHandler = Nothing
        Dim vFolder As String = Path.Combine(Path.GetTempPath(), "valvofen-tests", Guid.NewGuid().ToString("N"))
        CopyFolder(ProgramFolder, vFolder)
        Directory.CreateDirectory(Path.Combine(vFolder, "Data"))
        Dim vData As String = Path.Combine(vFolder, "Data", "DemoStore6.mdb")
        File.Copy(Path.Combine(vFolder, "DataNew.bak"), vData, True)
        ModuleSCS.vAppPath = vFolder
        ModuleSCS.vDataPath = vData
        SetConnection(vData)
        Return vFolder
    End Function

    ''' <summary>Closes every form of the program, as a restart does; the next use of a form makes a new one.</summary>
    Public Sub CloseAllForms()
        OnUi(Sub()
                 For Each vForm As Form In Application.OpenForms.Cast(Of Form).ToList()
                     vForm.Dispose()
                 Next
                 ' Hidden default instances (dialogs shown before) are dropped too.
                 Dim vForms As Object = VALVOFEN.My.MyProject.Forms
                 For Each vField In vForms.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                     If GetType(Form).IsAssignableFrom(vField.FieldType) AndAlso vField.GetValue(vForms) IsNot Nothing Then
                         CType(vField.GetValue(vForms), Form).Dispose()
                         vField.SetValue(vForms, Nothing)
                     End If
                 Next
                 ' Mono's WindowsFormsSynchronizationContext posts through one control made on the first UI thread, and
                 ' a modal loop can leave the thread without the context: each test starts with both on this thread
                 ' (the FTP stand-in raises its events through them).
                 GetType(WindowsFormsSynchronizationContext).GetField("invoke_control", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, vUi)
                 SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                 Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.GetCultureInfo("en-US")
                 Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("en-US")
             End Sub)
        Messages.Clear()
    End Sub

    ''' <summary>Points the program's connection string at a database, as File > Open does in the program's configuration.</summary>
    Public Sub SetConnection(ByVal vData As String)
        Dim vValue As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & vData
        VALVOFEN.My.MySettings.Default("DemoStore6ConnectionString") = vValue
        Dim vConfig = Configuration.ConfigurationManager.OpenExeConfiguration(Application.ExecutablePath)
        Dim vName As String = "VALVOFEN.My.MySettings.DemoStore6ConnectionString"
        vConfig.ConnectionStrings.ConnectionStrings.Remove(vName)
        vConfig.ConnectionStrings.ConnectionStrings.Add(New Configuration.ConnectionStringSettings(vName, vValue, "System.Data.OleDb"))
        vConfig.Save()
        Configuration.ConfigurationManager.RefreshSection("connectionStrings")
    End Sub

    Private Sub CopyFolder(ByVal vFrom As String, ByVal vTo As String)
        Directory.CreateDirectory(vTo)
        For Each vFile As String In Directory.GetFiles(vFrom)
            Dim vExt As String = Path.GetExtension(vFile).ToLower()
            If vExt <> ".dll" And vExt <> ".pdb" And vExt <> ".xml" And vExt <> ".mdb" Then File.Copy(vFile, Path.Combine(vTo, Path.GetFileName(vFile)))
        Next
        For Each vDir As String In Directory.GetDirectories(vFrom)
            Dim vName As String = Path.GetFileName(vDir)
            If vName <> "Data" AndAlso vName.Length > 0 AndAlso Not vName.Contains("-") Then CopyFolder(vDir, Path.Combine(vTo, vName))
        Next
    End Sub

    ''' <summary>True when a grid's cell, drawn as on the screen, is not all white inside its borders: its text shows.</summary>
    Public Function ShowsText(ByVal vGrid As DataGridView, ByVal vRow As Integer, ByVal vColumn As Integer) As Boolean
        Using vShot As New Drawing.Bitmap(vGrid.Width, vGrid.Height)
            vGrid.DrawToBitmap(vShot, vGrid.ClientRectangle)
            Dim vCell As Drawing.Rectangle = vGrid.GetCellDisplayRectangle(vColumn, vRow, True)
            vCell.Inflate(-2, -2)
            Return Enumerable.Range(vCell.Left, vCell.Width).Any(Function(x) Enumerable.Range(vCell.Top, vCell.Height).Any(Function(y) vShot.GetPixel(x, y).ToArgb() <> Drawing.Color.White.ToArgb()))
        End Using
    End Function

    ''' <summary>One query's rows from a database file, read directly with SQLite (not through the program).</summary>
    Public Function Query(ByVal vSql As String, Optional ByVal vData As String = Nothing) As DataTable
        Dim vTable As New DataTable
        Using vConnection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & If(vData, ModuleSCS.vDataPath))
            Using vAdapter As New Mono.Data.Sqlite.SqliteDataAdapter(vSql, vConnection)
                vAdapter.Fill(vTable)
            End Using
        End Using
        Return vTable
    End Function

End Module
