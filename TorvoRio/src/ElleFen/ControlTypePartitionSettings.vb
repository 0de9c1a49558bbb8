' Casts to CheckBox with TryCast, giving Nothing instead of throwing when the object is some other
' type.
Namespace ElleFen
Friend NotInheritable Class ControlTypePartitionSettings

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Windows.Forms.CheckBox
        Return TryCast(controlNet, System.Windows.Forms.CheckBox)
    End Function

End Class
End Namespace
