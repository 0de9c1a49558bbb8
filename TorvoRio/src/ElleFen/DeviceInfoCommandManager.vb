' Shared TorvoRio.KILIT_AC field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class DeviceInfoCommandManager
    Friend Shared nextVersion As TorvoRio.KILIT_AC

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
