''' <summary>
''' Base for the monitors of each control kind. Each holds the manager that created it, forwards its
''' undo and redo state queries and its commands to that manager, and attaches event handlers to the
''' controls it accepts.
''' </summary>
Public MustInherit Class UndoRedoMonitor

    Private _UndoRedoManager As UndoRedoManager

    Public Sub New(ByVal AUndoRedoManager As UndoRedoManager)

        _UndoRedoManager = AUndoRedoManager
    End Sub

    ''' <summary>
    ''' Reassigning sends later commands and state queries to another manager.
    ''' </summary>
    Public Property UndoRedoManager() As UndoRedoManager
        Get
            Return _UndoRedoManager
        End Get
        Set(ByVal value As UndoRedoManager)
            _UndoRedoManager = value
        End Set
    End Property

    Public ReadOnly Property isUndoing() As Boolean
        Get
            Return UndoRedoManager.isUndoing
        End Get
    End Property

    Public ReadOnly Property isRedoing() As Boolean
        Get
            Return UndoRedoManager.isRedoing
        End Get
    End Property

    Public ReadOnly Property isPerformingUndoRedo() As Boolean
        Get
            Return UndoRedoManager.isPerformingUndoRedo
        End Get
    End Property

    Public Sub AddCommand(ByVal UndoRedoCommandType As UndoRedoCommandType, _
                          ByVal UndoRedoCommand As UndoRedoCommand)
        UndoRedoManager.AddCommand(UndoRedoCommandType, UndoRedoCommand)
    End Sub

    ''' <summary>
    ''' Return True only after attaching handlers; True ends the manager's search for a monitor and
    ''' stops it from visiting the control's children.
    ''' </summary>
    Public MustOverride Function Monitor(ByVal AControl As Control) As Boolean

End Class
