' Shared TorvoRio.GIDERLER_ANA field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class BuilderContextCommandManager
    Friend Shared nextVersion As TorvoRio.GIDERLER_ANA

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
