' Casts to TextBox with CType, which throws InvalidCastException on a mismatch, while Nothing
' stays Nothing.
Namespace ElleFen
Friend NotInheritable Class ConfigListCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Windows.Forms.TextBox
        Return CType(controlNet, System.Windows.Forms.TextBox)
    End Function

End Class
End Namespace
