' Shared Hashtable field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class ConfigInfoCommandManager
    Friend Shared nextVersion As System.Collections.Hashtable

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
