''' <summary>
''' Holds a MonthCalendar selection range and writes it back to the calendar on undo or redo. The
''' two-argument constructor snapshots the calendar's current range. The base Undo and Redo use it
''' to build the opposite command before this one writes its stored range.
''' </summary>
Public Class MonthCalendarUndoRedoCommand
    Inherits UndoRedoCommand

    Protected ReadOnly Property UndoRedoSelectionRange() As SelectionRange
        Get
            Return CType(UndoRedoData, SelectionRange)
        End Get
    End Property


    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control)
        MyBase.New(AUndoMonitor, AMonitorControl)

        UndoRedoData = Me.Control.SelectionRange
    End Sub

    Public Sub New(ByVal AUndoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control, _
                   ByVal AUndoRedoData As SelectionRange)
        MyBase.New(AUndoMonitor, AMonitorControl, AUndoRedoData)
    End Sub

    Public ReadOnly Property Control() As MonthCalendar
        Get
            Return CType(UndoRedoControl, MonthCalendar)
        End Get
    End Property

    Public Overrides Sub Undo()
        MyBase.Undo()
        Control.SelectionRange = UndoRedoSelectionRange
        
    End Sub

    Public Overrides Sub Redo()
        MyBase.Redo()
        Control.SelectionRange = UndoRedoSelectionRange
    End Sub

    Public Overrides Function CommandAsText() As String
        ' Date.Equals compares full date and time values, so only a range whose start and end are
        ' identical reads as a single date.
        If Date.Equals(UndoRedoSelectionRange.Start, UndoRedoSelectionRange.End) Then
            Return String.Format("Select date {0}", _
                                 FormatDateTime(UndoRedoSelectionRange.Start, DateFormat.ShortDate))
        Else
            ' Other ranges read "Change to 'start until end'", with both dates in the short date
            ' format.
            Return String.Format("Change to '{0}'", _
                                 String.Format("{0} until {1}", _
                                               FormatDateTime(UndoRedoSelectionRange.Start, DateFormat.ShortDate), _
                                               FormatDateTime(UndoRedoSelectionRange.End, DateFormat.ShortDate)))
        End If

    End Function
End Class
