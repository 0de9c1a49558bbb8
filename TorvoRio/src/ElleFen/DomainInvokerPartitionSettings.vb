' Casts to FastReport's TableDataSource with CType, which throws InvalidCastException when the
' object is another type, while Nothing stays Nothing.
Namespace ElleFen
Friend NotInheritable Class DomainInvokerPartitionSettings

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As FastReport.Data.TableDataSource
        Return CType(controlNet, FastReport.Data.TableDataSource)
    End Function

End Class
End Namespace
