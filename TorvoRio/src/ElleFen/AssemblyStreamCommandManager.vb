' Shared List(Of Decimal) field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class AssemblyStreamCommandManager
    Friend Shared nextVersion As System.Collections.Generic.List(Of Decimal)

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
