Imports FirebirdSql.Data.FirebirdClient

Namespace ElleFen

    Friend NotInheritable Class AddinSite

        Friend Shared Sub SplitMenu(ByVal connection As FbConnection)
            connection.Close()
        End Sub

    End Class

End Namespace
