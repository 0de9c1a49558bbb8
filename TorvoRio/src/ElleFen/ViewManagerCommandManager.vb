' Shares one FORM_YEDEKLEME_INFO reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class ViewManagerCommandManager

    Friend Shared nextVersion As TorvoRio.FORM_YEDEKLEME_INFO

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
