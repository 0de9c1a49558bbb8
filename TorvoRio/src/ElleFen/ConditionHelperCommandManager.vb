' Shared TorvoRio.GIDER_EKLE field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class ConditionHelperCommandManager
    Friend Shared nextVersion As TorvoRio.GIDER_EKLE

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
