' Shares one DataGridViewColumnCollection reference program-wide, Nothing until assigned;
' SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class OptionsResolverPartitionSettings
    Friend Shared nextVersion As System.Windows.Forms.DataGridViewColumnCollection

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
