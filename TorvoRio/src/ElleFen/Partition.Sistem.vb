Namespace ElleFen

    Friend NotInheritable Class PartitionSite

        Friend Shared Function SplitMenu(ByVal tarih As Date) As Integer
            Return tarih.Minute
        End Function

    End Class

    Friend NotInheritable Class PartitionTreePartitionSettings

        Friend Shared Function SplitMenu(ByVal dialog As FolderBrowserDialog) As String
            Return dialog.SelectedPath
        End Function

    End Class

End Namespace
