Imports FirebirdSql.Data.Services

Namespace ElleFen

    Friend NotInheritable Class SelectionDesigner

        Friend Shared Function SplitMenu(ByVal backup As FbBackup) As FbBackupFileCollection
            Return backup.BackupFiles
        End Function

    End Class

End Namespace
