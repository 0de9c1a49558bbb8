Namespace ElleFen

    Friend NotInheritable Class Paint

        Friend Shared Sub SplitMenu(ByVal list As ListControl, ByVal value As Object)
            list.DataSource = value
        End Sub

    End Class

End Namespace
