Imports FirebirdSql.Data.FirebirdClient
Imports FirebirdSql.Data.Services
Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ClientEditor

        Friend Shared Sub SplitMenu(ByVal files As FbBackupFileCollection, ByVal file As FbBackupFile)
            files.Add(file)
        End Sub

    End Class

End Namespace
