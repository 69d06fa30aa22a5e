''' <summary>
''' Stores one check state and writes it back to its check box on undo or redo. The two-argument
''' constructor snapshots the box's current state. The base Undo and Redo build the opposite command
''' through that constructor before the stored state is written, so the new command holds the state
''' being replaced.
''' </summary>
Public Class CheckBoxUndoRedoCommand
    Inherits UndoRedoCommand

    Protected ReadOnly Property UndoRedoCheckState() As CheckState
        Get
            Return CType(UndoRedoData, CheckState)
        End Get
    End Property

    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control)
        MyBase.New(AUndoMonitor, AMonitorControl)
        UndoRedoData = Me.Control.CheckState
    End Sub


    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control, _
                   ByVal AUndoRedoData As String)
        MyBase.New(AUndoMonitor, AMonitorControl, AUndoRedoData)
    End Sub

    Public ReadOnly Property Control() As CheckBox
        Get
            Return CType(UndoRedoControl, CheckBox)
        End Get
    End Property

    Public Overrides Sub Undo()
        MyBase.Undo()
        Control.CheckState = UndoRedoCheckState
    End Sub

    Public Overrides Sub Redo()
        MyBase.Redo()
        Control.CheckState = UndoRedoCheckState
    End Sub

    Public Overrides Function CommandAsText() As String
        ' The stored value is shown as the CheckState member name, e.g. "Change to 'Checked'".
        Return String.Format("Change to '{0}'", UndoRedoCheckState.ToString)
    End Function
End Class
