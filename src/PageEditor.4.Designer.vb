Partial Class PageEditor
    Inherits System.Windows.Forms.Form

End Class
