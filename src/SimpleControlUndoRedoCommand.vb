''' <summary>
''' Holds a control's text and writes it back on undo or redo. The two-argument constructor
''' snapshots the control's current text, which the base Undo and Redo use for the opposite command
''' before this one overwrites the text.
''' </summary>
Public Class SimpleControlUndoRedoCommand
    Inherits UndoRedoCommand

    Protected ReadOnly Property UndoRedoText() As String
        Get
            Return CStr(UndoRedoData)
        End Get
    End Property

    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control)
        MyBase.New(AUndoMonitor, AMonitorControl)
        UndoRedoData = UndoRedoControl.Text
    End Sub

    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control, _
                   ByVal AUndoRedoData As String)
        MyBase.New(AUndoMonitor, AMonitorControl, AUndoRedoData)
        
    End Sub


    Public Overrides Sub Undo()
        MyBase.Undo()
        ' Setting Text raises TextChanged while the manager is mid-undo, so SimpleControlMonitor
        ' records no command for it.
        UndoRedoControl.Text = UndoRedoText
        
    End Sub

    Public Overrides Sub Redo()
        MyBase.Redo()
        UndoRedoControl.Text = UndoRedoText 
    End Sub

    Public Overrides Function CommandAsText() As String
        Return String.Format("Change to '{0}'", UndoRedoText)
    End Function
End Class
