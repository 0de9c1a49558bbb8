' Returns the RuntimeTypeHandle of TorvoRio.KULLANICI_HESAPLARI, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class PaneHelperCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.KULLANICI_HESAPLARI).TypeHandle
    End Function
End Class
End Namespace
