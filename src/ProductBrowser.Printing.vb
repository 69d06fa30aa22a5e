' Prints the category tree view by copying its pixels into a bitmap, and prints the picture box
' image, each through a print preview with its own PrintDocument whose PrintPage handler draws at
' the page's top-left corner. The tree capture fills the shared Print_Image field, which
' PrintDocument1's handler later draws. Product rows go through PrintDataGridView, and saving
' calls GoSave and then plays a sound.
Imports rmpUtilities
Imports rmpCommands
Imports rmpConstants.DateFormat

Partial Public Class ProductBrowser
    Inherits System.Windows.Forms.Form

    Private Sub PrintCategoriesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCategoriesButton.Click
        ButtonAddC.Visible = False
        ButtonEditC.Visible = False
        ButtonDeleteC.Visible = False
        ' Lets pending repaints run, so the hidden buttons are gone before the pixels are read.
        Application.DoEvents()
        Dim tvGraphics As Graphics = treeview1.CreateGraphics
        Dim tvDC As IntPtr
        Dim imgDC As IntPtr
        Dim tvImage As New Bitmap(treeview1.Width, treeview1.Height, tvGraphics)
        Dim imgGraphics As Graphics = Graphics.FromImage(tvImage)
        tvDC = tvGraphics.GetHdc()
        imgDC = imgGraphics.GetHdc()
        ' Copies the tree view's client area into the bitmap. Both device contexts are released
        ' before their Graphics objects are disposed.
        BitBlt(imgDC, 0, 0, TreeView1.ClientRectangle.Width, TreeView1.ClientRectangle.Height, tvDC, 0, 0, 13369376)
        ' The clone outlives tvImage, which is disposed below.
        Print_Image = tvImage.Clone()
        tvGraphics.ReleaseHdc(tvDC)
        imgGraphics.ReleaseHdc(imgDC)
        tvGraphics.Dispose()
        imgGraphics.Dispose()
        tvImage.Dispose()
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
        ' The buttons come back only after the preview dialog closes.
        ButtonAddC.Visible = True
        ButtonEditC.Visible = True
        ButtonDeleteC.Visible = True
    End Sub
    Private Sub PrintImageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintImageButton.Click
        Try
            Application.DoEvents()
            PrintPreviewDialog1.Document = PrintDocument2
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            'don't print
        End Try
    End Sub

    Private Sub PrintProductsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintProductsButton.Click
        PrintDataGridView.Print_DataGridView(ProductsDataGridView)
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' Any failure is swallowed, leaving the page blank.
            e.Graphics.DrawImage(Print_Image, 0, 0)
        Catch ex As Exception
            'don't print
        End Try
    End Sub

    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Try
            ' An empty picture box throws here and prints a blank page.
            e.Graphics.DrawImage(PictureBox1.Image, 0, 0)
        Catch ex As Exception
            'don't print
        End Try
    End Sub


    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click, SaveToolStripButton.Click
        GoSave()
        Sound.PlayWaveFile(vAppPath & "\Sounds\Save.wav")
    End Sub

End Class
