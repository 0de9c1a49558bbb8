' Shared DesignerActionListCollection field, Nothing until assigned; the private method body is
' empty.
Namespace ElleFen
Friend NotInheritable Class DeviceTableCommandManager
    Friend Shared nextVersion As System.ComponentModel.Design.DesignerActionListCollection

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
