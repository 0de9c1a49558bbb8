' Shared TorvoRio.GIDER_HAREKET_DETAYLI_ARA field, Nothing until assigned; the private method is
' empty.
Namespace ElleFen
Friend NotInheritable Class GroupCommandManager
    Friend Shared nextVersion As TorvoRio.GIDER_HAREKET_DETAYLI_ARA

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
