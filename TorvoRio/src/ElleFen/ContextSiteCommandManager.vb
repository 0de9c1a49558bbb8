' Casts to ListBox with TryCast, giving Nothing instead of throwing when the object is some other
' type.
Namespace ElleFen
Friend NotInheritable Class ContextSiteCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Windows.Forms.ListBox
        Return TryCast(controlNet, System.Windows.Forms.ListBox)
    End Function

End Class
End Namespace
