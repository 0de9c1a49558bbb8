' Shared TorvoRio.GIRIS field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class ActionOptionsCommandManager
    Friend Shared nextVersion As TorvoRio.GIRIS

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
