''' <summary>
''' Matches on the runtime class name, so a subclass of TextBox or the others with a different name
''' is not handled.
''' </summary>
Public Class SimpleControlMonitor
    Inherits UndoRedoMonitor

    Private Data As String
    ' The control whose change from Data is already recorded in this visit.
    Private Recorded As Object

    Public Sub New(ByVal AUndoRedoManager As UndoRedoManager)
        MyBase.New(AUndoRedoManager)

    End Sub

    Public Overrides Function Monitor(ByVal AControl As Control) As Boolean

        Select Case TypeName(AControl)
            Case "TextBox", "ComboBox", "DateTimePicker", "NumericUpDown", "MaskedTextBox"
                ' The text held at Enter is the value that recorded commands restore.
                AddHandler AControl.Enter, AddressOf Control_Enter
                AddHandler AControl.TextChanged, AddressOf Control_TextChanged
                Return True
            Case Else
                Return False
        End Select


    End Function

    Private Sub Control_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Data = CType(sender, Control).Text
        Recorded = Nothing
    End Sub


    Private Sub Control_Leave(ByVal sender As Object, ByVal e As System.EventArgs) 
        Dim NewData As String = CType(sender, Control).Text
        If Not String.Equals(NewData, Data) Then
            AddCommand(UndoRedoCommandType.ctUndo, _
                       New VALVOFEN.SimpleControlUndoRedoCommand(Me, _
                                                  CType(sender, Control), _
                                                  Data))
        End If
    End Sub

    ''' <summary>
    ''' This fires on every keystroke. Data is only set on Enter, so one command is recorded per
    ''' control and visit, restoring the text the control had when focus arrived; an undo or redo
    ''' of it lets the next change be recorded again.
    ''' </summary>
    Private Sub Control_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim NewData As String = CType(sender, Control).Text
        If isPerformingUndoRedo Then
            Recorded = Nothing
        ElseIf Not String.Equals(NewData, Data) And sender IsNot Recorded Then
            AddCommand(UndoRedoCommandType.ctUndo, _
                       New VALVOFEN.SimpleControlUndoRedoCommand(Me, _
                                                  CType(sender, Control), _
                                                  Data))
            Recorded = sender
        End If
    End Sub

End Class
