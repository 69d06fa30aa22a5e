Imports System
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class GeneralInformation

    ''' <summary>
    ''' Detail view: column 1 fixed at 200 wide, columns 2 to 6 shown, 7 to 9 hidden; column 0 is
    ''' left as it is. Buttons 6 to 9 open the same view.
    ''' </summary>
    Private Sub LocationsButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton5.Click
        ' Setting MdiParent before Show opens the form as a child window inside MDIMain.
        Locations.MdiParent = MDIMain
        Locations.Show()
        ' BringToFront raises the form above the other MDI children, so a repeated click also
        ' brings it forward when it is already open.
        Locations.BringToFront()
        ' Columns are set after Show, so the form's first Load runs before them. The grid needs at
        ' least ten columns; a missing index throws.
        Locations.LocationsDataGridView.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        ' The width of 200 holds only because AutoSizeMode was set to None just above; in Fill
        ' mode the grid computes the column's width itself.
        Locations.LocationsDataGridView.Columns(1).Width = 200
        ' Columns 2 to 9 are all written on each click because the grid keeps whatever the last
        ' button set; for example, after the name-only view hid 2 to 6, these lines show them
        ' again.
        Locations.LocationsDataGridView.Columns(2).Visible = True
        Locations.LocationsDataGridView.Columns(3).Visible = True
        Locations.LocationsDataGridView.Columns(4).Visible = True
        Locations.LocationsDataGridView.Columns(5).Visible = True
        Locations.LocationsDataGridView.Columns(6).Visible = True
        Locations.LocationsDataGridView.Columns(7).Visible = False
        Locations.LocationsDataGridView.Columns(8).Visible = False
        Locations.LocationsDataGridView.Columns(9).Visible = False
    End Sub

    ''' <summary>
    ''' Passes on the same sender and e, which LocationsButton5_Click never reads, so every detail
    ''' button gives the same result.
    ''' </summary>
    Private Sub LocationsButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton6.Click
        LocationsButton5_Click(sender, e)
    End Sub

    Private Sub LocationsButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton7.Click
        LocationsButton5_Click(sender, e)
    End Sub

    Private Sub LocationsButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton8.Click
        LocationsButton5_Click(sender, e)
    End Sub

    Private Sub LocationsButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton9.Click
        LocationsButton5_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Name-only view: column 1 fills the grid width and columns 2 to 9 are hidden. Buttons 2, 3, 4
    ''' and 10 open the same view.
    ''' </summary>
    Private Sub LocationsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton1.Click
        Locations.MdiParent = MDIMain
        Locations.Show()
        Locations.BringToFront()
        ' Fill stretches column 1 across the width left once 2 to 9 are hidden, overriding the 200
        ' from the detail view, which switches back to None before setting its width.
        Locations.LocationsDataGridView.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ' As in the detail view, column 0 is not touched, so it keeps whatever visibility the grid
        ' already had.
        Locations.LocationsDataGridView.Columns(2).Visible = False
        Locations.LocationsDataGridView.Columns(3).Visible = False
        Locations.LocationsDataGridView.Columns(4).Visible = False
        Locations.LocationsDataGridView.Columns(5).Visible = False
        Locations.LocationsDataGridView.Columns(6).Visible = False
        Locations.LocationsDataGridView.Columns(7).Visible = False
        Locations.LocationsDataGridView.Columns(8).Visible = False
        Locations.LocationsDataGridView.Columns(9).Visible = False
    End Sub

    ''' <summary>
    ''' Like buttons 3, 4 and 10, this forwards to LocationsButton1_Click, which ignores sender and
    ''' e.
    ''' </summary>
    Private Sub LocationsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton2.Click
        LocationsButton1_Click(sender, e)
    End Sub

    Private Sub LocationsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton3.Click
        LocationsButton1_Click(sender, e)
    End Sub

    Private Sub LocationsButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton4.Click
        LocationsButton1_Click(sender, e)
    End Sub

    Private Sub LocationsButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsButton10.Click
        LocationsButton1_Click(sender, e)
    End Sub

End Class
