' Clicking PictureBox4 opens a fixed carrier address in the shared Browser window. Resting the
' pointer on any of the three carrier logos turns the form's pointer into a hand, and leaving the
' logo restores it.
Imports System
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class GeneralInformation

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Browser is made a child of MDIMain and shown and raised before the address is written
        ' and Go is called. The UPS and USPS logo handlers repeat these same steps.
        Browser.MdiParent = MDIMain
        Browser.Show()
        Browser.BringToFront()
        Browser.ComboBoxAddress.Text = "http://www.fedex.com/"
        Browser.Go()
    End Sub

    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseHover
        ' Me.Cursor sets the pointer for the whole form, not only the picture box. MouseHover
        ' fires only after the pointer has rested, so the hand shows after a short delay.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

End Class
