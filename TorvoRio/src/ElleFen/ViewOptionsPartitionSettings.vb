' Returns the RuntimeTypeHandle of TorvoRio.FORM_GERIBILDIRIM, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class ViewOptionsPartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FORM_GERIBILDIRIM).TypeHandle
    End Function
End Class
End Namespace
