' Shares one PropertyChangedEventHandler delegate, Nothing until assigned; SplitMenu's body is
' empty.
Namespace ElleFen
Friend NotInheritable Class ResourceScopeCommandManager

    Friend Shared nextVersion As System.ComponentModel.PropertyChangedEventHandler

    Private Shared Sub SplitMenu()

    End Sub
End Class
End Namespace
