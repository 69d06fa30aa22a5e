' Sets up the FTP form when it loads and fills the remote file list. On load it fills the General
' table, reads proxy settings from the registry, creates two FTP clients, fills the time zone and
' drive lists, and points the local side at the Out folder under the application path.
' loadRemoteDirectory moves _ftp to a new remote directory and redraws listRemote and
' cmboRemotePath, with _Loading stopping nested calls. CurrentLocalDirectory makes sure any path
' assigned to it ends with a separator.
Imports KellermanSoftware.NetFtpLibrary
Imports System.Net
Imports System.IO

Partial Public Class FTPForm
    Inherits System.Windows.Forms.Form

    Private WithEvents columnHeader2 As System.Windows.Forms.ColumnHeader

    Private WithEvents columnHeader3 As System.Windows.Forms.ColumnHeader

    Private WithEvents btnLocalRefresh As System.Windows.Forms.Button

    Private WithEvents btnLocalRename As System.Windows.Forms.Button

    Private WithEvents btnLocalNewFolder As System.Windows.Forms.Button

    Private WithEvents btnLocalDelete As System.Windows.Forms.Button

    Private WithEvents btnConnect As System.Windows.Forms.Button

    Private WithEvents SelectImages_Local As System.Windows.Forms.Button
    Private WithEvents SelectAll_Local As System.Windows.Forms.Button
    Private WithEvents SelectHtml_Local As System.Windows.Forms.Button
    Private WithEvents SelectHtml_Remote As System.Windows.Forms.Button
    Private WithEvents SelectImages_Remote As System.Windows.Forms.Button
    Private WithEvents SelectAll_Remote As System.Windows.Forms.Button
    Private WithEvents SelectModify_Local As System.Windows.Forms.Button
    Private WithEvents btnRestoreData As System.Windows.Forms.Button
    Private WithEvents btnRestoreImages As System.Windows.Forms.Button
    Private WithEvents SelectOldFiles_Remote As System.Windows.Forms.Button

    Private Sub FTPForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This runs on every activation, so the flag stays True once the form has been shown.
        vFTPFormLoaded = True
    End Sub
#Region "Declarations"

#End Region

