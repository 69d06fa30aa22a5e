''' <summary>FTP: the upload window, the login settings, the inventory upload and the online update, against a local FTP server.</summary>
Public Class FtpTests
    Implements IClassFixture(Of FtpTests.Server)

    ''' <summary>Debian's pyftpdlib on 127.0.0.1, on a free port and on port 21 (the port Inventory fixes), serving a temp folder to "shop"/"secret".</summary>
    Public Class Server
        Implements IDisposable
        Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "valvofen-ftp", Guid.NewGuid().ToString("N"))
        Public ReadOnly Port As Integer
        Private ReadOnly vProcess As Process

        Public Sub New()
            Directory.CreateDirectory(Root)
            Dim vFree As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            vFree.Start()
            Port = CType(vFree.LocalEndpoint, Net.IPEndPoint).Port
            vFree.Stop()
            Dim vScript As String = Root & ".py"
            ' The server ends with the test run: when its input closes.
            File.WriteAllLines(vScript, {"import sys, os, logging, threading",
                "from pyftpdlib.authorizers import DummyAuthorizer", "from pyftpdlib.handlers import FTPHandler", "from pyftpdlib.servers import FTPServer",
                "logging.basicConfig(level=logging.ERROR)",
                "a = DummyAuthorizer()", "a.add_user('shop', 'secret', sys.argv[1], perm='elradfmwMT')", "FTPHandler.authorizer = a", "FTPHandler.auth_failed_timeout = 0",
                "s = FTPServer(('127.0.0.1', int(sys.argv[2])), FTPHandler)",
                "try:", "    FTPServer(('127.0.0.1', 21), FTPHandler)", "except OSError:", "    pass",
                "threading.Thread(target=lambda: (sys.stdin.read(), os._exit(0)), daemon=True).start()",
                "s.serve_forever()"})
            vProcess = Process.Start(New ProcessStartInfo("/usr/bin/python3", vScript & " " & Root & " " & Port) With {.UseShellExecute = False, .RedirectStandardInput = True})
            For i As Integer = 1 To 100
                Try
                    Using vClient As New Net.Sockets.TcpClient("127.0.0.1", Port)
                    End Using
                    Exit For
                Catch ex As Net.Sockets.SocketException
                    Thread.Sleep(100)
                End Try
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            vProcess.StandardInput.Close()
            vProcess.WaitForExit()
        End Sub
    End Class

    Private ReadOnly vServer As Server

    Public Sub New(ByVal vFixture As Server)
        vServer = vFixture
        For Each vEntry As String In Directory.GetFileSystemEntries(vServer.Root)
            If Directory.Exists(vEntry) Then Directory.Delete(vEntry, True) Else File.Delete(vEntry)
        Next
    End Sub

    ''' <summary>A control of a form by its name (the FTP window keeps its controls private).</summary>
    Private Shared Function Ctl(ByVal vForm As Form, ByVal vName As String) As Object
        Return vForm.Controls.Find(vName, True)(0)
    End Function

    ''' <summary>A new program folder and the main window shown; the login is saved in FtpLogin as Inventory opens it for a shop without one.</summary>
    Private Function NewSite(ByVal vPassword As String) As String
        Dim vFolder As String = NewAppFolder()
        Query("UPDATE General SET EnableInventory = 1, DomainName = 'http://127.0.0.1:9/'")
        Dim vMain As MDIMain = OpenMain()
        OnUi(Sub()
                 vMain.InventoryControlToolStripMenuItem.PerformClick()
                 Forms.Inventory.ButtonUpload.PerformClick()
                 Dim vLogin As FtpLogin = Forms.FtpLogin
                 vLogin.SiteFTPTextBox.Text = "127.0.0.1"
                 vLogin.UserFTPTextBox.Text = "shop"
                 vLogin.PasswordTextBox.Text = vPassword
                 vLogin.ButtonSave.PerformClick()
                 Forms.Inventory.Close()
             End Sub)
        Assert.Equal("Your ""Password"" or ""Username"" is not correct." & vbNewLine & "Fix the problem then try again.", Messages.Last())
        Assert.Equal("127.0.0.1 shop " & vPassword, String.Join(" ", Query("SELECT SiteFTP, UserFTP, Password FROM General").Rows(0).ItemArray))
        ' Off again: Create with inventory on stops at an order form that names no gateway ("Local-5", reported).
        Query("UPDATE General SET EnableInventory = 0")
        Messages.Clear()
        Return vFolder
    End Function

    ''' <summary>Opens the FTP window with the toolbar's button 23 and connects with its Connect button (the test server's port typed in the window).</summary>
    Private Function Connect() As FTPForm
        Dim vForm As FTPForm = Nothing
        OnUi(Sub()
                 VALVOFEN.My.MyProject.Forms.MDIMain._Toolbar1_Button23.PerformClick()
                 vForm = Forms.FTPForm
                 Ctl(vForm, "txtPort").Text = vServer.Port.ToString()
                 Ctl(vForm, "btnConnect").PerformClick()
             End Sub)
        Return vForm
    End Function

    ''' <summary>Builds the site with Tools > Create Shopping Cart, choosing what to do after creating it.</summary>
    Private Shared Sub CreateSite(ByVal vAfter As String)
        OnUi(Sub()
                 VALVOFEN.My.MyProject.Forms.MDIMain.CreatingShoppingCartToolStripMenuItem.PerformClick()
                 Ctl(Forms.Create, vAfter).Checked = True
                 Forms.Create.ButtonStart.PerformClick()
             End Sub)
    End Sub

    Private Shared Function Names(ByVal vList As Object) As String
        Return String.Join(",", CType(vList, ListView).Items.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(t) t, StringComparer.Ordinal))
    End Function

    ''' <summary>The files under a folder, as paths relative to it.</summary>
    Private Shared Function Tree(ByVal vRoot As String) As String()
        Return Directory.GetFiles(vRoot, "*", SearchOption.AllDirectories).Select(Function(f) f.Substring(vRoot.Length)).OrderBy(Function(f) f, StringComparer.Ordinal).ToArray()
    End Function

    <Fact>
    Public Sub CreateConnectsWithTheSavedLoginAndUploadsTheWholeSite()
        Dim vFolder As String = NewSite("secret")
        Directory.CreateDirectory(Path.Combine(vFolder, "Out", "images"))
        File.WriteAllBytes(Path.Combine(vFolder, "Out", "images", "logo.gif"), New Byte(999) {})
        ' The FTP window is not open: Create opens it and connects, on its port 21.
        CreateSite("UploadAllRadioButton")
        Assert.Equal({"*** FTP program has transferred all your files. ***"}, Messages.ToArray())
        Dim vOut As String = Path.Combine(vFolder, "Out")
        Assert.Contains("/images/logo.gif", Tree(vOut))
        Assert.Contains("/index.html", Tree(vOut))
        Assert.Equal(Tree(vOut), Tree(vServer.Root))
        Assert.Equal(File.ReadAllText(Path.Combine(vOut, "index.html")), File.ReadAllText(Path.Combine(vServer.Root, "index.html")))
        OnUi(Sub() Assert.Contains(",images,index.html,", Names(Ctl(Forms.FTPForm, "listRemote"))))
    End Sub

    <Fact>
    Public Sub CreateUploadsOnlyTheChangedFiles()
        Dim vFolder As String = NewSite("secret")
        CreateSite("DoNothigRadioButton")
        Dim vOut As String = Path.Combine(vFolder, "Out")
        ' Same name and size as the site's index.html: left as it is; the sitemap's other size: replaced.
        File.WriteAllBytes(Path.Combine(vServer.Root, "index.html"), Enumerable.Repeat(CByte(65), File.ReadAllBytes(Path.Combine(vOut, "index.html")).Length).ToArray())
        File.WriteAllText(Path.Combine(vServer.Root, "sitemap.xml"), "old")
        Connect()
        CreateSite("UploadNewRadioButton")
        Assert.Equal({"*** FTP program has transferred all your files. ***"}, Messages.ToArray())
        Assert.True(File.ReadAllBytes(Path.Combine(vServer.Root, "index.html")).All(Function(b) b = 65))
        Assert.Equal(File.ReadAllText(Path.Combine(vOut, "sitemap.xml")), File.ReadAllText(Path.Combine(vServer.Root, "sitemap.xml")))
        Assert.Equal(Tree(vOut), Tree(vServer.Root))
    End Sub

    ''' <summary>Ends a label edit of a list item as the list view does when the user has typed the new name.</summary>
    Private Shared Sub EditLabel(ByVal vList As ListView, ByVal vItem As ListViewItem, ByVal vLabel As String)
        GetType(ListView).GetMethod("OnAfterLabelEdit", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(vList, {New LabelEditEventArgs(vItem.Index, vLabel)})
    End Sub

    Private Shared Sub SelectOnly(ByVal vList As ListView, ByVal ParamArray vNames() As String)
        For Each vItem As ListViewItem In vList.Items
            vItem.Selected = vNames.Contains(vItem.Text)
        Next
    End Sub

    <Fact>
    Public Sub RemoteFilesAreDownloadedCreatedRenamedAndDeleted()
        Dim vFolder As String = NewSite("secret")
        File.WriteAllText(Path.Combine(vServer.Root, "page.html"), "remote page")
        Directory.CreateDirectory(Path.Combine(vServer.Root, "docs"))
        File.WriteAllText(Path.Combine(vServer.Root, "docs", "a.txt"), "remote a")
        Dim vForm As FTPForm = Connect()
        OnUi(Sub()
                 Dim vList As ListView = Ctl(vForm, "listRemote")
                 ' A size filter that is no number is reported, and the download runs once the filter is off.
                 SelectOnly(vList, "docs")
                 Ctl(vForm, "optSize").Checked = True
                 Ctl(vForm, "txtFilter").Text = "ten"
                 Ctl(vForm, "btnDownload").PerformClick()
                 Ctl(vForm, "optNormal").Checked = True
                 SelectOnly(vList, "page.html", "docs")
                 Ctl(vForm, "btnDownload").PerformClick()
                 Ctl(vForm, "btnRemoteNewFolder").PerformClick()
                 EditLabel(vList, vList.Items(vList.Items.Count - 1), "made")
                 SelectOnly(vList, "made")
                 Ctl(vForm, "btnRemoteRename").PerformClick()
                 EditLabel(vList, vList.SelectedItems(0), "renamed")
                 SelectOnly(vList, "page.html")
                 Ctl(vForm, "btnRemoteRename").PerformClick()
                 EditLabel(vList, vList.SelectedItems(0), "home.html")
                 Assert.Equal("..,docs,home.html,renamed", Names(vList))
                 Assert.True(Directory.Exists(Path.Combine(vServer.Root, "renamed")))
                 SelectOnly(vList, "renamed", "home.html")
                 Ctl(vForm, "btnRemoteDelete").PerformClick()
                 Ctl(vForm, "btnCustomCmd").PerformClick()
             End Sub)
        Assert.Equal("remote page", File.ReadAllText(Path.Combine(vFolder, "Out", "page.html")))
        Assert.Equal("remote a", File.ReadAllText(Path.Combine(vFolder, "Out", "docs", "a.txt")))
        Assert.Equal({"docs"}, Directory.GetFileSystemEntries(vServer.Root).Select(Function(f) Path.GetFileName(f)).ToArray())
        Assert.Equal({"Input string was not in a correct format. - 13", "You have selected a total of 2 file(s)." & vbCrLf & " Are you sure you want to delete all files?",
                      "*** FTP program has deleted all your files selected. ***", "215 UNIX Type: L8"}, Messages.ToArray())
        ' A local folder gone since the list was read is reported when it is deleted.
        Directory.Delete(Path.Combine(vFolder, "Out", "docs"), True)
        OnUi(Sub()
                 SelectOnly(Ctl(vForm, "listLocal"), "docs")
                 Ctl(vForm, "btnLocalDelete").PerformClick()
             End Sub)
        Assert.Contains("docs", Messages.Last())
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsReportedAndLeavesTheWindowDisconnected()
        NewSite("wrong")
        Dim vForm As FTPForm = Connect()
        Assert.Equal({"FTP cannot connect to the internet"}, Messages.ToArray())
        OnUi(Sub() Assert.True(Ctl(vForm, "groupLogin").Enabled))
    End Sub

    <Fact>
    Public Sub InventoryUploadAsksForTheLoginThenSendsInvData()
        Dim vFolder As String = NewSite("wrong")
        Query("UPDATE General SET EnableInventory = 1")
        Query("INSERT INTO Products (ID, Name, Inventory) VALUES (1, 'Hammer', 5), (2, 'Saw', 0)")
        OnUi(Sub()
                 VALVOFEN.My.MyProject.Forms.MDIMain.InventoryControlToolStripMenuItem.PerformClick()
                 Forms.Inventory.ButtonUpload.PerformClick()
                 ' The refused login opens FtpLogin; saving there refreshes Inventory's login.
                 Forms.FtpLogin.PasswordTextBox.Text = "secret"
                 Forms.FtpLogin.ButtonSave.PerformClick()
                 Forms.Inventory.ButtonUpload.PerformClick()
             End Sub)
        Assert.Equal("Your ""Password"" or ""Username"" is not correct." & vbNewLine & "Fix the problem then try again.", Messages(1))
        Assert.Equal("Website inventory has been updated successfully.", Messages.Last())
        Assert.StartsWith("Inv1=5; Inv2=0", File.ReadAllText(Path.Combine(vServer.Root, "InvData.txt")))
        Assert.Equal(File.ReadAllText(Path.Combine(vFolder, "InvData.txt")), File.ReadAllText(Path.Combine(vServer.Root, "InvData.txt")))
    End Sub

    ''' <summary>The site as Create writes it (its database backup and logo) stands on the server; Restore Data and Restore Images bring them back.</summary>
    <Fact>
    Public Sub RestoreDataAndImagesBringBackTheSitesDatabaseAndPictures()
        Dim vFolder As String = NewSite("secret")
        File.WriteAllBytes(Path.Combine(vFolder, "Images", "logo.gif"), New Byte(999) {})
        Query("UPDATE General SET LogoImage = 'logo.gif'")
        Query("INSERT INTO Products (ID, Name) VALUES (1, 'Hammer')")
        OnUi(Sub()
                 VALVOFEN.My.MyProject.Forms.MDIMain.CreatingShoppingCartToolStripMenuItem.PerformClick()
                 Forms.Create.DoNothigRadioButton.Checked = True
                 Forms.Create.ButtonStart.PerformClick()
             End Sub)
        For Each vFile As String In {"backdata.bak", "logo.gif"}
            File.Copy(Path.Combine(vFolder, "Out", vFile), Path.Combine(vServer.Root, vFile))
        Next
        Query("DELETE FROM Products")
        File.Delete(Path.Combine(vFolder, "Images", "logo.gif"))
        Dim vForm As FTPForm = Connect()
        OnUi(Sub()
                 Ctl(vForm, "btnRestoreData").PerformClick()
                 Ctl(vForm, "btnRestoreImages").PerformClick()
             End Sub)
        Assert.Equal("Hammer", Query("SELECT Name FROM Products").Rows(0)(0))
        Assert.Equal(1000, New FileInfo(Path.Combine(vFolder, "Images", "logo.gif")).Length)
        Assert.False(File.Exists(Path.Combine(vFolder, "Data", "backdata.bak")))
    End Sub

    ''' <summary>The update check names its own server, so it is not run here: the download it offers runs
    ''' with the window's FTP object pointed at the test server.</summary>
    <Fact>
    Public Sub OnlineUpdateDownloadsTheNewSetup()
        Dim vFolder As String = NewAppFolder()
        Directory.CreateDirectory(Path.Combine(vFolder, "Update"))
        File.WriteAllBytes(Path.Combine(vServer.Root, "ScSp6.exe"), Enumerable.Range(0, 300000).Select(Function(i) CByte(i Mod 251)).ToArray())
        Dim vMain As MDIMain = OpenMain()
        Dim vUpdate As OnLineUpdate = Nothing
        OnUi(Sub()
                 vMain.OnlineUpdateToolStripMenuItem.PerformClick()
                 vUpdate = Forms.OnLineUpdate
                 Dim vFtp As Object = GetType(OnLineUpdate).GetField("_ftp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(vUpdate)
                 vFtp.HostAddress = "127.0.0.1"
                 vFtp.Port = vServer.Port
                 vFtp.UserName = "shop"
                 vFtp.Password = "secret"
                 ' As the check leaves it when the server holds a newer date.
                 vUpdate.InstallButton.Text = "Download"
                 vUpdate.InstallButton.Enabled = True
                 vUpdate.InstallButton.PerformClick()
             End Sub)
        Assert.Equal(File.ReadAllBytes(Path.Combine(vServer.Root, "ScSp6.exe")), File.ReadAllBytes(Path.Combine(vFolder, "Update", "ScSp6.exe")))
        Assert.Equal("Download Completed", vUpdate.lblStatus.Text)
        Assert.Equal("Install", vUpdate.InstallButton.Text)
        Assert.Empty(Messages)
    End Sub

End Class
