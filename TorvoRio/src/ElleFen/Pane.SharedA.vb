Namespace ElleFen

    Friend NotInheritable Class PaneTokenToolboxLayout

        Friend Shared Function SplitMenu() As Integer
            Return System.Runtime.InteropServices.Marshal.GetLastWin32Error()
        End Function

    End Class

End Namespace
