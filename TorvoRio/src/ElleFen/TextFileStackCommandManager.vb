' Returns the RuntimeTypeHandle of TorvoRio.LISANS_SOZLESMESI, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class TextFileStackCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.LISANS_SOZLESMESI).TypeHandle
    End Function
End Class
End Namespace
