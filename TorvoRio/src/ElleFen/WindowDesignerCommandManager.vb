' Returns the RuntimeTypeHandle of TorvoRio.FIRMA_BILGILERI, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class WindowDesignerCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FIRMA_BILGILERI).TypeHandle
    End Function
End Class
End Namespace
