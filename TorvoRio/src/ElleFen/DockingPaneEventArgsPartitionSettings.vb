' Casts to IDisposable with TryCast, giving Nothing when the object does not implement that
' interface.
Namespace ElleFen
Friend NotInheritable Class DockingPaneEventArgsPartitionSettings

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.IDisposable
        Return TryCast(controlNet, System.IDisposable)
    End Function

End Class
End Namespace
