' Casts to Label with TryCast, giving Nothing instead of throwing when the object is some other
' type.
Namespace ElleFen
Friend NotInheritable Class DialogManagerCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Windows.Forms.Label
        Return TryCast(controlNet, System.Windows.Forms.Label)
    End Function

End Class
End Namespace
