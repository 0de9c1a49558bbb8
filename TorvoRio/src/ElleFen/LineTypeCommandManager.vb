' Casts to MethodInfo with CType, which throws InvalidCastException on a mismatch, while Nothing
' stays Nothing.
Namespace ElleFen
Friend NotInheritable Class LineTypeCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Reflection.MethodInfo
        Return CType(controlNet, System.Reflection.MethodInfo)
    End Function

End Class
End Namespace
