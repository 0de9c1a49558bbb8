' Shared TorvoRio.RAPOR_BANKA_BAKIYELER field, Nothing until assigned; the private method is
' empty.
Namespace ElleFen
Friend NotInheritable Class DialogTableCommandManager
    Friend Shared nextVersion As TorvoRio.RAPOR_BANKA_BAKIYELER

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
