' Casts its Object argument to Form with DirectCast; other types throw InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class NodeSettingsPartitionSettings
    Friend Shared Function SplitMenu(e As Object) As System.Windows.Forms.Form
        Return DirectCast(e, Form)
    End Function
End Class
End Namespace
