Namespace ElleFen

    Friend NotInheritable Class ComponentContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal color As Color) As Byte
            Return color.B
        End Function

    End Class

    Friend NotInheritable Class ComponentDictionary

        ' Stands for My.Forms; its own SplitMenu member (the form property) differs per site, so the
        ' result is typed Object and each site binds late.
        Friend Shared ReadOnly Property SplitMenu As Object
            Get
                Return My.Forms
            End Get
        End Property

    End Class

    Friend NotInheritable Class ComponentOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Boolean)
            grid.AllowUserToAddRows = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentToken

        Friend Shared Sub SplitMenu(ByVal button As ButtonBase, ByVal value As Image)
            button.Image = value
        End Sub

    End Class

End Namespace
