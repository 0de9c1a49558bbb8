' Casts its Object argument to FastReport BarcodeObject with DirectCast; any other type throws
' InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class VectorServicePartitionSettings

    Friend Shared Function SplitMenu(e As Object) As FastReport.Barcode.BarcodeObject
        Return DirectCast(e, FastReport.Barcode.BarcodeObject)
    End Function
End Class
End Namespace
