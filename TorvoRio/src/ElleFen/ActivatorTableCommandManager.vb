' Returns the RuntimeTypeHandle of System.Object, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class ActivatorTableCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(Object).TypeHandle
    End Function

End Class
End Namespace
