' Shared Charting.Chart field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class AspectContextPartitionSettings
    Friend Shared nextVersion As System.Windows.Forms.DataVisualization.Charting.Chart

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
