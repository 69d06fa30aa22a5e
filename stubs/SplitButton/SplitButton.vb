' Stand-in for wyDay.Controls.SplitButton (a button with a drop-down part), used by SitePages: a Button
' whose right part, marked with an arrow, opens SplitMenuStrip below it.
Namespace Global.wyDay.Controls

    Public Class SplitButton
        Inherits Button

        Private Const SplitWidth As Integer = 18

        Private _onSplit As Boolean ' a press on the right part opens the menu and is no Click

        Public Property SplitMenuStrip As ContextMenuStrip

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            _onSplit = SplitMenuStrip IsNot Nothing AndAlso e.Button = MouseButtons.Left AndAlso e.X >= Width - SplitWidth
            If _onSplit Then
                SplitMenuStrip.Show(Me, New Point(0, Height))
            Else
                MyBase.OnMouseDown(e)
            End If
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If Not _onSplit Then MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If SplitMenuStrip Is Nothing Then Return
            Dim x As Integer = Width - SplitWidth
            e.Graphics.DrawLine(SystemPens.ControlDark, x, 4, x, Height - 5)
            Dim cx As Integer = x + SplitWidth \ 2
            Dim cy As Integer = Height \ 2
            e.Graphics.FillPolygon(SystemBrushes.ControlText, New Point() {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
        End Sub
    End Class

End Namespace
