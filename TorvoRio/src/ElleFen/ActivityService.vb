Imports System.Text
Imports System.Runtime.InteropServices

Namespace ElleFen
''' <summary>
''' Windows API imports and debugger checks. CloseStream throws when CloseBitmap reports a debugger.
''' </summary>
Friend NotInheritable Class ActivityService

    Friend Shared nextVersion As UInteger
    Friend Shared firstCaption As UInteger
    Friend Shared ab As Integer
    ''' <summary>
    ''' Shared so the window callback can report a match back to CloseBitmap across the native
    ''' enumeration.
    ''' </summary>
    Private Shared ac As Boolean

    <DllImport("kernel32.dll", EntryPoint:="SetLastError", ExactSpelling:=True)> _
    Friend Shared Sub SetLastError(ByVal dwErrorCode As UInteger)
    End Sub

    <DllImport("kernel32.dll", EntryPoint:="CloseHandle", ExactSpelling:=True)> _
    Friend Shared Function CloseHandle(ByVal hObject As IntPtr) As Integer
    End Function

    <DllImport("kernel32.dll", EntryPoint:="OpenProcess", ExactSpelling:=True)> _
    Friend Shared Function OpenProcess(ByVal dwDesiredAccess As UInteger, ByVal bInheritHandle As Integer, ByVal dwProcessId As UInteger) As IntPtr
    End Function

    <DllImport("kernel32.dll", EntryPoint:="GetCurrentProcessId", ExactSpelling:=True)> _
    Friend Shared Function GetCurrentProcessId() As UInteger
    End Function

    <DllImport("kernel32.dll", EntryPoint:="LoadLibrary", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Friend Shared Function LoadLibrary(ByVal lpLibFileName As String) As IntPtr
    End Function

    ''' <summary>
    ''' The same export lookup is declared with several return types. The marshaller turns the
    ''' returned pointer into that delegate, so each delegate signature must match the native
    ''' procedure it is used with. A name that is not found comes back as Nothing, which is why
    ''' callers test IsNot Nothing.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="GetProcAddress", ExactSpelling:=True, CharSet:=CharSet.Ansi)> _
    Friend Shared Function GetProcAddress(ByVal hModule As IntPtr, ByVal lpProcName As String) As TemplateSet
    End Function

    <DllImport("kernel32.dll", EntryPoint:="GetProcAddress", ExactSpelling:=True, CharSet:=CharSet.Ansi)> _
    Friend Shared Function GetProcAddress_UInt(ByVal hModule As IntPtr, ByVal lpProcName As String) As TemplateToken
    End Function

    <DllImport("kernel32.dll", EntryPoint:="GetProcAddress", ExactSpelling:=True, CharSet:=CharSet.Ansi)> _
    Friend Shared Function GetProcAddress_Bool(ByVal hModule As IntPtr, ByVal lpProcName As String) As StoreDesigner
    End Function

    <DllImport("kernel32.dll", EntryPoint:="GetProcAddress", ExactSpelling:=True, CharSet:=CharSet.Ansi)> _
    Friend Shared Function GetProcAddress_Int(ByVal hModule As IntPtr, ByVal lpProcName As String) As EmulatorOptions
    End Function

    <DllImport("kernel32.dll", EntryPoint:="GetProcAddress", ExactSpelling:=True, CharSet:=CharSet.Ansi)> _
    Friend Shared Function GetProcAddress_Void(ByVal hModule As IntPtr, ByVal lpProcName As String) As StreamSet
    End Function

    <DllImport("kernel32.dll", EntryPoint:="GetProcAddress", ExactSpelling:=True, CharSet:=CharSet.Ansi)> _
    Friend Shared Function GetProcAddress_Enum(ByVal hModule As IntPtr, ByVal lpProcName As String) As TextFileSerializer
    End Function

    <DllImport("user32.dll", EntryPoint:="GetClassName", CharSet:=CharSet.Auto)> _
    Friend Shared Function GetClassName(ByVal hWnd As IntPtr, ByVal lpClassName As StringBuilder, ByVal nMaxCount As Integer) As Integer
    End Function


    ''' <summary>
    ''' Callback for the window enumeration. It compares each window's class name with the list and
    ''' sets ac on a match. Its return value tells the enumerator whether to go on.
    ''' </summary>
    Private Shared Function SplitMenu(ByVal e As IntPtr, ByVal m As IntPtr) As Integer
        Dim pDebuggers = {NodeService.SplitMenu(566857)}
        Dim cn = ClearContext(e)
        For Each x As String In pDebuggers
            If cn = x Then
                ac = IconSet.SplitMenu(378536) <> 0
                Return IconSet.SplitMenu(378540)
            End If
        Next
        Return IconSet.SplitMenu(378548)
    End Function

    ''' <summary>
    ''' GetClassName writes no more than the builder's capacity, so a longer class name is cut off
    ''' and will not equal a full name in the list. Its return value is ignored.
    ''' </summary>
    Friend Shared Function ClearContext(ByVal e As IntPtr) As String
        Dim n As StringBuilder = ProjectSerializerPartitionSettings.SplitMenu(IconSet.SplitMenu(378552))
        Dim temp As Integer = GetClassName(e, n, ConfigDesignerPartitionSettings.SplitMenu(n))
        Return ResourceResolver.SplitMenu(n)
    End Function

    ''' <summary>
    ''' Check whether process is being debugged or not
    ''' </summary>
    Friend Shared Sub CloseStream()
        If CloseBitmap() Then
            Dim e As String = NodeService.SplitMenu(566872)
            Throw ActionLayoutToolboxLayout.SplitMenu(LineSiteToolboxLayout.SplitMenu(NodeService.SplitMenu(566889), e, ""))
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order and the first positive one returns. Any exception is swallowed by
    ''' the outer Catch and falls through to the final Return.
    ''' </summary>
    Friend Shared Function CloseBitmap() As Boolean
        Try
            If SymbolSettingsPartitionSettings.SplitMenu() Then
                Return IconSet.SplitMenu(378556) <> 0
            End If

            Dim imgh As IntPtr = LoadLibrary(NodeService.SplitMenu(567023))

            Dim isDebuggerPresentFunc As EmulatorOptions = GetProcAddress_Int(imgh, NodeService.SplitMenu(567048))
            If isDebuggerPresentFunc IsNot Nothing Then
                If ReferenceTypePartitionSettings.SplitMenu(isDebuggerPresentFunc) <> 0 Then
                    Return IconSet.SplitMenu(378560) <> 0
                End If
            End If

            Dim procId As UInteger = GetCurrentProcessId()
            ' This handle is needed only by the remote check below, which runs only when the
            ' handle passes the IntPtr.Zero test.
            Dim hProcess As IntPtr = OpenProcess(IconSet.SplitMenu(378564), IconSet.SplitMenu(378568), procId)
            Dim CheckRemoteDebuggerPresent As StoreDesigner
            Dim debuggerPresent As Integer

            If SymbolOptionsPartitionSettings.SplitMenu(hProcess, IntPtr.Zero) Then
                Try

                    CheckRemoteDebuggerPresent = GetProcAddress_Bool(imgh, NodeService.SplitMenu(567083))
                    If CheckRemoteDebuggerPresent IsNot Nothing Then
                        debuggerPresent = IconSet.SplitMenu(378572)
                        If ConnectionListPartitionSettings.SplitMenu(CheckRemoteDebuggerPresent, hProcess, debuggerPresent) <> 0 AndAlso debuggerPresent <> 0 Then
                            Return IconSet.SplitMenu(378576) <> 0
                        End If
                    End If

                Finally
                    ' Runs even when the Return above leaves the block, so the process handle is
                    ' always closed once it has been used.
                    Dim closeResult As Integer = CloseHandle(hProcess)
                End Try
            End If

            Dim IsVistaDebugger As Boolean = IconSet.SplitMenu(378580) <> 0
            ' Only an exception from this call changes the flag. A normal return, whether it
            ' succeeds or fails, leaves the flag as set above.
            Try
                Dim invalidCloseResult As Integer = CloseHandle(New IntPtr(IconSet.SplitMenu(378584)))
            Catch
                IsVistaDebugger = IconSet.SplitMenu(378588) <> 0
            End Try

            If IsVistaDebugger Then
                Return IconSet.SplitMenu(378592) <> 0
            End If

            Try

                Dim otherModule As IntPtr = LoadLibrary(NodeService.SplitMenu(567136))
                Dim enumFunc As TextFileSerializer = GetProcAddress_Enum(otherModule, NodeService.SplitMenu(567157))

                If enumFunc IsNot Nothing Then
                    ' ac gets its starting value before enumerating, because the callback changes
                    ' it only on a match.
                    ac = IconSet.SplitMenu(378596) <> 0

                    Dim EnumAnswer As Integer = MemoryTypePartitionSettings.SplitMenu(enumFunc, New MemoryFactory(AddressOf SplitMenu), IntPtr.Zero)

                    If ac Then
                        Return IconSet.SplitMenu(378600) <> 0
                    End If
                End If

            Catch

            End Try

        Catch
        End Try
        Return IconSet.SplitMenu(378604) <> 0
    End Function

    ''' <summary>
    ''' Sequential layout with six pointer-sized fields. Their count and order fix the size and
    ''' offsets the native side writes to, so fields must not be added or reordered.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Friend NotInheritable Class StoreSerializer
        Friend Reserved1 As IntPtr
        Friend PebBaseAddress As IntPtr
        Friend Reserved2 As IntPtr
        Friend Reserved3 As IntPtr
        Friend UniqueProcessId As IntPtr
        Friend Reserved4 As IntPtr
    End Class

    Friend Delegate Function EmulatorOptions() As Integer
    Friend Delegate Function MemoryFactory(ByVal wnd As IntPtr, ByVal lParam As IntPtr) As Integer
    Friend Delegate Function StoreDesigner(ByVal hProcess As IntPtr, ByRef pbDebuggerPresent As Integer) As Integer
    Friend Delegate Sub StreamSet(<MarshalAs(UnmanagedType.LPStr)> ByVal lpOutputString As String)
    Friend Delegate Function TemplateSet(ByVal ProcessHandle As IntPtr, ByVal ProcessInformationClass As Integer, ByVal ProcessInformation As StoreSerializer, ByVal ProcessInformationLength As UInteger, <Out()> ByRef ReturnLength As UInteger) As Integer
    Friend Delegate Function TemplateToken(ByVal ProcessHandle As IntPtr, ByVal ProcessInformationClass As Integer, <Out()> ByRef debugPort As UInteger, ByVal ProcessInformationLength As UInteger, <Out()> ByRef ReturnLength As UInteger) As Integer
    ''' <summary>
    ''' The MemoryFactory passed in here is created inline in CloseBitmap and is referenced only for
    ''' the length of that call.
    ''' </summary>
    Friend Delegate Function TextFileSerializer(ByVal lpEnumFunc As MemoryFactory, ByVal lParam As IntPtr) As Integer

End Class

End Namespace
