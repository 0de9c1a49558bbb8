' Shares one IFormatProvider reference, Nothing until assigned; SplitMenu's body is empty.
Namespace ElleFen
Friend NotInheritable Class TextFileHelperCommandManager
    Friend Shared nextVersion As System.IFormatProvider

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
