' Returns the RuntimeTypeHandle of TorvoRio.KILIT_AC, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class SolutionEditorCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.KILIT_AC).TypeHandle
    End Function
End Class
End Namespace
