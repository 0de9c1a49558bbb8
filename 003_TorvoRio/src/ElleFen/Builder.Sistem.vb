Imports FirebirdSql.Data.FirebirdClient
Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BuilderFactory

        Friend Shared Sub SplitMenu()
            FbConnection.ClearAllPools()
        End Sub

    End Class

End Namespace
