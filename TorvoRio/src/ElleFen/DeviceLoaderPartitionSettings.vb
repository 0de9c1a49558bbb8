' Casts to TorvoRio.DC_COMBO with CType, which throws InvalidCastException on a mismatch, while
' Nothing stays Nothing.
Namespace ElleFen
Friend NotInheritable Class DeviceLoaderPartitionSettings

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As TorvoRio.DC_COMBO
        Return CType(controlNet, TorvoRio.DC_COMBO)
    End Function

End Class
End Namespace
