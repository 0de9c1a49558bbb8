' Shared TorvoRio.GIDER_GOSTER field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class ConditionAttributePartitionSettings
    Friend Shared nextVersion As TorvoRio.GIDER_GOSTER

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
