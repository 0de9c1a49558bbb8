' Shared List(Of Short) field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class ControlListCommandManager
    Friend Shared nextVersion As System.Collections.Generic.List(Of Short)

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
