' Clicking PictureBox3 shows the Browser form inside MDIMain, raises it, puts a fixed address in
' its box and calls Go.
Imports System
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class GeneralInformation

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Browser.MdiParent = MDIMain
        Browser.Show()
        Browser.BringToFront()
        Browser.ComboBoxAddress.Text = "http://www.usps.com"
        Browser.Go()
    End Sub

End Class
