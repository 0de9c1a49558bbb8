Imports FirebirdSql.Data.Services

Namespace ElleFen

    Friend NotInheritable Class Config

        Friend Shared Sub SplitMenu(ByVal service As FbService, ByVal value As String)
            service.ConnectionString = value
        End Sub

    End Class

End Namespace
