' Shares one Byte array reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TextFileContextCommandManager

    Friend Shared nextVersion As System.Byte()

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
