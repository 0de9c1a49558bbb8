Imports FirebirdSql.Data.Services

Namespace ElleFen

    Friend NotInheritable Class NetworkEditor

        Friend Shared Function SplitMenu(ByVal connectionString As String) As FbBackup
            Return New FbBackup(connectionString)
        End Function

    End Class

End Namespace
