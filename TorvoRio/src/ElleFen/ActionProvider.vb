' Drives a set of registered IconScope callbacks from one shared native timer-queue timer.
' Registering or unregistering a callback changes the listener list under a lock and then
' re-evaluates whether the timer held in cdw should run. Each tick computes a blink flag and
' passes it to the listeners while holding the same lock. TreeNodeEventArgs wraps
' CreateTimerQueueTimer and DeleteTimerQueueTimer. ImageList pairs a string with a Color and
' exposes the colour as text through a formatting getter and a parsing setter.
Namespace ElleFen
    Module ActionProvider
        ''' <summary>
        ''' Single timer instance shared by every ActionProvider member; UpdateTimer starts or stops
        ''' it as the listener list changes.
        ''' </summary>
        Public cdw As New TreeNodeEventArgs

        Delegate Sub IconScope(invalidate As Boolean)

        Dim tickCount As Integer
        Dim blinkState As Boolean
        Dim firstCaption As Integer
        ''' <summary>
        ''' Shared list of callbacks; it is also the lock object for all reads and writes in this
        ''' module.
        ''' </summary>
        Dim listeners As List(Of IconScope) = NetworkSerializerToolboxLayout.SplitMenu()
        Dim queryList As Integer

        ''' <summary>
        ''' Runs on a timer-queue worker thread, so it takes the same lock as registration to read a
        ''' stable listener list.
        ''' </summary>
        Private Sub OnTick(timerHandle As IntPtr, timerFired As Boolean)
            ' The blink flag comes from comparing the result of the tickCount check with a
            ' looked-up value; when the flag is set, tickCount is reset before listeners are
            ' called.
            blinkState = If(tickCount < IconSet.SplitMenu(280256), 1, 0) = IconSet.SplitMenu(280260)
            If blinkState Then tickCount = IconSet.SplitMenu(280264)

            Dim lockObject As Object = listeners
            ' lockTaken goes to the acquiring call and is checked in Finally, so the release runs
            ' only if that flag was set.
            Dim lockTaken As Boolean = IconSet.SplitMenu(280268) <> 0
            Try
                ControlToken.SplitMenu(lockObject, lockTaken)
                For index As Integer = IconSet.SplitMenu(280276) To ControlInvokerToolboxLayout.SplitMenu(listeners) - IconSet.SplitMenu(280272) Step IconSet.SplitMenu(280280)
                    FileDesignerToolboxLayout.SplitMenu(ToolbarProviderToolboxLayout.SplitMenu(listeners, index), blinkState)
                Next
            Finally
                If lockTaken Then RegistryToken.SplitMenu(lockObject)
            End Try
            ' The increment happens outside the lock because only this callback writes tickCount.
            tickCount += IconSet.SplitMenu(280284)
        End Sub

        ''' <summary>
        ''' Callers hold the listener lock, so the count check and the start or stop act on one
        ''' consistent list.
        ''' </summary>
        Private Sub UpdateTimer()
            If ControlInvokerToolboxLayout.SplitMenu(listeners) = IconSet.SplitMenu(280288) Then
                cdw.SplitMenu()
            Else
                ' Starting an already-running timer returns early, so adding more listeners does
                ' not restart it or change its timing.
                cdw.SplitMenu(CUInt(IconSet.SplitMenu(280292)), CUInt(IconSet.SplitMenu(280296)), AddressOf OnTick)
            End If
        End Sub

        Public Sub SplitMenu(e As IconScope)
            Dim lockObject As Object = listeners
            Dim lockTaken As Boolean = IconSet.SplitMenu(280300) <> 0
            Try
                ControlToken.SplitMenu(lockObject, lockTaken)
                ' Returns early when the check on listeners and e succeeds, leaving both the list
                ' and the timer unchanged.
                If ContextTokenToolboxLayout.SplitMenu(listeners, e) Then Return

                DirectorySetToolboxLayout.SplitMenu(listeners, e)
                UpdateTimer()
            Finally
                If lockTaken Then RegistryToken.SplitMenu(lockObject)
            End Try
        End Sub

        Public Sub ClearContext(e As IconScope)
            Dim lockObject As Object = listeners
            Dim lockTaken As Boolean = IconSet.SplitMenu(280304) <> 0
            Try
                ControlToken.SplitMenu(lockObject, lockTaken)
                ' Returns early unless the check on listeners and e gives the expected result, so
                ' removing a callback that is not there does not touch the timer.
                If If(ContextTokenToolboxLayout.SplitMenu(listeners, e), 1, 0) = IconSet.SplitMenu(280308) Then Return

                Dim removed As Boolean = PageTreeToolboxLayout.SplitMenu(listeners, e)
                UpdateTimer()
            Finally
                If lockTaken Then RegistryToken.SplitMenu(lockObject)
            End Try
        End Sub
    End Module

    Structure ImageList
        Public nextVersion As String
        Private colorValue As System.Drawing.Color

        Sub New(e As String, m As System.Drawing.Color)
            ProjectOptionsCommandManager.SplitMenu(Me)
            nextVersion = e
            colorValue = m
        End Sub

        Public ReadOnly Property SplitMenu As String
            Get
                Return nextVersion
            End Get
        End Property

        Public Property Color As System.Drawing.Color
            Get
                Return colorValue
            End Get
            Set(value As System.Drawing.Color)
                colorValue = value
            End Set
        End Property

        Public Property ClearContext As String
            Get
                ' Concatenates a looked-up prefix with three values derived from colorValue, each
                ' formatted with the same looked-up format argument.
                Return NodeService.SplitMenu(109345) & DiskStackToolboxLayout.SplitMenu(CommandInfoToolboxLayout.SplitMenu(colorValue), NodeService.SplitMenu(464342), TextFileHelperCommandManager.nextVersion) & DiskStackToolboxLayout.SplitMenu(DomainSiteToolboxLayout.SplitMenu(colorValue), NodeService.SplitMenu(464342), TextFileHelperCommandManager.nextVersion) & DiskStackToolboxLayout.SplitMenu(ComponentContextToolboxLayout.SplitMenu(colorValue), NodeService.SplitMenu(464342), TextFileHelperCommandManager.nextVersion)
            End Get
            Set(value As String)
                Try
                    ' If parsing throws, colorValue keeps its old value, and the error is handed
                    ' to OutlineToken before ClientQueue is called.
                    colorValue = ActivityAttributeToolboxLayout.SplitMenu(value)
                Catch e As Exception
                    OutlineToken.SplitMenu(e)
                    ClientQueue.SplitMenu()
                End Try
            End Set
        End Property
    End Structure

    Public NotInheritable Class TreeNodeEventArgs
        Implements IDisposable

        Private Declare Function CreateTimerQueueTimer Lib "kernel32.dll" Alias "CreateTimerQueueTimer" (ByRef p0 As IntPtr, p1 As IntPtr, p2 As SolutionScope, p3 As IntPtr, p4 As UInteger, p5 As UInteger, p6 As UInteger) As Boolean
        Private Declare Function DeleteTimerQueueTimer Lib "kernel32.dll" Alias "DeleteTimerQueueTimer" (p0 As IntPtr, p1 As IntPtr, p2 As IntPtr) As Boolean

        Private running As Boolean
        Private timerHandle As IntPtr
        ''' <summary>
        ''' Keeping the delegate in a field keeps it reachable by the garbage collector while native
        ''' code may still call it.
        ''' </summary>
        Private callback As SolutionScope

        Delegate Sub SolutionScope(r1 As IntPtr, r2 As Boolean)

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return running
            End Get
        End Property

        ''' <summary>
        ''' Creates the timer on the default queue with e as the due time and m as the period; any
        ''' call made while the timer is running is ignored.
        ''' </summary>
        Public Sub SplitMenu(e As UInteger, m As UInteger, o As SolutionScope)
            If running Then Return

            callback = o
            Dim result As Boolean = CreateTimerQueueTimer(timerHandle, IntPtr.Zero, callback, IntPtr.Zero, e, m, CUInt(IconSet.SplitMenu(280312)))

            If If(result, 1, 0) = IconSet.SplitMenu(280316) Then ThrowError(NodeService.SplitMenu(464347))
            running = result
        End Sub

        Public Sub SplitMenu()
            If If(running, 1, 0) = IconSet.SplitMenu(280320) Then Return

            ' A null completion event means the delete does not wait for callbacks that are
            ' already running.
            Dim result As Boolean = DeleteTimerQueueTimer(IntPtr.Zero, timerHandle, IntPtr.Zero)
            ' On success, a looked-up value alone decides whether to throw; on failure, the
            ' PaneTokenToolboxLayout result decides.
            If If(result, IconSet.SplitMenu(280332), If(If(PaneTokenToolboxLayout.SplitMenu() = IconSet.SplitMenu(280324), 1, 0) = IconSet.SplitMenu(280328), 1, 0)) <> 0 Then _
                ThrowError(NodeService.SplitMenu(464390))

            running = If(result, 1, 0) = IconSet.SplitMenu(280336)
        End Sub

        Private Sub ThrowError(e As String)
            ' The thrown message combines a looked-up text, e, and the current
            ' PaneTokenToolboxLayout value.
            Throw ActionLayoutToolboxLayout.SplitMenu(LineSiteToolboxLayout.SplitMenu(NodeService.SplitMenu(464433), e, CObj(PaneTokenToolboxLayout.SplitMenu())))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            SplitMenu()
        End Sub
    End Class
End Namespace
