' Handles the local and remote panes of an FTP form: creating, renaming and deleting local
' entries, downloading and uploading selected items, synchronizing folders, and querying remote
' file and folder details. Transfers go through the shared _ftp client. Each long transfer
' attaches a fresh ProgressFTP to the client's progress and completion events, shows it modally,
' then detaches it. Local paths are built by appending item text to CurrentLocalDirectory, and the
' list views are reloaded after changes. Host and login are stored under the current user's
' registry hive when the form closes.
Imports System.IO
Imports KellermanSoftware.NetFtpLibrary
Imports System.Net

Partial Public Class FTPForm
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Runs after an in-place label edit in the local list. CancelEdit starts as True so every
    ''' failure path keeps the old label, and only a successful create or move sets it False. Paths
    ''' are formed by plain concatenation, so CurrentLocalDirectory must end with a separator: for
    ''' example C:\Data\ plus report.txt gives C:\Data\report.txt.
    ''' </summary>
    Private Sub listLocal_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles listLocal.AfterLabelEdit

        '' cancel edit
        e.CancelEdit = True

        ' An empty or dismissed edit returns before the reload, so a placeholder added by the
        ' new-folder button stays in the list until the next refresh.
        If (e.Label Is Nothing OrElse e.Label.Length = 0) Then
            Return
        End If

        ' In the local list, ImageIndex 0 marks a folder; any other index takes the file branch.
        If (listLocal.Items(e.Item).ImageIndex = 0) Then
            ' Any folder item whose current text is exactly New Folder takes the create path, even
            ' if a folder of that name already exists on disk.
            If (listLocal.Items(e.Item).Text = "New Folder") Then
                '' create
                Try
                    ' An existing target name is refused with a message rather than merged or
                    ' overwritten.
                    If Not (Directory.Exists(CurrentLocalDirectory & e.Label)) Then
                        System.IO.Directory.CreateDirectory(CurrentLocalDirectory & e.Label)
                        e.CancelEdit = False
                    Else
                        MessageBox.Show("Directory creation failed.")
                    End If
                Catch ex As Exception
                    MessageBox.Show("Directory creation failed.")
                End Try
            Else
                '' change/rename text
                Try
                    If Not (Directory.Exists(CurrentLocalDirectory & e.Label)) Then
                        ' Renames by moving the folder from its old name to the new one within the
                        ' same parent.
                        Directory.Move(CurrentLocalDirectory & listLocal.Items(e.Item).Text, CurrentLocalDirectory & e.Label)
                        e.CancelEdit = False
                    Else
                        MessageBox.Show("Directory rename failed.")
                    End If
                Catch ex As Exception
                    MessageBox.Show("Directory rename failed.")
                End Try
            End If
        Else
            '' change/rename text
            Try
                If Not (File.Exists(CurrentLocalDirectory & e.Label)) Then
                    File.Move(CurrentLocalDirectory & listLocal.Items(e.Item).Text, CurrentLocalDirectory & e.Label)
                    e.CancelEdit = False
                Else
                    MessageBox.Show("File rename failed.")
                End If
            Catch ex As Exception
                MessageBox.Show("File rename failed.")
            End Try

        End If

        '' refresh the listview
        loadLocalDirectory(String.Empty)

    End Sub

    ''' <summary>
    ''' Adds a placeholder folder item and opens it for editing, so the AfterLabelEdit handler
    ''' creates the real folder under the typed name.
    ''' </summary>
    Private Sub btnLocalNewFolder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLocalNewFolder.Click

        listLocal.LabelEdit = True

        Dim objNewItem As ListViewItem = listLocal.Items.Add("New Folder")
        objNewItem.ImageIndex = 0
        objNewItem.BeginEdit()

    End Sub

    ''' <summary>
    ''' Deletes the first selected local item, turning off label editing first. Folders are removed
    ''' recursively with their contents. The parent entry .. is never deleted.
    ''' </summary>
    Private Sub btnLocalDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLocalDelete.Click

        listLocal.LabelEdit = False

        If (listLocal.SelectedItems.Count = 0) OrElse (listLocal.SelectedItems(0).Text = "..") Then
            Return
        End If

        '' delete file
        Try
            Dim sTemp As String = CurrentLocalDirectory & listLocal.SelectedItems(0).Text

            If (listLocal.SelectedItems(0).ImageIndex = 0) Then
                Directory.Delete(sTemp, True)
            Else
                File.Delete(sTemp)
            End If

            '' refresh the listview
            loadLocalDirectory(String.Empty)

            ' The confirmation text depends on vLanguage: Portuguese gets its own message, and
            ' every other value gets English.
            If vLanguage = "Portuguese" Then
                MsgBox("*** O programa de FTP excluir todos os seus arquivos selecionados. ***", MsgBoxStyle.Information)
            Else
                MsgBox("*** FTP program has deleted all your files selected. ***", MsgBoxStyle.Information)
            End If

        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub btnLocalRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLocalRefresh.Click
        loadLocalDirectory(String.Empty)
    End Sub

    ''' <summary>
    ''' Starts an in-place rename of the first selected local item. The AfterLabelEdit handler
    ''' carries out the rename once editing ends.
    ''' </summary>
    Private Sub btnLocalRename_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLocalRename.Click
        If (listLocal.SelectedItems.Count = 0) OrElse (listLocal.SelectedItems(0).Text = "..") Then
            Return
        End If

        '' start edit
        listLocal.LabelEdit = True
        listLocal.SelectedItems(0).BeginEdit()
    End Sub

    ''' <summary>
    ''' Downloads each selected remote item in turn into CurrentLocalDirectory. The outer progress
    ''' bar counts selected items, and each transfer gets its own modal progress form. Remote items
    ''' with ImageIndex 1 are skipped, ImageIndex -1 marks a file, and any other index is treated as
    ''' a directory.
    ''' </summary>
    Private Sub btnDownload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        Try
            '' begin transfer
            ProgressTransfer.Value = 0
            ProgressTransfer.Maximum = listRemote.SelectedItems.Count
            Dim iCount As Integer = 0

            While iCount < listRemote.SelectedItems.Count
                If (listRemote.SelectedItems(iCount).ImageIndex = 1) Then
                    ' A skipped item still advances iCount, and the bar catches up when the next
                    ' processed item sets Value to iCount.
                    iCount += 1
                    Continue While
                ElseIf (listRemote.SelectedItems(iCount).ImageIndex = -1) Then
                    '' create progress form
                    Try
                        ' An existing local file with overwrite unchecked offers a resume instead
                        ' of a fresh download.
                        If (File.Exists(CurrentLocalDirectory & listRemote.SelectedItems(iCount).Text) And Not chkOverWrite.Checked) Then
                            If (System.Windows.Forms.MessageBox.Show("File already exists! If you cancelled the download and would like to resume it, press yes. If you did not cancel the download, press no.", "Resume Download", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes) Then


                                ' The status strip shows the full local path of the file being
                                ' transferred.
                                StripStatus.Text = CurrentLocalDirectory & listRemote.SelectedItems(iCount).Text
                                ''use subclass to add event
                                Dim objProgress As ProgressFTP = New ProgressFTP
                                objProgress._ftp = _ftp
                                objProgress.isDownloading = True

                                ' File downloads report through FileProgressEvent, while directory
                                ' downloads further down report through OverallProgressEvent.
                                AddHandler _ftp.FileProgressEvent, AddressOf objProgress.ftp_ProgressEvent
                                AddHandler _ftp.TransferCompleteEvent, AddressOf objProgress.ftp_TransferCompleteEvent

                                _ftp.ResumeDownloadFileAsync(CurrentLocalDirectory & listRemote.SelectedItems(iCount).Text, listRemote.SelectedItems(iCount).Text)

                                If Not (objProgress.IsDisposed) Then
                                    ' ShowDialog is modal, so this handler waits here until the
                                    ' progress form closes, and only then are the handlers
                                    ' removed.
                                    objProgress.ShowDialog()
                                End If

                                '' must remove original form to avoid receiving events on same object
                                RemoveHandler _ftp.FileProgressEvent, AddressOf objProgress.ftp_ProgressEvent
                                RemoveHandler _ftp.TransferCompleteEvent, AddressOf objProgress.ftp_TransferCompleteEvent

                                Application.DoEvents()

                            End If
                            ' Whether the answer is Yes or No, the handler exits here. Later
                            ' selected items are not downloaded, and the local list is not
                            ' reloaded.
                            Exit Sub
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message & " - " & Err.Number, MsgBoxStyle.OkOnly)
                        Exit Sub
                    End Try

                    ''use subclass to add event
                    Dim objProgress2 As ProgressFTP = New ProgressFTP
                    objProgress2._ftp = _ftp
                    objProgress2.isDownloading = True

                    AddHandler _ftp.FileProgressEvent, AddressOf objProgress2.ftp_ProgressEvent
                    AddHandler _ftp.TransferCompleteEvent, AddressOf objProgress2.ftp_TransferCompleteEvent

                    '' begin transfer
                    Try
                        StripStatus.Text = CurrentLocalDirectory & listRemote.SelectedItems(iCount).Text
                        ' Starts the asynchronous download of the remote file, named by its list
                        ' text relative to the client's current directory, to the same name
                        ' locally.
                        _ftp.DownloadFileAsync(CurrentLocalDirectory & listRemote.SelectedItems(iCount).Text, listRemote.SelectedItems(iCount).Text)
                    Catch ex As Exception
                        MsgBox(ex.Message & " - " & Err.Number, MsgBoxStyle.OkOnly)
                        Exit Sub
                    End Try

                    ' The IsDisposed check skips showing a form that has already been closed by
                    ' the time the call returns.
                    If Not (objProgress2.IsDisposed) Then
                        objProgress2.ShowDialog()
                    End If

                    '' must remove original form to avoid receiving events on same object
                    RemoveHandler _ftp.FileProgressEvent, AddressOf objProgress2.ftp_ProgressEvent
                    RemoveHandler _ftp.TransferCompleteEvent, AddressOf objProgress2.ftp_TransferCompleteEvent
                Else
                    '' create progress form
                    ''use subclass to add event
                    Dim objProgress As ProgressFTP = New ProgressFTP
                    objProgress._ftp = _ftp
                    objProgress.isDownloading = True

                    AddHandler _ftp.OverallProgressEvent, AddressOf objProgress.ftp_ProgressEvent
                    AddHandler _ftp.TransferCompleteEvent, AddressOf objProgress.ftp_TransferCompleteEvent

                    '' begin transfer

                    Try
                        ' The option buttons choose the directory filter. Pattern and Regex both
                        ' read txtFilter. Size and Date read a lower and an upper bound from
                        ' txtFilter and txtFilter2. If no option is checked, no transfer starts,
                        ' but the progress form is still shown.
                        If optNormal.Checked Then
                            _ftp.DownloadDirectoryAsync(CurrentLocalDirectory, listRemote.SelectedItems(iCount).Text)

                        ElseIf optPattern.Checked Then
                            _ftp.DownloadDirectoryAsync(CurrentLocalDirectory, listRemote.SelectedItems(iCount).Text, True, txtFilter.Text)

                        ElseIf optRegex.Checked Then
                            _ftp.DownloadDirectoryAsync(CurrentLocalDirectory, listRemote.SelectedItems(iCount).Text, True, New Text.RegularExpressions.Regex(txtFilter.Text))

                        ElseIf optSize.Checked Then
                            ' Sizes are parsed as Integer, so a value such as 1024 is accepted,
                            ' while 1.5 or a number above Integer.MaxValue throws and lands in the
                            ' Catch.
                            _ftp.DownloadDirectoryAsync(CurrentLocalDirectory, listRemote.SelectedItems(iCount).Text, True, Integer.Parse(txtFilter.Text), Integer.Parse(txtFilter2.Text))

                        ElseIf optDate.Checked Then
                            _ftp.DownloadDirectoryAsync(CurrentLocalDirectory, listRemote.SelectedItems(iCount).Text, True, Date.Parse(txtFilter.Text), Date.Parse(txtFilter2.Text))
                        End If
                    Catch ex As Exception
                        ' A filter that does not parse (a size or date that is no number or date, a
                        ' pattern that is no regular expression) ends the batch with its message.
                        RemoveHandler _ftp.OverallProgressEvent, AddressOf objProgress.ftp_ProgressEvent
                        RemoveHandler _ftp.TransferCompleteEvent, AddressOf objProgress.ftp_TransferCompleteEvent
                        MsgBox(ex.Message & " - " & Err.Number, MsgBoxStyle.OkOnly)
                        Exit Sub
                    End Try

                    If Not (objProgress.IsDisposed) Then
                        objProgress.ShowDialog()
                    End If


                    '' must remove original form to avoid receiving events on same object
                    RemoveHandler _ftp.OverallProgressEvent, AddressOf objProgress.ftp_ProgressEvent
                    RemoveHandler _ftp.TransferCompleteEvent, AddressOf objProgress.ftp_TransferCompleteEvent

                End If


                ' The counter advances after each completed item, so with three selected files the
                ' bar reads 1, 2 and then 3.
                iCount += 1
                ProgressTransfer.Value = iCount

                ' DoEvents lets the main form repaint the progress bar between modal transfers.
                System.Windows.Forms.Application.DoEvents()
            End While

            System.Windows.Forms.Application.DoEvents()

            '' refresh the listview
            loadLocalDirectory(String.Empty)

        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Synchronizes both ways between the client's current remote folder and CurrentLocalDirectory:
    ''' first a download pass, then an upload pass. Each pass has its own progress form and its own
    ''' event subscriptions. Only WebException is caught here.
    ''' </summary>
    Private Sub btnSync_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSync.Click

        Dim objProgress As ProgressFTP = New ProgressFTP

        Try
            objProgress._ftp = _ftp
            AddHandler _ftp.OverallProgressEvent, AddressOf objProgress.ftp_ProgressEvent
            AddHandler _ftp.TransferCompleteEvent, AddressOf objProgress.ftp_TransferCompleteEvent

            ' The remote directory is saved before the download pass and restored after it, so the
            ' upload pass runs against the same folder even if the download moved the client.
            Dim iniDir As String = _ftp.CurrentDirectory
            _ftp.SynchronizeDownload(String.Empty, CurrentLocalDirectory)

            If Not (objProgress.IsDisposed) Then
                objProgress.ShowDialog()
            End If

            '' must remove original form to avoid receiving events on same object
            RemoveHandler _ftp.OverallProgressEvent, AddressOf objProgress.ftp_ProgressEvent
            RemoveHandler _ftp.TransferCompleteEvent, AddressOf objProgress.ftp_TransferCompleteEvent

            _ftp.CurrentDirectory = iniDir

            ''use subclass to add event
            objProgress = New ProgressFTP
            objProgress._ftp = _ftp

            AddHandler _ftp.FileProgressEvent, AddressOf objProgress.ftp_ProgressEvent
            AddHandler _ftp.TransferCompleteEvent, AddressOf objProgress.ftp_TransferCompleteEvent


            _ftp.SynchronizeUpload(CurrentLocalDirectory, String.Empty)
            objProgress.ShowDialog()

            '' must remove original form to avoid receiving events on same object
            RemoveHandler _ftp.FileProgressEvent, AddressOf objProgress.ftp_ProgressEvent
            RemoveHandler _ftp.TransferCompleteEvent, AddressOf objProgress.ftp_TransferCompleteEvent

        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
            Exit Sub
        End Try

        '' refresh the listview
        loadRemoteDirectory(String.Empty)

    End Sub


    Private Sub cmboDrive_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboDrive.SelectedIndexChanged
        CurrentLocalDirectory = cmboDrive.Text

        '' refresh the (local) listview
        loadLocalDirectory(String.Empty)
    End Sub

    ''' <summary>
    ''' The reload is skipped while _Loading is set. Otherwise the client's current directory is
    ''' cleared so the chosen path is applied from an empty starting point.
    ''' </summary>
    Private Sub cmboRemotePath_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboRemotePath.SelectedIndexChanged


        If (Not _Loading) Then
            _ftp.CurrentDirectory = ""
            loadRemoteDirectory(CStr(cmboRemotePath.SelectedItem))
        End If
    End Sub

    ''' <summary>
    ''' Shows the size of each selected remote file in its own message box. Directories do not set
    ''' bSuccess, so a selection without any file (ImageIndex -1) ends with the prompt.
    ''' </summary>
    Private Sub btnFileSize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFileSize.Click

        Dim bSuccess As Boolean = False

        Try
            Dim iCount As Integer = 0

            While iCount < listRemote.SelectedItems.Count
                If (listRemote.SelectedItems(iCount).ImageIndex = 1) Then
                    iCount += 1
                    Continue While
                ElseIf (listRemote.SelectedItems(iCount).ImageIndex = -1) Then
                    Dim lSize As Long = _ftp.GetFileSize(listRemote.SelectedItems(iCount).Text)
                    MessageBox.Show(lSize.ToString())
                    bSuccess = True
                End If

                iCount += 1
            End While


        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
            Exit Sub
        End Try

        If Not (bSuccess) Then
            MessageBox.Show("Please select a file!")
        End If


    End Sub

    ''' <summary>
    ''' Shows the size of each selected remote directory (ImageIndex 0) in turn, with a wait cursor
    ''' for the duration. The prompt appears when no directory was among the selection.
    ''' </summary>
    Private Sub btnDirSize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDirSize.Click
        Dim bSuccess As Boolean = False

        Me.Cursor = Cursors.WaitCursor

        Try
            Dim iCount As Integer = 0

            While iCount < listRemote.SelectedItems.Count
                If (listRemote.SelectedItems(iCount).ImageIndex = 1) Then
                    iCount += 1
                    Continue While
                ElseIf (listRemote.SelectedItems(iCount).ImageIndex = 0) Then
                    Dim lSize As Long = _ftp.GetDirectorySize(listRemote.SelectedItems(iCount).Text)
                    MessageBox.Show(lSize.ToString())
                    bSuccess = True
                End If

                iCount += 1
            End While

            If Not (bSuccess) Then
                MessageBox.Show("Please select a directory!")
            End If

        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
        End Try

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows the date of each selected remote file, formatted by Date.ToString with the current
    ''' culture.
    ''' </summary>
    Private Sub btnFileDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFileDate.Click

        Dim bSuccess As Boolean = False
        Try
            Dim iCount As Integer = 0

            While iCount < listRemote.SelectedItems.Count
                If (listRemote.SelectedItems(iCount).ImageIndex = 1) Then
                    iCount += 1
                    Continue While
                ElseIf (listRemote.SelectedItems(iCount).ImageIndex = -1) Then
                    Dim dTime As Date = _ftp.GetFileDate(listRemote.SelectedItems(iCount).Text)
                    MessageBox.Show(dTime.ToString())
                    bSuccess = True
                End If

                iCount += 1
            End While


        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
            Exit Sub
        End Try

        If Not (bSuccess) Then
            MessageBox.Show("Please select a file!")
        End If


    End Sub

    ''' <summary>
    ''' Uploads the first selected local item under a unique remote name and reports the name the
    ''' client returns. The remote list is reloaded before the message so the new entry is already
    ''' visible.
    ''' </summary>
    Private Sub btnUploadUnique_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUploadUnique.Click
        If (listLocal.SelectedItems.Count = 0) OrElse (listLocal.SelectedItems(0).Text = "..") Then
            Return
        End If

        Me.Cursor = Cursors.WaitCursor

        '' upload file
        Try

            Dim sNewFile As String = _ftp.UploadFileUnique(CurrentLocalDirectory & listLocal.SelectedItems(0).Text, listLocal.SelectedItems(0).Text)

            loadRemoteDirectory(String.Empty)
            MessageBox.Show("Uploaded file as:" & sNewFile)

        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
        End Try

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Uploads each selected local item synchronously, reloading the remote list after each one.
    ''' Local items with ImageIndex 1 are skipped, -1 marks a file, and others are uploaded as
    ''' directories.
    ''' </summary>
    Private Sub btnSyncUpload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSyncUpload.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim iCount As Integer = 0

            While iCount < listLocal.SelectedItems.Count
                If (listLocal.SelectedItems(iCount).ImageIndex = 1) Then
                    iCount += 1
                    Continue While
                ElseIf (listLocal.SelectedItems(iCount).ImageIndex = -1) Then
                    ' The first file that already exists remotely stops the whole loop. Items
                    ' uploaded before it stay uploaded.
                    If _ftp.FileExists(listLocal.SelectedItems(iCount).Text) Then
                        MessageBox.Show("File already exists!")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                    ' The remote target is the client's current directory followed by the file
                    ' name, so that directory string needs its trailing slash, for example /pub/
                    ' plus a.txt gives /pub/a.txt.
                    _ftp.UploadFile(CurrentLocalDirectory & listLocal.SelectedItems(iCount).Text, _ftp.CurrentDirectory & listLocal.SelectedItems(iCount).Text)
                    loadRemoteDirectory(String.Empty)
                Else
                    _ftp.UploadDirectory(CurrentLocalDirectory & listLocal.SelectedItems(iCount).Text, listLocal.SelectedItems(iCount).Text)
                    loadRemoteDirectory(String.Empty)
                End If
                iCount += 1
            End While


        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnDeleteWildcard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteWildcard.Click
        Try
            ' The pattern is fixed to *.txt, so this button acts on text files in the client's
            ' current remote folder only.
            _ftp.DeleteByWildcard("*.txt", False)
        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
            Exit Sub
        End Try

        '' refresh the listview
        loadRemoteDirectory(String.Empty)
    End Sub

    Private Sub btnCustomCmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustomCmd.Click

        Try
            ' SYST is the standard FTP command asking the server for its system type, and the raw
            ' reply is shown as returned.
            Dim sResults As String = _ftp.SendRawFTP("SYST")
            MessageBox.Show(sResults)
        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Synchronous counterpart of btnDownload_Click. It has no progress forms and no resume prompt,
    ''' and it reloads the local list after each item. Remote items with ImageIndex 1 are skipped,
    ''' -1 are files, and others are directories.
    ''' </summary>
    Private Sub btnDownloadSync_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDownloadSync.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim iCount As Integer = 0

            While iCount < listRemote.SelectedItems.Count
                If (listRemote.SelectedItems(iCount).ImageIndex = 1) Then
                    iCount += 1
                    Continue While
                ElseIf (listRemote.SelectedItems(iCount).ImageIndex = -1) Then
                    _ftp.DownloadFile(CurrentLocalDirectory & listRemote.SelectedItems(iCount).Text, _ftp.CurrentDirectory & listRemote.SelectedItems(iCount).Text)
                    loadLocalDirectory(String.Empty)
                Else
                    _ftp.DownloadDirectory(CurrentLocalDirectory, listRemote.SelectedItems(iCount).Text)
                    loadLocalDirectory(String.Empty)
                End If
                iCount += 1
            End While


        Catch objException As WebException
            MessageBox.Show("Web error:" + objException.Message)
        End Try

        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Writes one string value under HKEY_CURRENT_USER\SOFTWARE\company\program, creating the key
    ''' path if needed. The third argument names the value and the fourth is the data stored.
    ''' </summary>
    Public Shared Sub SaveReg(ByVal sCompanyName As String, ByVal sProgramName As String, ByVal sValue As String, ByVal sSetting As String)
        '' saves an insert for this application program registration key

        Dim st As String = String.Empty
        st = "SOFTWARE\" & sCompanyName & "\" & sProgramName
        Dim subkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(st)
        subkey.SetValue(sValue, sSetting)

    End Sub

    ''' <summary>
    ''' Reads a value written by SaveReg from a read-only open of the same key path. It returns an
    ''' empty string when the key is missing or the value is absent, because GetValue falls back to
    ''' "".
    ''' </summary>
    Public Shared Function GetReg(ByVal sCompanyName As String, ByVal sProgramName As String, ByVal sValue As String) As String
        Dim st As String = String.Empty
        Dim sResult As String = String.Empty
        st = "SOFTWARE\" & sCompanyName & "\" & sProgramName

        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(st, False)

        If (key IsNot Nothing) Then
            sResult = key.GetValue(sValue, "").ToString()
        End If

        Return sResult

    End Function

    ''' <summary>
    ''' Runs on close in this order: clear the loaded flag, commit pending grid edits and save the
    ''' dataset, disconnect, then store host and login. Any exception skips the steps after it; for
    ''' example, a failing database update leaves the connection open and the registry unchanged.
    ''' The message is shown, and closing is not cancelled.
    ''' </summary>
    Private Sub TestTransfer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            vFTPFormLoaded = False
            '' save database
            Validate()
            GeneralBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DemoStore6DataSet)

            '' close FTP connection
            _ftp.Disconnect()

            SaveReg("KellermanSoftware", "Kellerman FTP", "Host", txtHost.Text)
            SaveReg("KellermanSoftware", "Kellerman FTP", "Login", txtLogin.Text)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Walks a remote tree depth-first and writes D: and F: lines to the console. dir must end with
    ''' a slash: a folder docs inside /pub/ recurses into /pub/docs/. The entries . and .. are
    ''' written before being skipped, which stops endless recursion. The client is left in the last
    ''' folder visited.
    ''' </summary>
    Private Sub RecurseDirectories(ByVal kFTP As FTP, ByVal dir As String)
        kFTP.CurrentDirectory = dir
        Dim lstFTPFiles As List(Of FTPFileInfo) = kFTP.GetDirectoryListing()

        For Each objFile As FTPFileInfo In lstFTPFiles

            If (objFile.IsDirectory) Then
                Console.WriteLine("D: " + (dir & objFile.FileName & "/"))

                If (objFile.FileName = ".") OrElse (objFile.FileName = "..") Then
                    Continue For
                End If

                RecurseDirectories(kFTP, (dir & objFile.FileName & "/"))
            Else
                Console.WriteLine("F: " + (objFile.FileName))
            End If

        Next

    End Sub

    ''' <summary>
    ''' Ends grid editing and writes all pending dataset changes through the table adapter manager.
    ''' </summary>
    Private Sub GeneralBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.GeneralBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)

    End Sub

    ''' <summary>
    ''' Selects every local item from index 1 onward, leaving the first item as it is. When
    ''' vStartUpload is set, it then runs the upload on that selection and clears the flag so the
    ''' upload happens once.
    ''' </summary>
    Private Sub SelectAll_Local_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAll_Local.Click
        Dim i As Integer

        For i = 1 To listLocal.Items.Count - 1
            listLocal.Items(i).Selected = True
        Next

        listLocal.Focus()
        ' DoEvents lets pending selection and focus messages run before the upload handler reads
        ' SelectedItems.
        Application.DoEvents()

        If vStartUpload = True Then
            btnUpload_Click(sender, e)
            vStartUpload = False
        End If
    End Sub

    ''' <summary>
    ''' Selects local items whose lower-cased name contains .gif or .jpg anywhere and deselects the
    ''' rest from index 1 onward. Matching is by substring, so photo.jpg.bak is selected.
    ''' </summary>
    Private Sub SelectImages_Local_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectImages_Local.Click
        Dim i As Integer
        Dim sFile As String = ""

        For i = 1 To listLocal.Items.Count - 1

            sFile = LCase(listLocal.Items(i).Text)

            If (InStr(sFile, ".gif") > 0) Or (InStr(sFile, ".jpg") > 0) Then
                listLocal.Items(i).Selected = True
            Else
                listLocal.Items(i).Selected = False
            End If
        Next

        listLocal.Focus()

    End Sub

    ''' <summary>
    ''' Selects web and text file types by substring and deselects the rest from index 1 onward.
    ''' Because matching uses InStr, .htm also covers .html, and .js also matches .json.
    ''' </summary>
    Private Sub SelectHtml_Local_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectHtml_Local.Click
        Dim i As Integer
        Dim sFile As String = ""

        For i = 1 To listLocal.Items.Count - 1

            sFile = LCase(listLocal.Items(i).Text)

            If (InStr(sFile, ".html") > 0) Or (InStr(sFile, ".htm") > 0) Or (InStr(sFile, ".swf") > 0) Or (InStr(sFile, ".php") > 0) _
            Or (InStr(sFile, ".asp") > 0) Or (InStr(sFile, ".bak") > 0) Or (InStr(sFile, ".txt") > 0) Or (InStr(sFile, ".scs") > 0) _
            Or (InStr(sFile, ".ini") > 0) Or (InStr(sFile, ".css") > 0) Or (InStr(sFile, ".js") > 0) Or (InStr(sFile, ".class") > 0) _
            Or (InStr(sFile, ".xml") > 0) Then
                listLocal.Items(i).Selected = True
            Else
                listLocal.Items(i).Selected = False
            End If
        Next

        listLocal.Focus()

    End Sub


End Class
