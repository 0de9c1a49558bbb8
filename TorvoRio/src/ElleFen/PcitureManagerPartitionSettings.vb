' Converts its Object argument to Control with CType; a non-Control object throws
' InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class PcitureManagerPartitionSettings
    Friend Shared Function SplitMenu(e As Object) As System.Windows.Forms.Control
        Return CType(e, Control)
    End Function
End Class
End Namespace
