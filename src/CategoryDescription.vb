''' <summary>
''' Edits the two descriptions of the category open in Category (Category.vb:285-302 fills the
''' editors). OK writes them back into Category's text boxes, which its Save then stores.
''' ProductDescription inherits this form for the product's two descriptions.
''' </summary>
Public Class CategoryDescription

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        WriteBack()
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Protected Overridable Sub WriteBack()
        Category.DescriptionTextBox.Text = AxHTMLed1.DocumentHTML
        Category.DescMainTextBox.Text = AxHTMLed2.DocumentHTML
    End Sub

    ''' <summary>
    ''' As PageEditor.GoCut/GoCopy/GoPaste: each acts only on the editor that has the focus.
    ''' </summary>
    Public Sub GoCut()
        If AxHTMLed1.Focused Then AxHTMLed1.cut_document()
        If AxHTMLed2.Focused Then AxHTMLed2.cut_document()
    End Sub
    Public Sub GoCopy()
        If AxHTMLed1.Focused Then AxHTMLed1.copy_document()
        If AxHTMLed2.Focused Then AxHTMLed2.copy_document()
    End Sub
    Public Sub GoPaste()
        If AxHTMLed1.Focused Then AxHTMLed1.paste_document()
        If AxHTMLed2.Focused Then AxHTMLed2.paste_document()
    End Sub
End Class
