''' <summary>The main window's own menu jobs: Exit, the toolbar, the Window menu, and the addresses it opens in Browser.</summary>
Public Class MainWindowTests

    <Fact>
    Public Sub ExitClosesTheMainWindowAndItsChildren()
        NewAppFolder()
        Dim vMain As MDIMain = OpenMain()
        Dim vOpen As Integer = -1
        ' A child window is opened before Exit, so the count afterwards shows that Exit takes the
        ' children down along with the main window. The count is read inside the same UI block,
        ' right after the click.
        OnUi(Sub()
                 vMain.RestoreToolStripMenuItem.PerformClick()
                 vMain.ExitToolStripMenuItem.PerformClick()
                 vOpen = Application.OpenForms.Count
             End Sub)
        ' The program's shutdown mode is AfterMainFormCloses: the closed main window ends it.
        Assert.True(vMain.IsDisposed)
        Assert.Equal(0, vOpen)
    End Sub

    <Fact>
    Public Sub ToolbarIsHiddenAndShownFromTheViewMenu()
        NewAppFolder()
        Dim vMain As MDIMain = OpenMain()
        Dim vSeen As New List(Of Boolean)
        OnUi(Sub()
                 ' The first click hides the toolbar, so it starts out shown. The second click
                 ' brings it back, which gives False and then True.
                 vMain.ToolBarToolStripMenuItem.PerformClick()
                 vSeen.Add(vMain.Toolbar1.Visible)
                 vMain.ToolBarToolStripMenuItem.PerformClick()
                 vSeen.Add(vMain.Toolbar1.Visible)
             End Sub)
        Assert.Equal({False, True}, vSeen.ToArray())
    End Sub

    <Fact>
    Public Sub WindowMenuCascadesTilesAndClosesTheChildren()
        NewAppFolder()
        Dim vMain As MDIMain = OpenMain()
        Dim vLayouts As New List(Of String)
        OnUi(Sub()
                 vMain.RestoreToolStripMenuItem.PerformClick()
                 vMain.WebSitePageManagerToolStripMenuItem.PerformClick()
                 Dim vOne As Form = Forms.Orders, vTwo As Form = Forms.SitePages
                 ' Each layout is recorded as whether the second child's Left and Top differ from
                 ' the first child's. Only the windows' positions relative to each other are
                 ' checked, not their sizes.
                 For Each vItem As ToolStripMenuItem In {vMain.TileVerticalToolStripMenuItem, vMain.TileHorizontalToolStripMenuItem, vMain.CascadeToolStripMenuItem}
                     vItem.PerformClick()
                     vLayouts.Add((vTwo.Left <> vOne.Left) & "," & (vTwo.Top <> vOne.Top))
                 Next
                 vMain.CloseAllToolStripMenuItem.PerformClick()
                 ' Close All is judged by the child count and by the first child being disposed,
                 ' not merely hidden.
                 vLayouts.Add(vMain.MdiChildren.Length & "," & vOne.IsDisposed)
             End Sub)
        ' Vertical tiles stand side by side, horizontal ones one above the other; cascade steps the windows right and down.
        Assert.Equal({"True,False", "False,True", "True,True", "0,True"}, vLayouts.ToArray())
    End Sub

    <Fact>
    Public Sub BrowserOpensAtTheShopTheSearchTheVendorAndRemoteSupport()
        NewAppFolder()
        Dim vMain As MDIMain = OpenMain()
        ' The shop's domain is set so that the first menu item has a known address to open.
        Query("UPDATE General SET DomainName = 'http://127.0.0.1/shop/'")
        Dim vAddresses As New List(Of String)
        OnUi(Sub()
                 For Each vItem As ToolStripMenuItem In {vMain.InternetWebSiteToolStripMenuItem, vMain.SearchToolStripMenuItem, vMain.GoToSCSWebToolStripMenuItem, vMain.RemoteSupporteToolStripMenuItem}
                     ' Closing a shown Browser disposes it, so the next read of the default
                     ' instance from Forms yields a new one. Each menu item is therefore checked
                     ' on a fresh window.
                     Forms.Browser.Close()
                     vItem.PerformClick()
                     ' An address counts only if Browser is visible as a child of this main
                     ' window. Otherwise the list gets "not shown" and the comparison fails on
                     ' that item.
                     vAddresses.Add(If(Forms.Browser.Visible AndAlso Forms.Browser.MdiParent Is vMain, Forms.Browser.ComboBoxAddress.Text, "not shown"))
                 Next
             End Sub)
        Assert.Equal({"http://127.0.0.1/shop/", "http://www.google.com/", "http://www.vendor.example/", "http://www.remote-support.example/remote.exe"}, vAddresses.ToArray())
        Assert.Empty(Messages)
    End Sub

End Class
