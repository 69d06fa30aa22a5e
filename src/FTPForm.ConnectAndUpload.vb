' Browses local folders and drives an FTP session from this form. Connecting configures `_ftp`
' from the login and option fields, and also `_ftp2` when express upload is checked. It then picks
' a start folder from the current record's DomainName and the hosting folders found on the server.
' Uploads, deletes, renames and new folders act on the selected list items, and each is followed
' by `loadRemoteDirectory(String.Empty)` to refresh the remote list. Item kinds are told apart by
' ImageIndex: 0 for a folder, 1 for the ".." entry, and -1 (the ListViewItem default when none is
' set) for a file. The option buttons decide which filter fields a directory upload passes on.
Imports System.Net
Imports System.Windows.Forms
Imports KellermanSoftware.NetFtpLibrary
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports System.Threading
Imports VALVOFEN.ModuleSCS



Partial Public Class FTPForm
    Inherits System.Windows.Forms.Form

#Region " Private Methods "


    ''' <summary>
    ''' Moves `CurrentLocalDirectory` either up one level (for "..") or into the named child, then
    ''' rebuilds listLocal. The path is kept ending in a backslash so that child names can simply be
    ''' appended to it.
    ''' </summary>
    Private Sub loadLocalDirectory(ByVal dirName As String)
        If dirName = ".." Then
            'first parent is to get the parent of the current directory
            If CurrentLocalDirectory.Length > 1 Then
                Try
                    ' Because the path ends in "\", GetParent("C:\Data\Sub\") gives "C:\Data\Sub",
                    ' which is the current folder itself; taking its Parent then gives "C:\Data",
                    ' the real parent.
                    Dim parent As IO.DirectoryInfo = IO.Directory.GetParent(CurrentLocalDirectory)
                    'then short circuit to get the parent's parent 
                    If parent IsNot Nothing Then CurrentLocalDirectory = parent.Parent.FullName
                    ' FullName of a non-root folder has no trailing separator, so one is added
                    ' back to keep the path form that later concatenations depend on.
                    If Not CurrentLocalDirectory.EndsWith("\") Then CurrentLocalDirectory &= "\"
                Catch ex As Net.WebException
                    MessageBox.Show("Web error:" & ex.Message)
                    Exit Sub
                End Try
            End If
        Else
            Try
                ' Probes the child folder before `CurrentLocalDirectory` changes, so a folder that
                ' denies access leaves both the path and the list untouched. Only
                ' UnauthorizedAccessException is handled here; other errors propagate to the
                ' caller.
                IO.Directory.GetFileSystemEntries(CurrentLocalDirectory & dirName & "\")
            Catch ex As UnauthorizedAccessException
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            ' For example, "C:\Data\" with dirName "Sub" becomes "C:\Data\Sub\".
            CurrentLocalDirectory = CurrentLocalDirectory & dirName & "\"
        End If

        ' The list is rebuilt in a fixed order: ".." first, then folders, then files. Upload and
        ' double-click tell these apart only by ImageIndex.
        listLocal.Items.Clear()

        'Up one level
        Dim item As New ListViewItem("..")
        ' ImageIndex 1 marks the up entry; the upload loop skips it.
        item.ImageIndex = 1
        listLocal.Items.Add(item)

        'Get directories
        For Each dir As String In IO.Directory.GetDirectories(CurrentLocalDirectory)
            Dim di As New IO.DirectoryInfo(dir)
            item = New ListViewItem(di.Name)
            ' ImageIndex 0 marks a folder, which upload sends through UploadDirectoryAsync.
            item.ImageIndex = 0
            listLocal.Items.Add(item)
        Next

        'Get files
        Dim current As New IO.DirectoryInfo(CurrentLocalDirectory)
        For Each file As IO.FileInfo In current.GetFiles()
            ' File items get no ImageIndex, so it stays -1. They carry two subitems: the size in
            ' bytes and the last write time in UTC.
            item = New ListViewItem(file.Name)
            item.SubItems.Add(file.Length.ToString())
            item.SubItems.Add(file.LastWriteTimeUtc.ToString())
            listLocal.Items.Add(item)
        Next

    End Sub

    ''' <summary>
    ''' Builds the proxy for an FTP client. An empty host field returns a WebProxy with no address.
    ''' Otherwise the text must parse as an absolute URI, or the Uri constructor throws. Each client
    ''' gets its own instance because this is called once per client.
    ''' </summary>
    Private Function getProxyFromGUI() As WebProxy

        Dim wp As New WebProxy
        If txtProxyHost.Text.Length = 0 Then Return wp

        wp.Address = New System.Uri(txtProxyHost.Text)
        wp.Credentials = New Net.NetworkCredential(txtProxyUser.Text, txtProxyPass.Text)
        Return wp

    End Function

    Private Sub btnConnect_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles btnConnect.Click


        ' Handles both connect and disconnect; which one runs is decided by `groupLogin.Enabled`
        ' further down.
        ProgressTransfer.Value = 0
        Dim _mainDirectory As String = ""
        Dim _customDirectory As String = ""



        ' DomainName comes from the current row of GeneralBindingSource; a DBNull value leaves the
        ' string empty.
        If Not IsDBNull(GeneralBindingSource.Current("DomainName")) Then
            _customDirectory = GeneralBindingSource.Current("DomainName")

        End If

        ' Forces a trailing "/" so that a host always has a slash after it; an empty value becomes
        ' just "/".
        If Len(_customDirectory) = 0 OrElse Mid(_customDirectory, Len(_customDirectory), 1) <> "/" Then
            _customDirectory += "/"
        End If
        Try

            Dim _pos As Integer = InStr(_customDirectory, "//")
            Dim _tp As String = Mid(_customDirectory, _pos + 2, Len(_customDirectory))
            _pos = InStr(_tp, "/")
            _mainDirectory = Mid(_tp, _pos, Len(_customDirectory))

            If Mid(_mainDirectory, Len(_mainDirectory), 1) = "/" Then
                _mainDirectory = Mid(_mainDirectory, 1, Len(_mainDirectory) - 1)
            End If
            If Mid(_mainDirectory, 1, 1) = "/" Then
                _mainDirectory = Mid(_mainDirectory, 2, Len(_mainDirectory))
            End If


        Catch ex As Exception
            _mainDirectory = ""
        End Try

        ' The proxy fields are stored in the application's settings on every click, on disconnect
        ' as well as on connect.
        SaveSetting(My.Application.Info.Title, "Settings", "ProxyHost", Trim(txtProxyHost.Text))
        SaveSetting(My.Application.Info.Title, "Settings", "ProxyUser", Trim(txtProxyUser.Text))
        SaveSetting(My.Application.Info.Title, "Settings", "ProxyPass", Trim(txtProxyPass.Text))

        Me.Cursor = Cursors.WaitCursor

        ' An enabled login group means "not connected"; it is disabled after a successful connect,
        ' so the next click takes the disconnect branch.
        If groupLogin.Enabled Then

            _ftp.EnableSSL = chkSSL.Checked
            _ftp.HostAddress = txtHost.Text
            _ftp.OverwriteFiles = chkOverWrite.Checked
            _ftp.OverwriteReadOnlyFiles = chkReadOnly.Checked
            _ftp.Password = txtPass.Text
            ' Port and timeout text are parsed with Integer.Parse, so non-numeric text throws
            ' here, before any connection is attempted.
            _ftp.Port = Integer.Parse(txtPort.Text)
            _ftp.ReadWriteTimeout = Integer.Parse(txtReadWriteTimeout.Text)
            _ftp.Timeout = Integer.Parse(txtTimeout.Text)
            _ftp.UseBinary = chkBinary.Checked
            _ftp.UsePassive = chkPassive.Checked
            _ftp.UserName = txtLogin.Text

            Dim proxy As WebProxy
            proxy = getProxyFromGUI()
            _ftp.Proxy = proxy


            ' The express-upload client gets identical settings and is connected first. If it
            ' fails, nothing has been connected yet, so the handler can simply exit.
            If chkExpressUpload.Checked Then
                _ftp2.EnableSSL = chkSSL.Checked
                _ftp2.HostAddress = txtHost.Text
                _ftp2.OverwriteFiles = chkOverWrite.Checked
                _ftp2.OverwriteReadOnlyFiles = chkReadOnly.Checked
                _ftp2.Password = txtPass.Text
                _ftp2.Port = Integer.Parse(txtPort.Text)
                _ftp2.ReadWriteTimeout = Integer.Parse(txtReadWriteTimeout.Text)
                _ftp2.Timeout = Integer.Parse(txtTimeout.Text)
                _ftp2.UseBinary = chkBinary.Checked
                _ftp2.UsePassive = chkPassive.Checked
                _ftp2.UserName = txtLogin.Text

                Dim _proxy As WebProxy
                _proxy = getProxyFromGUI()
                _ftp2.Proxy = _proxy


                Try
                    _ftp2.Connect()
                Catch ex As Exception
                    If ModuleSCS.vLanguage = "Portuguese" Then
                        MsgBox("FTP não pode se conectar à internet", MsgBoxStyle.Information)
                    Else
                        MsgBox("FTP cannot connect to the internet", MsgBoxStyle.Information)
                    End If
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try

            End If



            Try
                _ftp.Connect()

            Catch ex As Exception
                ' The express client may already be open, so it is closed again when the main
                ' client cannot connect.
                If chkExpressUpload.Checked Then _ftp2.Disconnect()
                If ModuleSCS.vLanguage = "Portuguese" Then
                    MsgBox("FTP não pode se conectar à internet", MsgBoxStyle.Information)
                Else
                    MsgBox("FTP cannot connect to the internet", MsgBoxStyle.Information)
                End If
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try


            ' The form is switched to the connected state before the remote listing loads.
            groupLogin.Enabled = False
            groupOptions.Enabled = False

            If ModuleSCS.vLanguage = "Portuguese" Then
                btnConnect.Text = "Carregando Arquivos..."
            Else
                btnConnect.Text = "Loading Files..."
            End If

            btnConnect.ImageKey = "disconnect"

            SplitContainer1.Enabled = True

            ' Lets the new button text paint before the slower remote probing and listing.
            Application.DoEvents()


            Try


                Dim _a As Boolean = False
                Dim _b As Boolean = False
                Dim _c As Boolean = False


                ' Probes for the usual web-root folders. When several exist, the later tests win,
                ' so the precedence is mainwebsite_html over htdocs over public_html. For example,
                ' with both public_html and htdocs present and a main directory of "site", the
                ' result is "htdocs/site".
                _a = _ftp.DirectoryExists("public_html")
                _b = _ftp.DirectoryExists("htdocs")
                _c = _ftp.DirectoryExists("mainwebsite_html")

                If Trim(_mainDirectory) <> "" Then
                    If _a = True AndAlso Not _b AndAlso Not _c Then _mainDirectory = "public_html/" & _mainDirectory
                    If _b = True AndAlso Not _c Then _mainDirectory = "htdocs/" & _mainDirectory
                    If _c = True Then _mainDirectory = "mainwebsite_html/" & _mainDirectory

                Else
                    If _a = True Then _mainDirectory = "public_html"
                    If _b = True Then _mainDirectory = "htdocs"
                    If _c = True Then _mainDirectory = "mainwebsite_html"

                End If


                ' A listing failure is only reported; the form still ends up in the connected
                ' state below.
                Call loadRemoteDirectory(_mainDirectory)

            Catch ex As Exception
                MessageBox.Show(ex.Message, "FTP Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

            If ModuleSCS.vLanguage = "Portuguese" Then
                btnConnect.Text = "Desconcertar"
            Else
                btnConnect.Text = "Disconnect"
            End If
            btnConnect.ImageKey = "disconnect"

            Application.DoEvents()

            Sound.PlayWaveFile(ModuleSCS.vAppPath & "\Sounds\Connect.wav")

        Else

            ' Disconnect closes and disposes both clients, including `_ftp2` when express upload
            ' was never used. It then restores the login and options so settings can be edited
            ' again.
            _ftp.Disconnect()
            _ftp.Dispose()
            _ftp2.Disconnect()
            _ftp2.Dispose()
            groupLogin.Enabled = True
            groupOptions.Enabled = True

            btnConnect.ImageKey = "connect"

            If ModuleSCS.vLanguage = "Portuguese" Then
                btnConnect.Text = "Conectar"
            Else
                btnConnect.Text = "Connect"
            End If

            SplitContainer1.Enabled = False

        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Uploads each selected local item in turn. The progress bar counts every selected item, so
    ''' its maximum includes a selected "..". Each branch of the loop must advance `i`, or the While
    ''' never ends.
    ''' </summary>
    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click

        Try
            StripStatus.Text = ""
            ProgressTransfer.Value = 0
            ProgressTransfer.Maximum = listLocal.SelectedItems.Count

            Dim i As Integer = 0


            While (i < listLocal.SelectedItems.Count)
                ' ".." is skipped without moving the progress bar.
                If listLocal.SelectedItems(i).ImageIndex = 1 Then
                    'bring it up one level
                    i += 1
                Else
                    If listLocal.SelectedItems(i).ImageIndex = -1 Then
                        'file so upload it
                        'upload file
                        Try
                            ' The existence check always goes through `_ftp`, even when express
                            ' upload then sends the file through `_ftp2`. An existing file with
                            ' overwrite off asks the user: Yes resumes, No skips the file.
                            If _ftp.FileExists(listLocal.SelectedItems(i).Text) And Not chkOverWrite.Checked Then

                                If MessageBox.Show("File already exists! If you cancelled the upload and would like to resume it, press yes. If you did not cancel the upload, press no.", _
                                         "Resume Upload", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                                    ' Express upload resumes synchronously on `_ftp2`. Otherwise
                                    ' `_ftp` resumes asynchronously while a modal ProgressFTP
                                    ' dialog receives its progress and completion events. The
                                    ' handlers are removed after the dialog closes so later
                                    ' transfers do not call into a dialog that is gone.
                                    StripStatus.Text = _ftp.CurrentDirectory & listLocal.SelectedItems(i).Text
                                    Application.DoEvents()

                                    If chkExpressUpload.Checked Then
                                        _ftp2.ResumeUploadFile(CurrentLocalDirectory & listLocal.SelectedItems(i).Text, _ftp2.CurrentDirectory & listLocal.SelectedItems(i).Text)
                                    Else
                                        Dim prog As New ProgressFTP
                                        prog._ftp = _ftp
                                        prog.isDownloading = False
                                        AddHandler _ftp.FileProgressEvent, AddressOf prog.ftp_ProgressEvent
                                        AddHandler _ftp.TransferCompleteEvent, AddressOf prog.ftp_TransferCompleteEvent
                                        _ftp.ResumeUploadFileAsync(CurrentLocalDirectory & listLocal.SelectedItems(i).Text, _ftp.CurrentDirectory & listLocal.SelectedItems(i).Text)
                                        ' ShowDialog blocks this loop, so only one transfer runs
                                        ' at a time.
                                        prog.ShowDialog()
                                        RemoveHandler _ftp.FileProgressEvent, AddressOf prog.ftp_ProgressEvent
                                        RemoveHandler _ftp.TransferCompleteEvent, AddressOf prog.ftp_TransferCompleteEvent
                                        Application.DoEvents()
                                    End If

                                End If

                                ' Whichever answer is given, this item is done and the batch
                                ' moves on to the next selected item.
                                i += 1
                                ProgressTransfer.Value = i
                                Continue While

                            End If

                        Catch ex As Exception
                            ' Any error from the existence check or the resume ends the whole
                            ' batch; the items after this one are not uploaded.
                            MsgBox(ex.Message & " - " & Err.Number)
                            Exit Sub

                        End Try

                        ' Plain upload of a new file, or one being overwritten. It follows the
                        ' same express/asynchronous split as the resume above.
                        StripStatus.Text = _ftp.CurrentDirectory & listLocal.SelectedItems(i).Text
                        Application.DoEvents()

                        If chkExpressUpload.Checked Then
                            _ftp2.UploadFile(CurrentLocalDirectory & listLocal.SelectedItems(i).Text, _ftp2.CurrentDirectory & listLocal.SelectedItems(i).Text)
                        Else
                            Dim prog As New ProgressFTP
                            prog._ftp = _ftp
                            prog.isDownloading = False
                            AddHandler _ftp.FileProgressEvent, AddressOf prog.ftp_ProgressEvent
                            AddHandler _ftp.TransferCompleteEvent, AddressOf prog.ftp_TransferCompleteEvent
                            _ftp.UploadFileAsync(CurrentLocalDirectory & listLocal.SelectedItems(i).Text, _ftp.CurrentDirectory & listLocal.SelectedItems(i).Text)
                            prog.ShowDialog()
                            RemoveHandler _ftp.FileProgressEvent, AddressOf prog.ftp_ProgressEvent
                            RemoveHandler _ftp.TransferCompleteEvent, AddressOf prog.ftp_TransferCompleteEvent
                            Application.DoEvents()
                        End If


                    Else
                        'directory

                        Dim prog As New ProgressFTP
                        ' Directory upload always goes through `_ftp` with the progress dialog,
                        ' whatever the express setting. The remote target is the folder's name,
                        ' relative to the current remote folder.
                        prog._ftp = _ftp
                        prog.isDownloading = False
                        AddHandler _ftp.FileProgressEvent, AddressOf prog.ftp_ProgressEvent
                        AddHandler _ftp.TransferCompleteEvent, AddressOf prog.ftp_TransferCompleteEvent

                        Try
                            ' The checked option decides the filter passed on. Pattern and regex
                            ' use `txtFilter`; size and date parse both filter boxes, and
                            ' unparsable text throws into the Catch below.
                            If optNormal.Checked Then
                                'current directory
                                _ftp.UploadDirectoryAsync(CurrentLocalDirectory & listLocal.SelectedItems(i).Text, listLocal.SelectedItems(i).Text)
                            ElseIf optPattern.Checked Then
                                _ftp.UploadDirectoryAsync(CurrentLocalDirectory & listLocal.SelectedItems(i).Text, listLocal.SelectedItems(i).Text, True, txtFilter.Text)
                            ElseIf optRegex.Checked Then
                                _ftp.UploadDirectoryAsync(CurrentLocalDirectory & listLocal.SelectedItems(i).Text, listLocal.SelectedItems(i).Text, True, New Regex(txtFilter.Text))
                            ElseIf optSize.Checked Then
                                _ftp.UploadDirectoryAsync(CurrentLocalDirectory & listLocal.SelectedItems(i).Text, listLocal.SelectedItems(i).Text, True, Integer.Parse(txtFilter.Text), Integer.Parse(txtFilter2.Text))
                            ElseIf optDate.Checked Then
                                _ftp.UploadDirectoryAsync(CurrentLocalDirectory & listLocal.SelectedItems(i).Text, listLocal.SelectedItems(i).Text, True, Date.Parse(txtFilter.Text), Date.Parse(txtFilter2.Text))
                            End If

                            prog.ShowDialog()

                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                            Exit Sub
                        Finally
                            RemoveHandler _ftp.FileProgressEvent, AddressOf prog.ftp_ProgressEvent
                            RemoveHandler _ftp.TransferCompleteEvent, AddressOf prog.ftp_TransferCompleteEvent
                        End Try

                        Application.DoEvents()

                    End If

                    ' Both the file and folder paths fall through to here, so one selected item
                    ' advances `i` and the progress bar exactly once.
                    i += 1

                    ProgressTransfer.Value = i

                End If

            End While

            Application.DoEvents()

            ' Refreshes the remote list, passing an empty string as every refresh in this file
            ' does. Only WebException is handled by the outer Try.
            loadRemoteDirectory(String.Empty)
            Application.DoEvents()

            If ModuleSCS.vLanguage = "Portuguese" Then
                Call MsgBox("*** O programa de FTP transferiu todos os seus arquivos. ***", MsgBoxStyle.Information)
            Else
                Call MsgBox("*** FTP program has transferred all your files. ***", MsgBoxStyle.Information)
            End If
            StripStatus.Text = ""

        Catch ex As Net.WebException
            MessageBox.Show("Web error:" & ex.Message)
        End Try




    End Sub

    ''' <summary>
    ''' Double-clicking a remote file (ImageIndex -1) does nothing; folders and ".." are passed to
    ''' `loadRemoteDirectory`.
    ''' </summary>
    Private Sub listRemote_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listRemote.DoubleClick

        Try

            If listRemote.SelectedItems.Count = 0 OrElse listRemote.SelectedItems(0).ImageIndex = -1 Then Exit Sub

            loadRemoteDirectory(listRemote.SelectedItems(0).Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnRemoteNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteNewFolder.Click

        listRemote.LabelEdit = True
        ' The placeholder text "New Folder" is how `listRemote_AfterLabelEdit` tells a creation
        ' apart from a rename.
        Dim item As ListViewItem = listRemote.Items.Add("New Folder")
        item.ImageIndex = 0
        item.BeginEdit()

    End Sub

    Private Sub btnRemoteDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteDelete.Click

        ' Only the first selected item is checked for "..".
        If listRemote.SelectedItems.Count = 0 OrElse listRemote.SelectedItems(0).Text = ".." Then Exit Sub


        Dim result


        Try
            ProgressTransfer.Value = 0
            ' The confirmation count is the number of selected items, folders and files alike.
            Dim _total As Integer = listRemote.SelectedItems.Count
            ProgressTransfer.Maximum = _total
            Application.DoEvents()

            If ModuleSCS.vLanguage = "Portuguese" Then
                result = MsgBox("Você selecionou um total de " & CInt(_total) & " arquivo(s)." & vbCrLf & " Tem certeza que quer apagar todos os arquivos?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                If result <> MsgBoxResult.Yes Then Exit Sub
            Else
                result = MsgBox("You have selected a total of " & CInt(_total) & " file(s)." & vbCrLf & " Are you sure you want to delete all files?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                If result <> MsgBoxResult.Yes Then Exit Sub
            End If

            Dim i As Integer = 0
            Application.DoEvents()
            While (i < listRemote.SelectedItems.Count)

                ' ImageIndex 0 means a folder, so it goes to DeleteDirectory; anything else is
                ' treated as a file. A WebException part way through leaves the earlier items
                ' already deleted.
                If listRemote.SelectedItems(i).ImageIndex = 0 Then
                    _ftp.DeleteDirectory(listRemote.SelectedItems(i).Text)
                Else
                    _ftp.DeleteFile(listRemote.SelectedItems(i).Text)
                End If
                i += 1
                ProgressTransfer.Value = i
                Application.DoEvents()

            End While

            ' Reloads the list so deleted items disappear from it.
            loadRemoteDirectory(String.Empty)

            If ModuleSCS.vLanguage = "Portuguese" Then
                Call MsgBox("*** O programa de FTP excluir todos os seus arquivos selecionados. ***", MsgBoxStyle.Information)
            Else
                Call MsgBox("*** FTP program has deleted all your files selected. ***", MsgBoxStyle.Information)
            End If


        Catch ex As Net.WebException
            MessageBox.Show("Web error:" & ex.Message)

        End Try


    End Sub

    Private Sub btnRemoteRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteRefresh.Click
        loadRemoteDirectory(String.Empty)
    End Sub

    Private Sub listRemote_AfterLabelEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles listRemote.AfterLabelEdit

        ' The edit is cancelled by default, so an empty label, a failed call or a WebException
        ' restores the old text. CancelEdit is cleared only when the server call returns True.
        e.CancelEdit = True
        If e.Label Is Nothing OrElse e.Label.Length = 0 Then Exit Sub

        Try

            If listRemote.Items(e.Item).ImageIndex = 0 Then
                ' During this event the item's Text still holds the old name, while `e.Label`
                ' holds the new one; the placeholder text selects CreateDirectory instead of a
                ' rename.
                If listRemote.Items(e.Item).Text = "New Folder" Then
                    If _ftp.CreateDirectory(e.Label) Then
                        e.CancelEdit = False
                    Else
                        MessageBox.Show("Directory creation failed.")
                    End If
                Else
                    If _ftp.RenameDirectory(listRemote.Items(e.Item).Text, e.Label) Then
                        e.CancelEdit = False
                    Else
                        MessageBox.Show("Directory rename failed.")
                    End If
                End If
            Else
                'file
                If _ftp.RenameFile(listRemote.Items(e.Item).Text, e.Label) Then
                    e.CancelEdit = False
                Else
                    MessageBox.Show("File rename failed.")
                End If
            End If

        Catch ex As Net.WebException
            MessageBox.Show("Web error:" & ex.Message)
            Exit Sub

        End Try

        ' Refreshes only after a successful edit or a server-side failure; the WebException path
        ' exits before reaching here.
        loadRemoteDirectory(String.Empty)

    End Sub

    Private Sub btnRemoteRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoteRename.Click

        If listRemote.SelectedItems.Count = 0 OrElse listRemote.SelectedItems(0).Text = ".." Then Exit Sub

        ' Label editing is turned on here and in the new-folder handler, and the server change
        ' happens in `listRemote_AfterLabelEdit`.
        listRemote.LabelEdit = True
        listRemote.SelectedItems(0).BeginEdit()

    End Sub

    ''' <summary>
    ''' Each filter option enables only the boxes its directory-upload mode reads and clears both
    ''' boxes. Normal uses none.
    ''' </summary>
    Private Sub optNormal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNormal.CheckedChanged

        If optNormal.Checked Then
            txtFilter.Enabled = False
            txtFilter2.Enabled = False
            txtFilter.Text = ""
            txtFilter2.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Pattern reads only `txtFilter`.
    ''' </summary>
    Private Sub optPattern_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPattern.CheckedChanged

        If optPattern.Checked Then
            txtFilter.Enabled = True
            txtFilter2.Enabled = False
            txtFilter.Text = ""
            txtFilter2.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Regex reads only `txtFilter`, compiled into a Regex at upload time.
    ''' </summary>
    Private Sub optRegex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRegex.CheckedChanged
        If optRegex.Checked Then
            txtFilter.Enabled = True
            txtFilter2.Enabled = False
            txtFilter.Text = ""
            txtFilter2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Size reads both boxes as integers.
    ''' </summary>
    Private Sub optSize_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSize.CheckedChanged

        If optSize.Checked Then
            txtFilter.Enabled = True
            txtFilter2.Enabled = True
            txtFilter.Text = ""
            txtFilter2.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Date reads both boxes, parsed with Date.Parse.
    ''' </summary>
    Private Sub optDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDate.CheckedChanged

        If optDate.Checked Then
            txtFilter.Enabled = True
            txtFilter2.Enabled = True
            txtFilter.Text = ""
            txtFilter2.Text = ""
        End If

    End Sub

    Private Sub listLocal_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listLocal.DoubleClick

        ' Files are ignored; folders and ".." both go to `loadLocalDirectory`, which treats ".."
        ' as moving up.
        If listLocal.SelectedItems.Count = 0 OrElse listLocal.SelectedItems(0).ImageIndex = -1 Then Exit Sub

        loadLocalDirectory(listLocal.SelectedItems(0).Text)

    End Sub


#End Region

End Class
