''' <summary>
''' Records radio button switches as undo commands that pair the newly checked button with the last
''' button seen losing its check.
''' </summary>
Public Class RadioButtonMonitor
    Inherits UndoRedoMonitor

    ''' <summary>
    ''' Holds the last radio button reported unchecked; it stays Nothing until one is, and it is not
    ''' cleared after a command uses it.
    ''' </summary>
    Private Data As RadioButton

    Public Sub New(ByVal AUndoRedoManager As UndoRedoManager)
        MyBase.New(AUndoRedoManager)
    End Sub

    Public Overrides Function Monitor(ByVal AControl As Control) As Boolean
        If TypeOf AControl Is RadioButton Then
            AddHandler CType(AControl, RadioButton).CheckedChanged, AddressOf Control_CheckedChanged
            Return True
        Else
            Return False
        End If
    End Function


    Private Sub Control_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Undo and redo toggle buttons themselves, so events raised during them are ignored.
        If Not isPerformingUndoRedo Then
            If CType(sender, RadioButton).Checked Then
                AddCommand(UndoRedoCommandType.ctUndo, _
                           New VALVOFEN.RadioButtonUndoRedoCommand(Me, _
                                                  CType(sender, Control), _
                                                  Data))
            Else
                Data = CType(sender, RadioButton)
            End If

        End If
    End Sub
End Class
