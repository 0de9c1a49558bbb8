' Shares one TorvoRio.HAKKINDA reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class MethodInvokerCommandManager

    Friend Shared nextVersion As TorvoRio.HAKKINDA

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
