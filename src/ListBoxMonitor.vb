''' <summary>
''' Records list box selection changes as undo commands and restores them. Monitor claims ListBox
''' controls, hooking Enter to snapshot the selection and SelectedIndexChanged to record the
''' previous snapshot whenever the selection differs. Selections travel as text from GetSelected,
''' which ListBoxUndoRedoCommand also calls through this monitor, and RestoreSelected applies them
''' back.
''' </summary>
Public Class ListBoxMonitor
    Inherits UndoRedoMonitor

    Private Data As Object

    Public Sub New(ByVal AUndoRedoManager As UndoRedoManager)
        MyBase.New(AUndoRedoManager)
    End Sub

    Public Overrides Function Monitor(ByVal AControl As Control) As Boolean
        If TypeOf AControl Is ListBox Then
            AddHandler AControl.Enter, AddressOf Control_Enter
            AddHandler CType(AControl, ListBox).SelectedIndexChanged, AddressOf Control_Changed
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Builds a comma-separated list of one-based selected indices, e.g. items 0 and 2 selected
    ''' give "1,3"; no selection gives an empty string.
    ''' </summary>
    Public Function GetSelected(ByVal AListBox As Object) As String
        Dim result As New List(Of String)
        Dim i As Integer

        For Each i In CType(AListBox, ListBox).SelectedIndices
            result.Add(CStr(i + 1))
        Next

        Return String.Join(",", result.ToArray)
    End Function

    Public Sub RestoreSelected(ByVal AListBox As Object, ByVal ASelection As String)
        If Not String.IsNullOrEmpty(ASelection) Then
            ' Parsing turns "1,3" back into 1 and 3; a part that is not an integer makes
            ' Integer.Parse throw.
            Dim Selected As New List(Of Integer)(Array.ConvertAll(Of String, Integer)(ASelection.Split(","c), AddressOf Integer.Parse))
            With CType(AListBox, ListBox)
                Select Case .SelectionMode
                    Case Windows.Forms.SelectionMode.None
                        'Do Nothing
                    Case Windows.Forms.SelectionMode.One
                        ' A single-selection box takes only the first listed entry, converted back
                        ' to zero-based.
                        .SetSelected(Selected(0) - 1, True)
                    Case Else
                        Dim i As Integer
                        Dim LastIndex As Integer = .Items.Count - 1
                        For i = 0 To LastIndex
                            ' Multi-selection modes visit every item, so items absent from the
                            ' list are deselected; for "1,3", items 0 and 2 end up selected.
                            .SetSelected(i, Selected.IndexOf(i + 1) >= 0)
                        Next

                End Select
            End With
        Else
            CType(AListBox, ListBox).ClearSelected()
        End If
    End Sub

    ''' <summary>
    ''' No command is recorded while undo or redo runs, because RestoreSelected raises this event for
    ''' each change it makes; the stored selection of the focused list box is kept current instead.
    ''' </summary>
    Private Sub Control_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not isPerformingUndoRedo Then
            Dim NewData As String = GetSelected(sender)
            If Not Object.Equals(Data, NewData) Then
                AddCommand(UndoRedoCommandType.ctUndo, _
                           New VALVOFEN.ListBoxUndoRedoCommand(Me, _
                                                              DirectCast(sender, Control), _
                                                              Data))
                ' Data moves to the new selection so each later change records the selection just
                ' before it.
                Data = NewData
            End If
        ElseIf DirectCast(sender, Control).Focused Then
            Data = GetSelected(sender)
        End If
    End Sub

    Private Sub Control_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Data = GetSelected(sender)
    End Sub

End Class
