Imports FirebirdSql.Data.Services

Namespace ElleFen

    Friend NotInheritable Class ClientEditor

        Friend Shared Sub SplitMenu(ByVal files As FbBackupFileCollection, ByVal file As FbBackupFile)
            files.Add(file)
        End Sub

    End Class

End Namespace
