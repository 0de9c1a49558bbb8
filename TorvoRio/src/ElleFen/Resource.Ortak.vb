Namespace ElleFen

    Friend NotInheritable Class ResourceHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal appearance As FlatButtonAppearance, ByVal value As Color)
            appearance.CheckedBackColor = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceResolver

        Friend Shared Function SplitMenu(ByVal value As Object) As String
            Return value.ToString()
        End Function

    End Class

    Friend NotInheritable Class ResourceStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As String)
            control.Text = value
        End Sub

    End Class

End Namespace
