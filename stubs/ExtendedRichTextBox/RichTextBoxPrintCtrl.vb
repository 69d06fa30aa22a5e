' Stand-in for ExtendedRichTextBox.RichTextBoxPrintCtrl (a RichTextBox that prints itself page by page through
' the Win32 EM_FORMATRANGE message, which Mono lacks). Print lays out the plain text in the control's font
' with GDI+ instead; Orders prints the order e-mail with it.
Namespace Global.ExtendedRichTextBox

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>Draws the characters from charFrom up to charTo that fit in the page's margins and returns
        ''' the index of the first one that did not fit (charTo when all did).</summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Integer
            If charTo <= charFrom Then Return charTo
            Dim part As String = Text.Substring(charFrom, charTo - charFrom)
            Dim fitted, lines As Integer
            Using fmt As New StringFormat(StringFormatFlags.LineLimit)
                e.Graphics.MeasureString(part, Font, New SizeF(e.MarginBounds.Width, e.MarginBounds.Height), fmt, fitted, lines)
                fitted = Math.Max(1, fitted) ' at least one character per page, so printing always ends
                Using brush As New SolidBrush(ForeColor)
                    e.Graphics.DrawString(part.Substring(0, fitted), Font, brush, e.MarginBounds, fmt)
                End Using
            End Using
            Return charFrom + fitted
        End Function
    End Class

End Namespace
