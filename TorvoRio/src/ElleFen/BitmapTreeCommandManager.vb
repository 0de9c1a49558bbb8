' Returns the RuntimeTypeHandle of TorvoRio.CARI_GOSTER, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class BitmapTreeCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.CARI_GOSTER).TypeHandle
    End Function

End Class
End Namespace
