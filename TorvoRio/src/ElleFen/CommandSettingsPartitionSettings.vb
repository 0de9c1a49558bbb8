' Sets the caller's Decimal variable to zero through the ByRef parameter.
Namespace ElleFen
Friend NotInheritable Class CommandSettingsPartitionSettings

    Friend Shared Sub SplitMenu(ByRef netNext As Decimal)
        netNext = 0
    End Sub

End Class
End Namespace