#Region "Methods"

    Private Sub FTPForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fill is outside the Try, so a failure here escapes the load handler instead of
        ' showing a message box.
        Me.GeneralTableAdapter.Fill(Me.DemoStore6DataSet.General)
        Try

            txtProxyHost.Text = GetSetting(My.Application.Info.Title, "Settings", "ProxyHost")
            txtProxyUser.Text = GetSetting(My.Application.Info.Title, "Settings", "ProxyUser")
            txtProxyPass.Text = GetSetting(My.Application.Info.Title, "Settings", "ProxyPass")
            _ftp = New FTP("YOUR_LICENSE_OWNER", "YOUR_LICENSE_KEY")
            _ftp2 = New FTP("YOUR_LICENSE_OWNER", "YOUR_LICENSE_KEY")
            timeZones = _ftp.TimeZoneList

            ' Each key of the library's time zone list becomes one entry in cmboGMT.
            For Each timezone As String In timeZones.Keys
                cmboGMT.Items.Add(timezone)
            Next

            ' These show the library's default timeout values.
            Me.txtTimeout.Text = _ftp.Timeout.ToString()
            Me.txtReadWriteTimeout.Text = _ftp.ReadWriteTimeout.ToString()
            Dim selectedDriveIndex As Integer
            Dim drives() As DriveInfo = DriveInfo.GetDrives()
            For Each drive As DriveInfo In drives
                ' C:\ is selected when it exists; on a machine without it, no drive is selected by
                ' this loop.
                If (drive.Name = "C:\") Then
                    selectedDriveIndex = cmboDrive.Items.Add(drive.Name)
                    cmboDrive.SelectedIndex = selectedDriveIndex
                Else
                    cmboDrive.Items.Add(drive.Name)
                End If
            Next

            ' The first three characters of the application path become the drive text, e.g.
            ' "D:\Shop" gives "D:\".
            cmboDrive.Text = Mid(vAppPath, 1, 3)
            ' The setter adds the trailing separator, so "D:\Shop" gives "D:\Shop\Out\".
            CurrentLocalDirectory = vAppPath & "\Out"
            loadLocalDirectory(String.Empty)
            ' The host and login saved in General (FtpLogin) come first; the registry keeps the last
            ' ones used here (saved on closing) for when General has none.
            If txtHost.Text = "" Then txtHost.Text = GetReg("KellermanSoftware", "Kellerman FTP", "Host")
            If txtLogin.Text = "" Then txtLogin.Text = GetReg("KellermanSoftware", "Kellerman FTP", "Login")
            ProgressTransfer.Value = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This guards loadRemoteDirectory: a call made while a listing is under way returns at once,
    ''' and every exit path resets it.
    ''' </summary>
    Dim _Loading As Boolean = False
    Dim _Loading2 As Boolean = False
    Dim vStartUpload As Boolean = False

    Private Sub loadRemoteDirectory(ByVal dirName As String)

        Try
            If _Loading Then Exit Sub
            _Loading = True
            Me.Cursor = Cursors.WaitCursor

            Dim flag As Boolean = False

            ' An empty name skips the existence check and leaves flag False.
            If dirName <> "" Then flag = _ftp.DirectoryExists(dirName)

            'if an invalid directory, do nothing
            If Not flag And dirName <> ".." Then
                ' An unknown name becomes empty, so nothing is appended below and the current
                ' directory is simply listed again; ".." passes through without being checked.
                dirName = String.Empty
            End If

            'change to the new directory
            If (dirName = "..") Then
                _ftp.CurrentDirectory = _ftp.ParentDirectory
            Else
                ' This is plain string concatenation onto the current path, e.g. "/site/" and
                ' "img" give "/site/img".
                _ftp.CurrentDirectory += dirName

            End If

            Dim directoryList As List(Of FTPFileInfo)

            Try
                'get the listing
                directoryList = _ftp.GetDirectoryListing()
            Catch ex As WebException
                ' The early return must reset the cursor and _Loading itself, because the outer
                ' Catch does not run.
                MessageBox.Show("Web error:" + ex.Message)
                Me.Cursor = Cursors.Default
                _Loading = False
                Return
            End Try


            listRemote.Items.Clear()

            Dim item As ListViewItem
            ' The ".." row always comes first, with image 1, so the user can always go up a level.
            item = New ListViewItem("..")
            item.ImageIndex = 1
            listRemote.Items.Add(item)

            ' Two passes put every folder (image 0) ahead of every file; "." and ".." from the
            ' server are dropped because ".." was already added.
            For Each info As FTPFileInfo In directoryList
                If info.IsDirectory Then
                    If info.FileName <> ".." And info.FileName <> "." Then
                        item = New ListViewItem(info.FileName)
                        item.ImageIndex = 0
                        listRemote.Items.Add(item)
                    End If
                End If
            Next
            For Each info As FTPFileInfo In directoryList
                If Not info.IsDirectory Then
                    item = New ListViewItem(info.FileName)
                    ' Only files get size and modified columns; folder rows have just a name.
                    item.SubItems.Add(info.SizeInBytes.ToString())
                    item.SubItems.Add(info.Modified.ToString())
                    listRemote.Items.Add(item)
                End If
            Next

            ' The combo keeps a history of visited paths without duplicates; the root, shown as an
            ' empty string, is never added.
            If _ftp.CurrentDirectory <> String.Empty AndAlso Not cmboRemotePath.Items.Contains(_ftp.CurrentDirectory) Then
                cmboRemotePath.Items.Add(_ftp.CurrentDirectory)
            End If

            'make it the selected item
            cmboRemotePath.SelectedItem = _ftp.CurrentDirectory


            Me.Cursor = Cursors.Default

            _Loading = False
        Catch ex As Exception
            ' Any other failure also clears _Loading, so later listings are not locked out.
            MsgBox(ex.Message)
            Me.Cursor = Cursors.Default
            _Loading = False
        End Try

    End Sub


    ''' <summary>
    ''' Current local directory
    ''' </summary>
    ''' <value>The current local directory.</value>
    ''' <returns>The current local directory.</returns>
    Private Property CurrentLocalDirectory() As String
        Get

            Return _CurrentLocalDirectory
        End Get
        Set(ByVal value As String)
            ' For example, "C:\Out" becomes "C:\Out\", and a path that already ends with the
            ' separator is left unchanged.
            If Not value.EndsWith(Path.DirectorySeparatorChar) Then
                value &= Path.DirectorySeparatorChar
            End If
            _CurrentLocalDirectory = value
        End Set
    End Property

End Class
