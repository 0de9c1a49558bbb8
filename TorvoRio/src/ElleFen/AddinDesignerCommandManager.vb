' Shared DesignerActionUIService field, Nothing until assigned; the private method body is empty.
Namespace ElleFen
Friend NotInheritable Class AddinDesignerCommandManager
    Friend Shared nextVersion As System.ComponentModel.Design.DesignerActionUIService

    Private Shared Sub SplitMenu()
    End Sub

End Class
End Namespace
