' Returns the RuntimeTypeHandle of TorvoRio.SaysaTab, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class BookmarkProviderCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.SaysaTab).TypeHandle
    End Function

End Class
End Namespace
