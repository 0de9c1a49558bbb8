' Casts to System.Drawing.Icon with CType, which throws InvalidCastException on a mismatch, while
' Nothing stays Nothing.
Namespace ElleFen
Friend NotInheritable Class DeviceConverterPartitionSettings

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Drawing.Icon
        Return CType(controlNet, System.Drawing.Icon)
    End Function

End Class
End Namespace
