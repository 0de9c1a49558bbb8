Namespace ElleFen

    Friend NotInheritable Class SupportedOs

        Friend Shared Sub SplitMenu(ByVal list As ListControl, ByVal value As Object)
            list.ValueMember = CStr(value)
        End Sub

    End Class

End Namespace
