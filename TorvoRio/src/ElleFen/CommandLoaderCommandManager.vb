' Casts to TorvoRio.DC_COMBO with TryCast, giving Nothing instead of throwing when the object is
' another type.
Namespace ElleFen
Friend NotInheritable Class CommandLoaderCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As TorvoRio.DC_COMBO
        Return TryCast(controlNet, TorvoRio.DC_COMBO)
    End Function

End Class
End Namespace
