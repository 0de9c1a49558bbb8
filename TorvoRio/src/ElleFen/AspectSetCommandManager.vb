' Casts to EventHandler with CType, which throws InvalidCastException on a mismatch, while Nothing
' stays Nothing.
Namespace ElleFen
Friend NotInheritable Class AspectSetCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As EventHandler
        Return CType(controlNet, EventHandler)
    End Function

End Class
End Namespace
