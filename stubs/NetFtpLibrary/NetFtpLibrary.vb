' Stand-in for the Kellerman Software .NET FTP Library (namespace KellermanSoftware.NetFtpLibrary), which is
' not available here. It has only the members FTPForm, ProgressFTP, OnLineUpdate and Inventory call, and hands
' the FTP work to the FluentFTP package.
' What the callers rely on:
' - The *Async and Synchronize* calls return at once; their events are raised on the thread that made the
'   call (its SynchronizationContext, the UI thread), with this object as sender. TransferCompleteEvent comes
'   once per call, last, also after an error or Cancel. FileProgressEvent and OverallProgressEvent are
'   raised together.
' - CurrentDirectory is a folder path with a leading and trailing "/", counted from the login folder: "/" (or
'   "") is the login folder, so ParentDirectory stops there. A bare name is taken from CurrentDirectory.
' - Dispose only disconnects: the next call connects again with the same settings.
' - Errors come as WebException; a refused login says "password", an unreachable server says "host".
Namespace Global.KellermanSoftware.NetFtpLibrary

    Public Delegate Sub ProgressEvent(ByVal sender As Object, ByVal e As TransferProgressChangedEventArgs)
    Public Delegate Sub CompleteEvent(ByVal sender As Object, ByVal e As TransferCompletedEventArgs)

    Public Class TransferProgressChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal total As Long, ByVal transferred As Long)
            TotalBytesToTransfer = total
            BytesTransferred = transferred
            If total > 0 Then ProgressPercentage = CInt(Math.Max(0, Math.Min(100, transferred * 100 \ total)))
        End Sub

        Public ReadOnly Property TotalBytesToTransfer As Long
        Public ReadOnly Property BytesTransferred As Long
        Public ReadOnly Property ProgressPercentage As Integer
    End Class

    Public Class TransferCompletedEventArgs
        Inherits EventArgs
    End Class

    Public Class FTPFileInfo
        Public Sub New(ByVal item As FluentFTP.FtpListItem)
            FileName = item.Name
            IsDirectory = (item.Type = FluentFTP.FtpObjectType.Directory)
            SizeInBytes = item.Size
            Modified = item.Modified
        End Sub

        Public ReadOnly Property FileName As String
        Public ReadOnly Property IsDirectory As Boolean
        Public ReadOnly Property SizeInBytes As Long
        Public ReadOnly Property Modified As Date
    End Class

    Public Class FTP
        Implements IDisposable, IProgress(Of FluentFTP.FtpProgress)

        Public Delegate Sub TransferProgressChangedEventHandler(ByVal sender As Object, ByVal e As TransferProgressChangedEventArgs)
        Public Delegate Sub TransferCompleteEventHandler(ByVal sender As Object, ByVal e As TransferCompletedEventArgs)

        Public Event FileProgressEvent As TransferProgressChangedEventHandler
        Public Event OverallProgressEvent As TransferProgressChangedEventHandler
        Public Event TransferCompleteEvent As TransferCompleteEventHandler

        Public Property HostAddress As String = ""
        Public Property UserName As String = ""
        Public Property Password As String = ""
        Public Property Port As Integer = 21
        Public Property Timeout As Integer = 30000
        Public Property ReadWriteTimeout As Integer = 30000
        Public Property EnableSSL As Boolean
        Public Property UseBinary As Boolean = True
        Public Property UsePassive As Boolean = True
        Public Property OverwriteFiles As Boolean = True
        Public Property OverwriteReadOnlyFiles As Boolean
        ''' <summary>An HTTP proxy with an address carries the session (HTTP CONNECT); one without is not used.</summary>
        Public Property Proxy As Net.WebProxy

        Private _client As FluentFTP.AsyncFtpClient
        Private _root As String = ""   ' the login folder on the server, without a trailing "/"
        Private _dir As String = "/"
        Private _zones As SortedList(Of String, Integer)

        ' The running asynchronous call and its statistics.
        Private _task As Task = Task.CompletedTask   ' a cancelled transfer may still be ending: later calls wait for it
        Private _cts As New Threading.CancellationTokenSource()
        Private _ctx As Threading.SynchronizationContext
        Private _download As Boolean
        Private _started, _ended, _lastPost As Date
        Private _eta As TimeSpan
        Private _doneBytes, _fileBytes As Long
        Private _file As String

        ''' <summary>The licence owner and key are not checked by this stand-in.</summary>
        Public Sub New(ByVal licenseOwner As String, ByVal licenseKey As String)
        End Sub

        ''' <summary>Time zone display names and their offsets from UTC in minutes.</summary>
        Public ReadOnly Property TimeZoneList As SortedList(Of String, Integer)
            Get
                If _zones Is Nothing Then
                    _zones = New SortedList(Of String, Integer)
                    For Each z As TimeZoneInfo In TimeZoneInfo.GetSystemTimeZones()
                        _zones(z.DisplayName) = CInt(z.BaseUtcOffset.TotalMinutes)
                    Next
                End If
                Return _zones
            End Get
        End Property

#Region "Session"

        Public Sub Connect()
            Exec(Function(c) Task.CompletedTask, True)
        End Sub

        ''' <summary>Safe to call when not connected, and more than once.</summary>
        Public Sub Disconnect()
            _cts.Cancel()
            Drop()
        End Sub

        Private Sub Drop()
            Dim c As FluentFTP.AsyncFtpClient = _client
            _client = Nothing
            If c IsNot Nothing Then
                Try
                    c.Dispose()
                Catch
                End Try
            End If
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Disconnect()
        End Sub

        ''' <summary>Stops the running asynchronous transfer; its TransferCompleteEvent still comes.</summary>
        Public Sub Cancel()
            _cts.Cancel()
        End Sub

        Public Property CurrentDirectory As String
            Get
                Return _dir
            End Get
            Set(ByVal value As String)
                If value Is Nothing OrElse value = "" Then value = "/"
                If Not value.StartsWith("/") Then value = _dir & value
                value &= "/"
                Do While value.Contains("//")
                    value = value.Replace("//", "/")
                Loop
                _dir = value
            End Set
        End Property

        Public ReadOnly Property ParentDirectory As String
            Get
                Dim d As String = _dir.TrimEnd("/"c)
                Return If(d = "", "/", d.Substring(0, d.LastIndexOf("/"c) + 1))
            End Get
        End Property

        ' Connects when there is no live connection, first dropping a dead one.
        Private Async Function Client(ByVal forceNew As Boolean) As Task(Of FluentFTP.AsyncFtpClient)
            If Not forceNew AndAlso _client IsNot Nothing AndAlso _client.IsConnected Then Return _client
            Drop()
            Dim c As FluentFTP.AsyncFtpClient
            If Proxy Is Nothing OrElse Proxy.Address Is Nothing Then
                c = New FluentFTP.AsyncFtpClient(HostAddress, UserName, Password, Port)
            Else
                c = New FluentFTP.Proxy.AsyncProxy.AsyncFtpClientHttp11Proxy(New FluentFTP.FtpProxyProfile With {
                    .ProxyHost = Proxy.Address.Host, .ProxyPort = Proxy.Address.Port, .ProxyCredentials = Proxy.Credentials,
                    .FtpHost = HostAddress, .FtpPort = Port, .FtpCredentials = New Net.NetworkCredential(UserName, Password)})
            End If
            c.Config.ConnectTimeout = Timeout
            c.Config.ReadTimeout = Timeout
            c.Config.DataConnectionConnectTimeout = Timeout
            c.Config.DataConnectionReadTimeout = ReadWriteTimeout
            c.Config.EncryptionMode = If(EnableSSL, FluentFTP.FtpEncryptionMode.Explicit, FluentFTP.FtpEncryptionMode.None)
            c.Config.DataConnectionType = If(UsePassive, FluentFTP.FtpDataConnectionType.AutoPassive, FluentFTP.FtpDataConnectionType.AutoActive)
            c.Config.UploadDataType = If(UseBinary, FluentFTP.FtpDataType.Binary, FluentFTP.FtpDataType.ASCII)
            c.Config.DownloadDataType = c.Config.UploadDataType
            Dim failure As Exception = Nothing
            Try
                Await c.Connect(Threading.CancellationToken.None)
                _root = (Await c.GetWorkingDirectory()).TrimEnd("/"c)
            Catch ex As Exception
                failure = ex
            End Try
            If failure IsNot Nothing Then
                c.Dispose()
                If TypeOf failure Is FluentFTP.Exceptions.FtpAuthenticationException Then
                    Throw New Net.WebException("Login refused: wrong user name or password (" & failure.Message & ")", failure)
                End If
                Throw New Net.WebException("Cannot connect to the host " & HostAddress & ":" & Port & " (" & failure.Message & ")", failure)
            End If
            _client = c
            Return c
        End Function

        ' Runs one call to its end on a pool thread (so no continuation waits for the blocked UI thread).
        Private Function Run(Of T)(ByVal work As Func(Of FluentFTP.AsyncFtpClient, Task(Of T)), Optional ByVal forceNew As Boolean = False) As T
            Try
                Return Task.Run(Async Function()
                                    Await _task
                                    Return Await work(Await Client(forceNew))
                                End Function).GetAwaiter().GetResult()
            Catch ex As Net.WebException
                Throw
            Catch ex As Exception
                Throw New Net.WebException(ex.Message, ex)
            End Try
        End Function

        Private Sub Exec(ByVal work As Func(Of FluentFTP.AsyncFtpClient, Task), Optional ByVal forceNew As Boolean = False)
            Run(Async Function(c)
                    Await work(c)
                    Return True
                End Function, forceNew)
        End Sub

        ' The server path of a remote name: a name starting with "/" is counted from the login folder, any
        ' other from CurrentDirectory.
        Private Function Remote(ByVal name As String) As String
            Dim p As String = _root & "/" & If(name.StartsWith("/"), name, _dir & name)
            Do While p.Contains("//")
                p = p.Replace("//", "/")
            Loop
            Return If(p.Length > 1, p.TrimEnd("/"c), p)
        End Function

        ' The callers build local paths with "\".
        Private Shared Function Local(ByVal path As String) As String
            Return path.Replace("\"c, IO.Path.DirectorySeparatorChar).Replace("/"c, IO.Path.DirectorySeparatorChar)
        End Function

        ' FluentFTP reports some failures (such as a missing local file) only in the status.
        Private Shared Async Function Checked(ByVal transfer As Task(Of FluentFTP.FtpStatus)) As Task
            If (Await transfer) = FluentFTP.FtpStatus.Failed Then Throw New Net.WebException("The transfer failed.")
        End Function

        Private Function RemoteExists() As FluentFTP.FtpRemoteExists
            Return If(OverwriteFiles, FluentFTP.FtpRemoteExists.Overwrite, FluentFTP.FtpRemoteExists.Skip)
        End Function

        Private Function LocalExists(ByVal localFile As String) As FluentFTP.FtpLocalExists
            If OverwriteFiles AndAlso OverwriteReadOnlyFiles AndAlso IO.File.Exists(localFile) Then
                IO.File.SetAttributes(localFile, IO.File.GetAttributes(localFile) And Not IO.FileAttributes.ReadOnly)
            End If
            Return If(OverwriteFiles, FluentFTP.FtpLocalExists.Overwrite, FluentFTP.FtpLocalExists.Skip)
        End Function

#End Region

#Region "Queries and server changes"

        Public Function DirectoryExists(ByVal name As String) As Boolean
            Return Run(Function(c) c.DirectoryExists(Remote(name)))
        End Function

        Public Function FileExists(ByVal name As String) As Boolean
            Return Run(Function(c) c.FileExists(Remote(name)))
        End Function

        ''' <summary>The files and folders of CurrentDirectory.</summary>
        Public Function GetDirectoryListing() As List(Of FTPFileInfo)
            Return Run(Async Function(c) (Await c.GetListing(Remote(""))).Select(Function(i) New FTPFileInfo(i)).ToList())
        End Function

        Public Function GetFileSize(ByVal name As String) As Long
            Return Run(Function(c) c.GetFileSize(Remote(name)))
        End Function

        ''' <summary>The bytes of all files below the folder.</summary>
        Public Function GetDirectorySize(ByVal name As String) As Long
            Return Run(Async Function(c) (Await c.GetListing(Remote(name), FluentFTP.FtpListOption.Recursive)) _
                           .Where(Function(i) i.Type = FluentFTP.FtpObjectType.File).Sum(Function(i) i.Size))
        End Function

        Public Function GetFileDate(ByVal name As String) As Date
            Return Run(Function(c) c.GetModifiedTime(Remote(name)))
        End Function

        ''' <summary>Sends one command and returns the server's reply, e.g. "215 UNIX Type: L8".</summary>
        Public Function SendRawFTP(ByVal command As String) As String
            Return Run(Async Function(c)
                           Dim r As FluentFTP.FtpReply = Await c.Execute(command)
                           Return r.Code & " " & r.Message
                       End Function)
        End Function

        ''' <summary>Uploads under the name, or name_1, name_2 ... when taken; returns the name used.</summary>
        Public Function UploadFileUnique(ByVal localFile As String, ByVal name As String) As String
            Dim used As String = name
            Dim n As Integer = 0
            Do While FileExists(used)
                n += 1
                used = IO.Path.GetFileNameWithoutExtension(name) & "_" & n & IO.Path.GetExtension(name)
            Loop
            Exec(Function(c) Checked(c.UploadFile(Local(localFile), Remote(used), FluentFTP.FtpRemoteExists.NoCheck, True)))
            Return used
        End Function

        Public Function CreateDirectory(ByVal name As String) As Boolean
            Return Run(Function(c) c.CreateDirectory(Remote(name)))
        End Function

        Public Function RenameDirectory(ByVal oldName As String, ByVal newName As String) As Boolean
            Exec(Function(c) c.Rename(Remote(oldName), Remote(newName)))
            Return True
        End Function

        Public Function RenameFile(ByVal oldName As String, ByVal newName As String) As Boolean
            Return RenameDirectory(oldName, newName)
        End Function

        ''' <summary>Deletes the folder with all it holds.</summary>
        Public Sub DeleteDirectory(ByVal name As String)
            Exec(Function(c) c.DeleteDirectory(Remote(name)))
        End Sub

        Public Sub DeleteFile(ByVal name As String)
            Exec(Function(c) c.DeleteFile(Remote(name)))
        End Sub

        ''' <summary>Deletes the files of CurrentDirectory (and below, when recursive) whose names match the
        ''' pattern (* and ?, any case).</summary>
        Public Sub DeleteByWildcard(ByVal pattern As String, ByVal recursive As Boolean)
            Exec(Async Function(c)
                     Dim opts As FluentFTP.FtpListOption = If(recursive, FluentFTP.FtpListOption.Recursive, FluentFTP.FtpListOption.Auto)
                     For Each i As FluentFTP.FtpListItem In Await c.GetListing(Remote(""), opts)
                         If i.Type = FluentFTP.FtpObjectType.File AndAlso LCase(i.Name) Like LCase(pattern) Then Await c.DeleteFile(i.FullName)
                     Next
                 End Function)
        End Sub

