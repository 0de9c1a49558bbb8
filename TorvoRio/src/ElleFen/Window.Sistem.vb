Imports FirebirdSql.Data.Services

Namespace ElleFen

    Friend NotInheritable Class WindowStack

        Friend Shared Sub SplitMenu(ByVal restore As FbRestore, ByVal value As Integer)
            restore.PageSize = value
        End Sub

    End Class

End Namespace
