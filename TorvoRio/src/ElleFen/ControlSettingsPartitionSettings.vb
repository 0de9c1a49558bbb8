' Casts to System.Exception with CType, which throws InvalidCastException on a mismatch, while
' Nothing stays Nothing.
Namespace ElleFen
Friend NotInheritable Class ControlSettingsPartitionSettings

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Exception
        Return CType(controlNet, System.Exception)
    End Function

End Class
End Namespace
