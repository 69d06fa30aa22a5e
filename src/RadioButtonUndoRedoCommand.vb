''' <summary>
''' Swaps the check between its radio button and a partner button held as the stored data. Undo and
''' Redo pass the partner to the base overloads, so the opposite command is built through the
''' three-argument constructor with the same pair. Each then unchecks one button and checks the
''' other.
''' </summary>
Public Class RadioButtonUndoRedoCommand
    Inherits UndoRedoCommand

    Protected ReadOnly Property UndoRedoRadioButton() As RadioButton
        Get
            Return CType(UndoRedoData, RadioButton)
        End Get
    End Property

    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control)
        MyBase.New(AUndoMonitor, AMonitorControl)
        UndoRedoData = Me.Control.Checked
    End Sub

    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control, _
                   ByVal AUndoRedoData As Control)
        MyBase.New(AUndoMonitor, AMonitorControl, AUndoRedoData)
    End Sub

    Public ReadOnly Property Control() As RadioButton
        Get
            Return CType(UndoRedoControl, RadioButton)
        End Get
    End Property

    Public Overrides Sub Undo()
        MyBase.Undo(UndoRedoRadioButton)
        ' Without a partner, undo only unchecks the control and redo only checks it.
        Control.Checked = False
        If Not UndoRedoRadioButton Is Nothing Then UndoRedoRadioButton.Checked = True
    End Sub

    Public Overrides Sub Redo()
        MyBase.Redo(UndoRedoRadioButton)
        If Not UndoRedoRadioButton Is Nothing Then UndoRedoRadioButton.Checked = False
        Control.Checked = True
    End Sub

    Public Overrides Function CommandAsText() As String
        If Not UndoRedoRadioButton Is Nothing Then
            ' Names this command's button first, then the partner.
            Return String.Format("Invert '{0}'/'{1}'", Control.Text, UndoRedoRadioButton.Text)
        Else
            Return String.Format("Change '{0}'", Control.Text)
        End If
    End Function
End Class
