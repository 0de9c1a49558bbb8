Imports FirebirdSql.Data.FirebirdClient
Imports FirebirdSql.Data.Services

Namespace ElleFen

    Friend NotInheritable Class BookmarkEditor

        Friend Shared Sub SplitMenu(ByVal builder As FbConnectionStringBuilder, ByVal value As String)
            builder.ConnectionString = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkInfo

        Friend Shared Function SplitMenu(ByVal text As String, ByVal length As Integer) As String
            Return Microsoft.VisualBasic.Right(text, length)
        End Function

    End Class

    Friend NotInheritable Class BookmarkSettings

        Friend Shared Sub SplitMenu(ByVal backup As FbBackup)
            backup.Execute()
        End Sub

    End Class

End Namespace
