' Casts to a Windows Forms Form with TryCast, giving Nothing instead of throwing when the object
' is some other type.
Namespace ElleFen
Friend NotInheritable Class DeploymentFactoryCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Windows.Forms.Form
        Return TryCast(controlNet, System.Windows.Forms.Form)
    End Function

End Class
End Namespace
