Namespace ElleFen

    Friend NotInheritable Class TextFileInfoPartitionSettings

        Friend Shared Function SplitMenu(ByVal dialog As FolderBrowserDialog) As DialogResult
            Return dialog.ShowDialog()
        End Function

    End Class

End Namespace
