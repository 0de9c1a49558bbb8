' Returns the RuntimeTypeHandle of TorvoRio.DOVIZ_KURLARI, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class ActivatorDictionaryCommandManager

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.DOVIZ_KURLARI).TypeHandle
    End Function

End Class
End Namespace
