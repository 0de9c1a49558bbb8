Namespace ElleFen

    Friend NotInheritable Class ContextOptionsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
            form.Visible = value
        End Sub

    End Class

End Namespace
