' Returns the RuntimeTypeHandle of TorvoRio.BARKOD_YAZDIR, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class AspectListCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.BARKOD_YAZDIR).TypeHandle
    End Function

End Class
End Namespace
