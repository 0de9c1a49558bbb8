' Returns the RuntimeTypeHandle of System.MulticastDelegate, which is the same value on every
' call.
Namespace ElleFen
Friend NotInheritable Class BookmarkHelperCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(MulticastDelegate).TypeHandle
    End Function

End Class
End Namespace
