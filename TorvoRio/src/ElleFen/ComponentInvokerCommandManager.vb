' Casts to ConstructorInfo with CType, which throws InvalidCastException when the object is some
' other type, while Nothing stays Nothing.
Namespace ElleFen
Friend NotInheritable Class ComponentInvokerCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Reflection.ConstructorInfo
        Return CType(controlNet, System.Reflection.ConstructorInfo)
    End Function

End Class
End Namespace
