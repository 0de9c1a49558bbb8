' Returns the RuntimeTypeHandle of TorvoRio.STOK_TOPLU_FIYAT, which is the same value on every
' call.
Namespace ElleFen
Friend NotInheritable Class ControlDictionaryCommandManager

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.STOK_TOPLU_FIYAT).TypeHandle
    End Function

End Class
End Namespace
