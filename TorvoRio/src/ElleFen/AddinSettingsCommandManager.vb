' Returns the RuntimeTypeHandle of TorvoRio.STOK_TANIMLAR, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class AddinSettingsCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.STOK_TANIMLAR).TypeHandle
    End Function

End Class
End Namespace
