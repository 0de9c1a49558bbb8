Namespace ElleFen

    Friend NotInheritable Class SystemSerializer

        Friend Shared Sub SplitMenu(ByVal list As ListControl, ByVal value As Object)
            list.DisplayMember = CStr(value)
        End Sub

    End Class

End Namespace
