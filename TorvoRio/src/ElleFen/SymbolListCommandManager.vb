' Shares one CEK_SENET_DETAYLI_ARA reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class SymbolListCommandManager

    Friend Shared nextVersion As TorvoRio.CEK_SENET_DETAYLI_ARA

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
