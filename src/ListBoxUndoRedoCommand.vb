''' <summary>
''' Holds a list box selection in the text form produced by ListBoxMonitor and restores it on undo
''' or redo. Both reading and restoring go through the owning monitor, so the command works only
''' when that monitor is a ListBoxMonitor.
''' </summary>
Public Class ListBoxUndoRedoCommand
    Inherits UndoRedoCommand

    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control)
        MyBase.New(AUndoMonitor, AMonitorControl)
        UndoRedoData = GetSelection()
    End Sub

    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control, _
                   ByVal AUndoRedoData As Object)
        
        MyBase.New(AUndoMonitor, AMonitorControl, AUndoRedoData)
    End Sub

    Public ReadOnly Property Control() As ListBox
        Get
            Return CType(UndoRedoControl, ListBox)
        End Get
    End Property

    Private Sub RestoreSelection()
        CType(UndoRedoMonitor, ListBoxMonitor).RestoreSelected(UndoRedoControl, CStr(UndoRedoData))
    End Sub

    Private Function GetSelection() As Object
        Return CType(UndoRedoMonitor, ListBoxMonitor).GetSelected(UndoRedoControl)
    End Function

    Public Overrides Sub Undo()
        ' Calling the base first lets the opposite command snapshot the selection before
        ' RestoreSelection replaces it.
        MyBase.Undo()
        RestoreSelection()
    End Sub

    Public Overrides Sub Redo()
        MyBase.Redo()
        RestoreSelection()
    End Sub

    Public Overrides Function CommandAsText() As String
        ' Shows the one-based indices, e.g. "Select 1,3".
        Return String.Format("Select {0}", CStr(UndoRedoData))
    End Function
End Class
