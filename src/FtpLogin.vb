''' <summary>
''' Loads the General table and the stored proxy host, user and password into the form. Save writes
''' the trimmed proxy values to the per-user settings, then commits the bound General edits through
''' the table adapter manager. It refreshes the Inventory form's General table when that form is
''' visible, plays a sound and closes.
''' </summary>
Public Class FtpLogin

    Private Sub GeneralBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralBindingNavigatorSaveItem.Click
        ' Called through Me, this runs the shadowed Validate below, so the box values reach the
        ' data before EndEdit.
        Me.Validate()
        Me.GeneralBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DemoStore6DataSet)
        ' Inventory holds its own dataset, so it only sees the saved rows after a refill.
        If Inventory.Visible = True Then
            Inventory.GeneralTableAdapter.Fill(Inventory.DemoStore6DataSet.General)
        End If
    End Sub

    Private Sub FtpLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Product.BindCheckStates(Me)
        Me.GeneralTableAdapter.Fill(Me.DemoStore6DataSet.General)
        ' A missing setting yields an empty box.
        Me.txtProxyHost.Text = GetSetting(My.Application.Info.Title, "Settings", "ProxyHost", "")
        Me.txtProxyUser.Text = GetSetting(My.Application.Info.Title, "Settings", "ProxyUser", "")
        Me.txtProxyPass.Text = GetSetting(My.Application.Info.Title, "Settings", "ProxyPass", "")
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        SaveSetting(My.Application.Info.Title, "Settings", "ProxyHost", Trim(Me.txtProxyHost.Text))
        SaveSetting(My.Application.Info.Title, "Settings", "ProxyUser", Trim(Me.txtProxyUser.Text))
        SaveSetting(My.Application.Info.Title, "Settings", "ProxyPass", Trim(Me.txtProxyPass.Text))
        ' The settings are stored before the database update runs.
        Me.GeneralBindingNavigatorSaveItem_Click(sender, e)
        Sound.PlayWaveFile(ModuleSCS.vAppPath & "\Sounds\Save.wav")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing, so the boxes are written as .NET's
    ''' Validate and EndEdit would (see Product.WriteBoundValues).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Product.WriteBoundValues(Me)
        Return True
    End Function
End Class
