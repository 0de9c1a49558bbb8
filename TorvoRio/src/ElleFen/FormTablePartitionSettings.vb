' Casts to FastReport's DataBand with CType, which throws InvalidCastException on a mismatch,
' while Nothing stays Nothing.
Namespace ElleFen
Friend NotInheritable Class FormTablePartitionSettings

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As FastReport.DataBand
        Return CType(controlNet, FastReport.DataBand)
    End Function

End Class
End Namespace
