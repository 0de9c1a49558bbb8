' Casts its Object argument to a PropertyChangedEventHandler delegate with DirectCast; other
' delegate or object types throw InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class ViewListCommandManager
    Friend Shared Function SplitMenu(e As Object) As System.ComponentModel.PropertyChangedEventHandler
        Return DirectCast(e, System.ComponentModel.PropertyChangedEventHandler)
    End Function
End Class
End Namespace