#End Region

#Region "Blocking transfers"

        Public Sub UploadFile(ByVal localFile As String, ByVal remoteFile As String)
            Exec(Function(c) Checked(c.UploadFile(Local(localFile), Remote(remoteFile), RemoteExists(), True)))
        End Sub

        Public Sub ResumeUploadFile(ByVal localFile As String, ByVal remoteFile As String)
            Exec(Function(c) Checked(c.UploadFile(Local(localFile), Remote(remoteFile), FluentFTP.FtpRemoteExists.Resume, True)))
        End Sub

        Public Sub DownloadFile(ByVal localFile As String, ByVal remoteFile As String)
            Exec(Function(c) Checked(c.DownloadFile(Local(localFile), Remote(remoteFile), LocalExists(Local(localFile)))))
        End Sub

        ''' <summary>Uploads what the local folder holds into the remote folder (made when missing).</summary>
        Public Sub UploadDirectory(ByVal localFolder As String, ByVal remoteFolder As String)
            Exec(Function(c) c.UploadDirectory(Local(localFolder), Remote(remoteFolder), FluentFTP.FtpFolderSyncMode.Update, RemoteExists()))
        End Sub

        ''' <summary>Downloads the remote folder into a folder of the same name inside localParent.</summary>
        Public Sub DownloadDirectory(ByVal localParent As String, ByVal remoteFolder As String)
            Exec(Function(c) c.DownloadDirectory(LocalTarget(localParent, remoteFolder), Remote(remoteFolder), FluentFTP.FtpFolderSyncMode.Update, LocalExists("")))
        End Sub

        Private Function LocalTarget(ByVal localParent As String, ByVal remoteFolder As String) As String
            Return IO.Path.Combine(Local(localParent), IO.Path.GetFileName(remoteFolder.TrimEnd("/"c)))
        End Function

