''' <summary>
''' Base for commands that hold one control, the monitor that recorded it, and a value for that
''' control. Undo and Redo build a fresh command of the same runtime type for the same control and
''' hand it through the monitor to the manager. Undo puts it on the redo stack and Redo on the undo
''' stack. Subclasses call these before writing their stored value, so the new command captures the
''' value being replaced.
''' </summary>
Public MustInherit Class UndoRedoCommand

    'Implicit Constructor Forbidden
    Protected Sub New()
        ' Any subclass constructor that does not chain to a parameterized base constructor calls
        ' this one implicitly and throws.
        Throw New Exception("Cannot create instance with the default constructor.")
    End Sub

    Public Sub New(ByVal AUndoRedoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control)
        Me.New(AUndoRedoMonitor, AMonitorControl, Nothing)
    End Sub

    Public Sub New(ByVal AUndoRedoMonitor As UndoRedoMonitor, _
                   ByVal AMonitorControl As Control, _
                   ByVal AUndoRedoData As Object)
        _UndoRedoMonitor = AUndoRedoMonitor
        _UndoRedoControl = AMonitorControl
        _UndoRedoData = AUndoRedoData
    End Sub

    Private _UndoRedoMonitor As UndoRedoMonitor
    Private _UndoRedoControl As Control
    Private _UndoRedoData As Object

    Protected Sub AddCommand(ByVal UndoRedoCommandType As UndoRedoCommandType, _
                             ByVal UndoRedoCommand As UndoRedoCommand)
        UndoRedoMonitor.AddCommand(UndoRedoCommandType, UndoRedoCommand)
    End Sub

    Public ReadOnly Property UndoRedoMonitor() As UndoRedoMonitor
        Get
            Return _UndoRedoMonitor
        End Get
    End Property

    Public ReadOnly Property UndoRedoControl() As Control
        Get
            Return _UndoRedoControl
        End Get
    End Property

    Protected Property UndoRedoData() As Object
        Get
            Return _UndoRedoData
        End Get
        Set(ByVal value As Object)
            _UndoRedoData = value
        End Set
    End Property

    Public Overridable Sub Undo()
        ' Activator.CreateInstance needs a public subclass constructor taking a monitor and a
        ' control, or it throws.
        AddCommand(UndoRedoCommandType.ctRedo, _
                   Activator.CreateInstance(Me.GetType(), UndoRedoMonitor, UndoRedoControl))
    End Sub

    Public Overridable Sub Redo()
        AddCommand(UndoRedoCommandType.ctUndo, _
                   Activator.CreateInstance(Me.GetType(), UndoRedoMonitor, UndoRedoControl))
    End Sub

    Public Overridable Sub Undo(ByVal RedoData As Object)
        ' Here the subclass needs a three-argument constructor whose last parameter accepts the
        ' given data.
        AddCommand(UndoRedoCommandType.ctRedo, _
                   Activator.CreateInstance(Me.GetType(), UndoRedoMonitor, UndoRedoControl, RedoData))

    End Sub

    Public Overridable Sub Redo(ByVal UndoData As Object)
        AddCommand(UndoRedoCommandType.ctUndo, _
                   Activator.CreateInstance(Me.GetType(), UndoRedoMonitor, UndoRedoControl, UndoData))
    End Sub

    Public MustOverride Function CommandAsText() As String

    ''' <summary>
    ''' Makes the manager's stack listings show each command's text.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return CommandAsText()
    End Function
End Class
