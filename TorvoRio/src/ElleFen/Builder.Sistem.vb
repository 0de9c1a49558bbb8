Imports FirebirdSql.Data.FirebirdClient

Namespace ElleFen

    Friend NotInheritable Class BuilderFactory

        Friend Shared Sub SplitMenu()
            FbConnection.ClearAllPools()
        End Sub

    End Class

End Namespace