#End Region

#Region "Asynchronous transfers"

        Public Sub UploadFileAsync(ByVal localFile As String, ByVal remoteFile As String)
            Start(False, Function(c, t) c.UploadFile(Local(localFile), Remote(remoteFile), RemoteExists(), True, FluentFTP.FtpVerify.None, Me, t))
        End Sub

        Public Sub ResumeUploadFileAsync(ByVal localFile As String, ByVal remoteFile As String)
            Start(False, Function(c, t) c.UploadFile(Local(localFile), Remote(remoteFile), FluentFTP.FtpRemoteExists.Resume, True, FluentFTP.FtpVerify.None, Me, t))
        End Sub

        Public Sub DownloadFileAsync(ByVal localFile As String, ByVal remoteFile As String)
            Start(True, Function(c, t) c.DownloadFile(Local(localFile), Remote(remoteFile), LocalExists(Local(localFile)), FluentFTP.FtpVerify.None, Me, t))
        End Sub

        Public Sub ResumeDownloadFileAsync(ByVal localFile As String, ByVal remoteFile As String)
            Start(True, Function(c, t) c.DownloadFile(Local(localFile), Remote(remoteFile), FluentFTP.FtpLocalExists.Resume, FluentFTP.FtpVerify.None, Me, t))
        End Sub

        Public Sub UploadDirectoryAsync(ByVal localFolder As String, ByVal remoteFolder As String)
            UploadFiltered(localFolder, remoteFolder, Nothing)
        End Sub

        ''' <summary>Only files whose names match the pattern (* and ?); subfolders when recursive.</summary>
        Public Sub UploadDirectoryAsync(ByVal localFolder As String, ByVal remoteFolder As String, ByVal recursive As Boolean, ByVal pattern As String)
            UploadFiltered(localFolder, remoteFolder, New Filter(recursive, Function(i) LCase(i.Name) Like LCase(pattern)))
        End Sub

        Public Sub UploadDirectoryAsync(ByVal localFolder As String, ByVal remoteFolder As String, ByVal recursive As Boolean, ByVal regex As Text.RegularExpressions.Regex)
            UploadFiltered(localFolder, remoteFolder, New Filter(recursive, Function(i) regex.IsMatch(i.Name)))
        End Sub

        ''' <summary>Only files of minBytes to maxBytes.</summary>
        Public Sub UploadDirectoryAsync(ByVal localFolder As String, ByVal remoteFolder As String, ByVal recursive As Boolean, ByVal minBytes As Long, ByVal maxBytes As Long)
            UploadFiltered(localFolder, remoteFolder, New Filter(recursive, Function(i) i.Size >= minBytes AndAlso i.Size <= maxBytes))
        End Sub

        ''' <summary>Only files changed from fromDate to toDate.</summary>
        Public Sub UploadDirectoryAsync(ByVal localFolder As String, ByVal remoteFolder As String, ByVal recursive As Boolean, ByVal fromDate As Date, ByVal toDate As Date)
            UploadFiltered(localFolder, remoteFolder, New Filter(recursive, Function(i) i.Modified >= fromDate AndAlso i.Modified <= toDate))
        End Sub

        Private Sub UploadFiltered(ByVal localFolder As String, ByVal remoteFolder As String, ByVal rule As Filter)
            Start(False, Function(c, t) c.UploadDirectory(Local(localFolder), Remote(remoteFolder), FluentFTP.FtpFolderSyncMode.Update, RemoteExists(), FluentFTP.FtpVerify.None, Rules(rule), Me, t))
        End Sub

        Public Sub DownloadDirectoryAsync(ByVal localParent As String, ByVal remoteFolder As String)
            DownloadFiltered(localParent, remoteFolder, Nothing)
        End Sub

        Public Sub DownloadDirectoryAsync(ByVal localParent As String, ByVal remoteFolder As String, ByVal recursive As Boolean, ByVal pattern As String)
            DownloadFiltered(localParent, remoteFolder, New Filter(recursive, Function(i) LCase(i.Name) Like LCase(pattern)))
        End Sub

        Public Sub DownloadDirectoryAsync(ByVal localParent As String, ByVal remoteFolder As String, ByVal recursive As Boolean, ByVal regex As Text.RegularExpressions.Regex)
            DownloadFiltered(localParent, remoteFolder, New Filter(recursive, Function(i) regex.IsMatch(i.Name)))
        End Sub

        Public Sub DownloadDirectoryAsync(ByVal localParent As String, ByVal remoteFolder As String, ByVal recursive As Boolean, ByVal minBytes As Long, ByVal maxBytes As Long)
            DownloadFiltered(localParent, remoteFolder, New Filter(recursive, Function(i) i.Size >= minBytes AndAlso i.Size <= maxBytes))
        End Sub

        Public Sub DownloadDirectoryAsync(ByVal localParent As String, ByVal remoteFolder As String, ByVal recursive As Boolean, ByVal fromDate As Date, ByVal toDate As Date)
            DownloadFiltered(localParent, remoteFolder, New Filter(recursive, Function(i) i.Modified >= fromDate AndAlso i.Modified <= toDate))
        End Sub

        Private Sub DownloadFiltered(ByVal localParent As String, ByVal remoteFolder As String, ByVal rule As Filter)
            Start(True, Function(c, t) c.DownloadDirectory(LocalTarget(localParent, remoteFolder), Remote(remoteFolder), FluentFTP.FtpFolderSyncMode.Update, LocalExists(""), FluentFTP.FtpVerify.None, Rules(rule), Me, t))
        End Sub

        ''' <summary>Downloads the files of the remote folder ("" = CurrentDirectory) and below that are missing
        ''' in the local folder or differ in size.</summary>
        Public Sub SynchronizeDownload(ByVal remoteFolder As String, ByVal localFolder As String)
            Start(True, Function(c, t)
                            Dim root As String = Remote(remoteFolder).TrimEnd("/"c)
                            Dim differs As Func(Of FluentFTP.FtpListItem, Boolean) =
                                Function(i)
                                    Dim f As New IO.FileInfo(IO.Path.Combine(Local(localFolder), Local(i.FullName.Substring(root.Length + 1))))
                                    Return Not f.Exists OrElse f.Length <> i.Size
                                End Function
                            Return c.DownloadDirectory(Local(localFolder), root & "/", FluentFTP.FtpFolderSyncMode.Update, FluentFTP.FtpLocalExists.Overwrite, FluentFTP.FtpVerify.None, Rules(New Filter(True, differs)), Me, t)
                        End Function)
        End Sub

        ''' <summary>Uploads the files of the local folder and below that are missing in the remote folder ("" =
        ''' CurrentDirectory) or differ in size.</summary>
        Public Sub SynchronizeUpload(ByVal localFolder As String, ByVal remoteFolder As String)
            Start(False, Async Function(c, t)
                             Dim root As String = Remote(remoteFolder).TrimEnd("/"c)
                             Dim sizes As New Dictionary(Of String, Long)
                             For Each i As FluentFTP.FtpListItem In Await c.GetListing(root & "/", FluentFTP.FtpListOption.Recursive, t)
                                 sizes(i.FullName) = i.Size
                             Next
                             Dim lroot As String = IO.Path.GetFullPath(Local(localFolder)).TrimEnd(IO.Path.DirectorySeparatorChar)
                             Dim differs As Func(Of FluentFTP.FtpListItem, Boolean) =
                                 Function(i)
                                     Dim r As String = root & i.FullName.Substring(lroot.Length).Replace(IO.Path.DirectorySeparatorChar, "/"c)
                                     Return Not sizes.ContainsKey(r) OrElse sizes(r) <> i.Size
                                 End Function
                             Await c.UploadDirectory(lroot, root & "/", FluentFTP.FtpFolderSyncMode.Update, FluentFTP.FtpRemoteExists.Overwrite, FluentFTP.FtpVerify.None, Rules(New Filter(True, differs)), Me, t)
                         End Function)
        End Sub

        ' Lets FluentFTP's folder transfers apply a caller's filter to files; subfolders pass when recursive.
        Private Class Filter
            Inherits FluentFTP.Rules.FtpRule
            Private ReadOnly _recursive As Boolean
            Private ReadOnly _test As Func(Of FluentFTP.FtpListItem, Boolean)

            Public Sub New(ByVal recursive As Boolean, ByVal test As Func(Of FluentFTP.FtpListItem, Boolean))
                _recursive = recursive
                _test = test
            End Sub

            Public Overrides Function IsAllowed(ByVal item As FluentFTP.FtpListItem) As Boolean
                If item.Type = FluentFTP.FtpObjectType.Directory Then Return _recursive
                Return _test(item)
            End Function
        End Class

        Private Shared Function Rules(ByVal rule As Filter) As List(Of FluentFTP.Rules.FtpRule)
            If rule Is Nothing Then Return Nothing
            Return New List(Of FluentFTP.Rules.FtpRule) From {rule}
        End Function

        ' Starts the work on a pool thread; every event goes back through the caller's context, the
        ' completion last and always.
        Private Sub Start(ByVal download As Boolean, ByVal work As Func(Of FluentFTP.AsyncFtpClient, Threading.CancellationToken, Task))
            _ctx = Threading.SynchronizationContext.Current
            Dim ctx As Threading.SynchronizationContext = _ctx
            Dim cts As New Threading.CancellationTokenSource()
            _cts = cts
            _download = download
            _IsBusy = True
            _started = Now
            _lastPost = Date.MinValue
            _eta = TimeSpan.Zero
            _KiloBytePerSecond = 0 : _KiloBytePeak = 0 : _doneBytes = 0 : _fileBytes = 0
            _file = Nothing : _CurrentFileBeingTransferred = "" : _CurrentFileBeingTransferredDestination = ""
            Dim previous As Task = _task
            _task = Task.Run(Async Function()
                                Dim c As FluentFTP.AsyncFtpClient = Nothing
                                Dim failed As Boolean = False
                                Try
                                    Await previous
                                    c = Await Client(False)
                                    Await work(c, cts.Token)
                                Catch ex As Exception
                                    ' The callers read no error; the connection is dropped so the next call starts clean.
                                    failed = True
                                End Try
                                If failed AndAlso c IsNot Nothing AndAlso c Is _client Then Drop()
                                _IsBusy = False
                                _ended = Now
                                Post(ctx, Sub() RaiseEvent TransferCompleteEvent(Me, New TransferCompletedEventArgs()))
                            End Function)
        End Sub

        Private Shared Sub Post(ByVal ctx As Threading.SynchronizationContext, ByVal action As Action)
            If ctx Is Nothing Then
                action()
            Else
                ctx.Post(Sub(state) action(), Nothing)
            End If
        End Sub

        ' FluentFTP's progress, on the transfer thread: kept for the statistics and passed on at most ten
        ' times a second (and at the end of each file).
        Private Sub Report(ByVal p As FluentFTP.FtpProgress) Implements IProgress(Of FluentFTP.FtpProgress).Report
            If p.LocalPath <> _file Then
                _doneBytes += _fileBytes
                _file = p.LocalPath
                _CurrentFileBeingTransferred = IO.Path.GetFileName(p.LocalPath)
                _CurrentFileBeingTransferredDestination = If(_download, IO.Path.GetDirectoryName(p.LocalPath), p.RemotePath.Substring(0, p.RemotePath.LastIndexOf("/"c) + 1))
            End If
            _fileBytes = p.TransferredBytes
            _KiloBytePerSecond = p.TransferSpeed / 1024
            _KiloBytePeak = Math.Max(_KiloBytePeak, _KiloBytePerSecond)
            _eta = p.ETA
            If p.Progress < 100 AndAlso (Now - _lastPost).TotalMilliseconds < 100 Then Return
            _lastPost = Now
            Dim e As New TransferProgressChangedEventArgs(If(p.Progress > 0, CLng(p.TransferredBytes * 100 / p.Progress), 0), p.TransferredBytes)
            Post(_ctx, Sub()
                           RaiseEvent FileProgressEvent(Me, e)
                           RaiseEvent OverallProgressEvent(Me, e)
                       End Sub)
        End Sub

#End Region

#Region "Statistics of the running (or last) asynchronous transfer"

        ' Set through their backing fields (_IsBusy ...) while a transfer runs.
        Public ReadOnly Property IsBusy As Boolean
        ''' <summary>The name of the file being transferred.</summary>
        Public ReadOnly Property CurrentFileBeingTransferred As String = ""
        ''' <summary>The folder the file goes to (the local folder when downloading).</summary>
        Public ReadOnly Property CurrentFileBeingTransferredDestination As String = ""
        Public ReadOnly Property KiloBytePerSecond As Double
        Public ReadOnly Property KiloBytePeak As Double

        Public ReadOnly Property TimeElapsed As TimeSpan
            Get
                Return UnderADay(If(IsBusy, Now, _ended) - _started)
            End Get
        End Property

        Public ReadOnly Property EstimatedTimeRemaining As TimeSpan
            Get
                Return UnderADay(_eta)
            End Get
        End Property

        Public ReadOnly Property KiloByteAverage As Double
            Get
                Dim s As Double = TimeElapsed.TotalSeconds
                Return If(s < 1, KiloBytePerSecond, (_doneBytes + _fileBytes) / 1024 / s)
            End Get
        End Property

        ' Whole seconds below one day: ProgressFTP shows these through CDate(ts.ToString).
        Private Shared Function UnderADay(ByVal ts As TimeSpan) As TimeSpan
            Return TimeSpan.FromSeconds(Math.Max(0, Math.Min(86399, Math.Floor(ts.TotalSeconds))))
        End Function

#End Region

    End Class

End Namespace
