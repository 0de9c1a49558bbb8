' Casts to System.IO.Stream with TryCast, giving Nothing instead of throwing when the object is
' another type.
Namespace ElleFen
Friend NotInheritable Class GroupCollectionCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.IO.Stream
        Return TryCast(controlNet, System.IO.Stream)
    End Function

End Class
End Namespace
