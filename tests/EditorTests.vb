''' <summary>The HTML editor stand-in in the template editor, and an order's e-mail printed page by page.</summary>
Public Class EditorTests

    <Fact>
    Public Sub TheTemplateIsEditedWithTheEditMenuAndSaved()
        Dim vFolder As String = NewAppFolder()
        ' The template file the Edit button opens is written before the main window opens, so the
        ' editor loads this text.
        Dim vModel As String = Path.Combine(vFolder, "Source", "Model.html")
        File.WriteAllText(vModel, "<p>Shop</p>")
        Dim vMain As MDIMain = OpenMain()
        Dim vShown As String = ""
        OnUi(Sub()
                 vMain.TemplatesToolStripMenuItem.PerformClick()
                 Forms.Templates.ButtonEdit.PerformClick()
                 Dim vEditor = Forms.TemplateEditor.AxHTMLed1
                 ' Read before any edit, so the first assertion shows the editor received the
                 ' file's text unchanged.
                 vShown = vEditor.DocumentHTML
                 vEditor.Focus()
                 ' The user's selections, made in the editor's text.
                 Dim vText As TextBox = vEditor.Controls(0)
                 ' "Shop" is cut and pasted in front; "<p>" is copied and pasted at the end.
                 vText.Select(3, 4)
                 ' Cutting characters 3 to 6 of "<p>Shop</p>" leaves "<p></p>". Pasting at 0 gives
                 ' "Shop<p></p>", whose characters 4 to 6 are the "<p>" copied next and pasted
                 ' after the last of its 11 characters.
                 vMain.CutToolStripMenuItem.PerformClick()
                 vText.Select(0, 0)
                 vMain.PasteToolStripMenuItem.PerformClick()
                 vText.Select(4, 3)
                 vMain.CopyToolStripMenuItem.PerformClick()
                 vText.Select(vText.TextLength, 0)
                 vMain.PasteToolStripMenuItem.PerformClick()
                 ' OK writes the edited text back to Model.html, which the last assertion reads.
                 Forms.TemplateEditor.ButtonOK.PerformClick()
             End Sub)
        Assert.Equal("<p>Shop</p>", vShown)
        Assert.Equal("Shop<p></p><p>", File.ReadAllText(vModel))
    End Sub

    <Fact>
    Public Sub AnOrdersEmailIsPrintedPageByPage()
        NewAppFolder()
        Dim vEmail As String = String.Join(vbCrLf, Enumerable.Range(1, 150).Select(Function(i) "Line " & i & " of the order e-mail"))
        ' The e-mail text goes into the SQL literal as it is; its 150 CRLF-joined lines hold no
        ' quote.
        Query("INSERT INTO Orders (ID, [Order Number], [Name Billing], [Email Order]) VALUES (1, 1001, 'Ann Smith', '" & vEmail & "')")
        Dim vMain As MDIMain = OpenMain()
        Dim vMore As New List(Of Boolean)
        OnUi(Sub()
                 vMain.RestoreToolStripMenuItem.PerformClick()
                 Dim vDocument = Forms.Orders.PrintDocument1
                 Dim vFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
                 ' OnBeginPrint is protected, so reflection raises BeginPrint as a print job would
                 ' before its first page, with no printer involved.
                 GetType(Drawing.Printing.PrintDocument).GetMethod("OnBeginPrint", vFlags).Invoke(vDocument, {New Drawing.Printing.PrintEventArgs()})
                 ' The loop ends when a page reports no more pages, or after 20 pages so a
                 ' document that keeps asking for another cannot loop forever; a count of 20 then
                 ' fails the range check.
                 Do
                     Using vPage As New Drawing.Bitmap(850, 1100), vGraphics As Drawing.Graphics = Drawing.Graphics.FromImage(vPage)
                         ' Margin bounds of 650 by 900 at (100, 100) inside an 850 by 1100 page;
                         ' the page draws onto the bitmap's Graphics.
                         Dim vArgs As New Drawing.Printing.PrintPageEventArgs(vGraphics, New Drawing.Rectangle(100, 100, 650, 900), New Drawing.Rectangle(0, 0, 850, 1100), Nothing)
                         GetType(Drawing.Printing.PrintDocument).GetMethod("OnPrintPage", vFlags).Invoke(vDocument, {vArgs})
                         vMore.Add(vArgs.HasMorePages)
                     End Using
                 Loop While vMore.Last() AndAlso vMore.Count < 20
             End Sub)
        ' 150 lines take more than one page of 900 pixels; every page but the last asks for another.
        Assert.InRange(vMore.Count, 2, 19)
        Assert.Equal(Enumerable.Repeat(True, vMore.Count - 1).Concat({False}), vMore)
    End Sub

End Class
