' Returns the RuntimeTypeHandle of TorvoRio.STOK_EKLE, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class BitmapFactoryCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.STOK_EKLE).TypeHandle
    End Function

End Class
End Namespace
