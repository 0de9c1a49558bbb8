' Shares one TorvoRio.DC_COMBO reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SelectionSettingsCommandManager

    Friend Shared nextVersion As TorvoRio.DC_COMBO

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
