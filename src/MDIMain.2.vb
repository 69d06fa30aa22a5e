Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

#Region " Declarations "

    ''' <summary>
    ''' Public, unlike the Friend fields below, so code in other assemblies can reach these buttons;
    ''' renaming them or narrowing their access breaks those callers. Because the class is Partial,
    ''' every name here must also stay unique across all parts of MDIMain.
    ''' </summary>
    Public WithEvents _Toolbar1_Button22 As System.Windows.Forms.ToolStripButton
    Public WithEvents _Toolbar1_Button23 As System.Windows.Forms.ToolStripButton
    Public WithEvents _Toolbar1_Button24 As System.Windows.Forms.ToolStripButton
#End Region


End Class
