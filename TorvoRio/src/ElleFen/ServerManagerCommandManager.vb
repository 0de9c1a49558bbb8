' Shares one FORM_GRID_DIZAYN reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ServerManagerCommandManager

    Friend Shared nextVersion As TorvoRio.FORM_GRID_DIZAYN

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
