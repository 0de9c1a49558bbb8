' Casts its Object argument to ComboBox with DirectCast; other types throw InvalidCastException.
Namespace ElleFen
Friend NotInheritable Class OutlineSerializerCommandManager
    Friend Shared Function SplitMenu(e As Object) As System.Windows.Forms.ComboBox
        Return DirectCast(e, ComboBox)
    End Function
End Class
End Namespace
