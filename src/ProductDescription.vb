''' <summary>
''' Edits the product's Description and LDescription (Product.ButtonDescription fills the editors);
''' OK writes them back into Product's text boxes, which take no typing, for Product's Save.
''' </summary>
Public Class ProductDescription
    Inherits CategoryDescription

    Public Sub New()
        MyBase.New()
        Me.Name = "ProductDescription"
        Me.Text = "Product Description"
        Me.Label2.Text = "Additional information"
    End Sub

    Protected Overrides Sub WriteBack()
        Product.DescriptionTextBox.Text = AxHTMLed1.DocumentHTML
        Product.LDescriptionTextBox.Text = AxHTMLed2.DocumentHTML
    End Sub
End Class
