' Shared MemoryStream field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class FunctionSetCommandManager
    Friend Shared nextVersion As System.IO.MemoryStream

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
