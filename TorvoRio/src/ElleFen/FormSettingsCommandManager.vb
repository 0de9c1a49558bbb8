' Shared TorvoRio.BASLA field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class FormSettingsCommandManager
    Friend Shared nextVersion As TorvoRio.BASLA

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
