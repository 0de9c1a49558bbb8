' Casts to ComboBox with TryCast, giving Nothing instead of throwing when the object is some other
' type.
Namespace ElleFen
Friend NotInheritable Class ConditionTableCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Windows.Forms.ComboBox
        Return TryCast(controlNet, System.Windows.Forms.ComboBox)
    End Function

End Class
End Namespace
