Imports FirebirdSql.Data.FirebirdClient

Namespace ElleFen

    Partial Friend NotInheritable Class ContextStream

        Friend Shared Function SplitMenu(ByVal builder As FbConnectionStringBuilder) As String
            Return builder.ConnectionString
        End Function

    End Class

End Namespace
