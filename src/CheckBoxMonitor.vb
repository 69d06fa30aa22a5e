''' <summary>
''' Records check box changes made by mouse click as undo commands. Monitor claims only CheckBox
''' controls and hooks Enter, which snapshots the state into Data, and MouseClick, which compares
''' the current state with that snapshot. When they differ, it sends the manager a command holding
''' the snapshot as an integer value.
''' </summary>
Public Class CheckBoxMonitor
    Inherits UndoRedoMonitor

    Private Data As CheckState

    Public Sub New(ByVal AUndoRedoManager As UndoRedoManager)
        MyBase.New(AUndoRedoManager)
    End Sub

    Public Overrides Function Monitor(ByVal AControl As Control) As Boolean
        If TypeOf AControl Is CheckBox Then
            AddHandler AControl.Enter, AddressOf Control_Enter
            AddHandler AControl.MouseClick, AddressOf Control_MouseClick
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub Control_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Data = CType(sender, CheckBox).CheckState
    End Sub

    Private Sub Control_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim NewData As CheckState = CType(sender, CheckBox).CheckState
        If Not Data = NewData Then
            AddCommand(UndoRedoCommandType.ctUndo, _
                       New VALVOFEN.CheckBoxUndoRedoCommand(Me, _
                                                  sender, _
                                                  CInt(Data)))
        End If
    End Sub

    Private Sub Control_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim NewData As CheckState = CType(sender, CheckBox).CheckState
        ' Data is set only on Enter, so every click compares against the state at focus entry. A
        ' first click records a command, a second click that returns to that state records
        ' nothing, and a third records again.
        If Not Data = NewData Then
            AddCommand(UndoRedoCommandType.ctUndo, _
                       New VALVOFEN.CheckBoxUndoRedoCommand(Me, _
                                                  sender, _
                                                  CInt(Data)))
        End If
    End Sub

End Class
