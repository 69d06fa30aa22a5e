Imports System.Reflection
Imports System.Text

''' <summary>
''' Watches a tree of WinForms controls and keeps undo and redo stacks of commands. On construction
''' it creates one monitor of each monitor type found in this assembly, then walks the control tree
''' and binds each control to the first monitor that accepts it. Monitors push commands through
''' AddCommand. Undo and Redo pop a command, mark the operation as in progress and let the command
''' push its counterpart. That mark filters what gets recorded meanwhile, and three events report
''' stack changes.
''' </summary>
Public Class UndoRedoManager

    Private Control As Control = Nothing
    Private UndoRedoMonitors As List(Of UndoRedoMonitor)
    Private ExcludeControls As List(Of Control)

    Private undoStack As New Stack(Of UndoRedoCommand)
    Private redoStack As New Stack(Of UndoRedoCommand)

    Private _undoRedoCommand As UndoRedoCommandType = UndoRedoCommandType.ctNone
    Private _canUndo As Boolean=false
    Private _canRedo As Boolean =false

    Public Event CanUndoChanged(ByVal Sender As Object, ByVal CanUndo As Boolean)
    Public Event CanRedoChanged(ByVal Sender As Object, ByVal CanRedo As Boolean)
    Public Event UndoRedoStacksChanged(ByVal Sender As Object)

    ''' <summary>
    ''' Shared across all managers and filled once by the first ScanAssembly call.
    ''' </summary>
    Private Shared RegisteredUndoRedoMonitorTypes As List(Of Type) = Nothing

    Private Shared Sub ScanAssembly()
        If RegisteredUndoRedoMonitorTypes Is Nothing Then
            RegisteredUndoRedoMonitorTypes = New List(Of Type)
            Dim AssemblyTypes As Type() = Assembly.GetExecutingAssembly().GetTypes()
            Dim UndoRedoMonitorType As Type = GetType(UndoRedoMonitor)

            For Each CheckType As Type In AssemblyTypes
                'Check each class in the assembly if it derives from UndoRedoMonitor
                If (CheckType.BaseType Is UndoRedoMonitorType) Then
                    RegisteredUndoRedoMonitorTypes.Add(CheckType)
                End If
                System.Windows.Forms.Application.DoEvents
            Next
        End If
    End Sub

    Private Sub InitializeUndoRedoMonitors()

        'Make sure the assembly is scanned
        ScanAssembly()

        'Create an instance of each registered monitor type and add it to UndoRedoMonitors
        UndoRedoMonitors = New List(Of UndoRedoMonitor)

        For Each CheckType As Type In RegisteredUndoRedoMonitorTypes
            ' Each monitor type needs a public constructor taking an UndoRedoManager, or Activator
            ' throws here.
            UndoRedoMonitors.Add(DirectCast(Activator.CreateInstance(CheckType, Me), UndoRedoMonitor))
        Next

    End Sub

#Region "constructors"
    ''' <summary>
    ''' With this constructor nothing is monitored until Monitor is called, and nothing is then
    ''' excluded because ExcludeControls stays Nothing.
    ''' </summary>
    Public Sub New()
        InitializeUndoRedoMonitors()
    End Sub
    Public Sub New(ByVal AControl as Control)
        Me.New(AControl, new List(Of Control))
    End Sub

    Public Sub New(ByVal AControl As Control, ByVal AExcludeControls As List(Of Control))
        Me.New()
        ExcludeControls = AExcludeControls
        MonitorControl(AControl)
    End Sub


    Public Sub New(ByVal AControl As Control, ByVal ParamArray AExcludeControls() As Control)
        Me.New(AControl, AExcludeControls.ToList)
    End Sub

#End Region


#Region "Control Monitoring"

    Private Sub MonitorControl(ByVal AControl As Control)
        ' Exclusion is by reference and skips the control's whole subtree.
        If ExcludeControls Is Nothing OrElse Not ExcludeControls.Contains(AControl) Then


            ' A bound control's children are not visited; only unclaimed containers are searched
            ' further.
            If Not BindMonitor(AControl) Then

            Dim ChildControl As Control
                For Each ChildControl In AControl.Controls
                    MonitorControl(ChildControl)
                Next
            End If

        End If
    End Sub

    Private Function BindMonitor(ByVal AControl As Control) As Boolean
        ' Monitors are tried from the end of the list back to the start; with three monitors that
        ' is indices 2, 1, 0, stopping at the first that returns True.
        Dim i As Integer = UndoRedoMonitors.Count - 1
        Dim result As Boolean = False

        While i >= 0 And Not result
            result = UndoRedoMonitors.Item(i).Monitor(AControl)
            i -= 1
        End While

        Return result
    End Function

#End Region


    Public Sub Monitor(ByVal AControl As Control)
        MonitorControl(AControl)
    End Sub

    Private Sub UpdateCanUndoRedo()
        ' Transitions are computed against the old flags before these are overwritten. The
        ' specific events then fire only when a flag flips, e.g. on the first push onto an empty
        ' undo stack, while UndoRedoStacksChanged fires on every call.
        Dim canUndoChanged As Boolean = (undoStack.Count > 0) <> _canUndo
        Dim canRedoChanged As Boolean = (redoStack.Count > 0) <> _canRedo

        _canUndo = undoStack.Count > 0
        _canRedo = redoStack.Count > 0


        If canUndoChanged Then
            RaiseEvent CanUndoChanged(Me, _canUndo)
        End If

        If canRedoChanged Then
            RaiseEvent CanRedoChanged(Me, _canRedo)
        End If

        RaiseEvent UndoRedoStacksChanged(Me)
    End Sub

#Region "Properties"
    Public ReadOnly Property isUndoing() As Boolean
        Get
            Return _undoRedoCommand = UndoRedoCommandType.ctUndo
        End Get
    End Property

    Public ReadOnly Property isRedoing() As Boolean
        Get
            Return _undoRedoCommand = UndoRedoCommandType.ctRedo
        End Get
    End Property

    Public ReadOnly Property isPerformingUndoRedo() As Boolean
        Get
            Return Not _undoRedoCommand = UndoRedoCommandType.ctNone
        End Get
    End Property

    Public ReadOnly Property CanUndo() As Boolean
        Get
            Return _canUndo
        End Get
    End Property

    Public ReadOnly Property CanRedo() As Boolean
        Get
            Return _canRedo
        End Get
    End Property


#End Region


    Public Sub AddUndoCommand(ByVal UndoRedoCommand As UndoRedoCommand)
        ' An undo command offered during an undo is dropped. During a redo it is the counterpart
        ' built by the command's base Redo, so it is pushed without clearing the redo stack, and
        ' Redo refreshes the flags afterwards. Any other push is a new user change and clears the
        ' redo stack.
        If Not isUndoing Then
            undoStack.Push(UndoRedoCommand)

            If Not isRedoing Then
                redoStack.Clear()
                UpdateCanUndoRedo()
            End If
        End If
    End Sub

    Public Sub AddRedoCommand(ByVal UndoRedoCommand As UndoRedoCommand)
        ' Mirrors AddUndoCommand: ignored during a redo, pushed silently during an undo, and
        ' otherwise pushed with the flags refreshed.
        If Not isRedoing Then
            redoStack.Push(UndoRedoCommand)

            If Not isUndoing Then
                UpdateCanUndoRedo()
            End If
        End If
    End Sub

    Public Sub AddCommand(ByVal UndoRedoCommandType As UndoRedoCommandType, _
                          ByVal UndoRedoCommand As UndoRedoCommand)
        Select Case UndoRedoCommandType
            Case UndoRedoCommandType.ctUndo
                AddUndoCommand(UndoRedoCommand)
            Case UndoRedoCommandType.ctRedo
                AddRedoCommand(UndoRedoCommand)
            Case Else
                ' ctNone or any other value is rejected with an exception.
                Throw New Exception("An undo or redo command could not be accepted.")
        End Select
    End Sub

    Public Sub Undo()
        If CanUndo Then
            _undoRedoCommand = UndoRedoCommandType.ctUndo
            Try
                ' The command is popped before it runs, so if its Undo throws it is gone and the
                ' flags and events are not refreshed; Finally still resets the mode.
                undoStack.Pop.Undo()
                UpdateCanUndoRedo()
            Finally
                _undoRedoCommand = UndoRedoCommandType.ctNone
            End Try
        End If
    End Sub

    Public Sub Redo()
        If CanRedo Then
            _undoRedoCommand = UndoRedoCommandType.ctRedo
            Try
                redoStack.Pop.Redo()
                UpdateCanUndoRedo()
            Finally
                _undoRedoCommand = UndoRedoCommandType.ctNone
            End Try
        End If
    End Sub

    Public Shared Function ArrayToString(ObjectArray() As Object) As String
        Dim result As StringBuilder = New StringBuilder()
        Dim item As Object

        For Each item In ObjectArray
            result.AppendLine(item.ToString)
        Next

        Return result.ToString
    End Function

    Public Function GetUndoStack() As String
        ' Stack ToArray lists the top first, so the most recent command comes first.
        Return ArrayToString(undoStack.ToArray)
    End Function

    Public Function GetRedoStack() As String
        Return ArrayToString(redoStack.ToArray)
    End Function

    Public Function GetRegisteredUndoRedoMonitorTypes() As String
        ' Already filled, since every constructor runs ScanAssembly first.
        Return ArrayToString(RegisteredUndoRedoMonitorTypes.ToArray)
    End Function

End Class
