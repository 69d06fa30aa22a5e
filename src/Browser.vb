''' <summary>
''' The program's web browser window (an MDI child): callers put a URL in ComboBoxAddress and
''' call Go.
''' </summary>
Public Class Browser

    Public Sub Go()
        If Trim(ComboBoxAddress.Text) = "" Then Exit Sub
        WebBrowser1.Navigate(Trim(ComboBoxAddress.Text))
    End Sub

    Private Sub ComboBoxAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxAddress.KeyDown
        If e.KeyCode = Keys.Enter Then Go()
    End Sub

End Class
