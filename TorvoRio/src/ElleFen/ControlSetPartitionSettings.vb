' Allocates a TreeNode array of length slots, all Nothing; zero gives an empty array and a
' negative length fails.
Namespace ElleFen
Friend NotInheritable Class ControlSetPartitionSettings

    Friend Shared Function SplitMenu(ByVal length As Integer) As System.Windows.Forms.TreeNode()
        Return New System.Windows.Forms.TreeNode(length - 1) {}
    End Function

End Class
End Namespace
