Namespace ElleFen

    Friend NotInheritable Class ToolboxDictionaryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
            form.Visible = value
        End Sub

    End Class

End Namespace
