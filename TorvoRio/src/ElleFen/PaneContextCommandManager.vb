' Casts its Object argument to DesignerActionUIService with DirectCast, so any other type throws
' InvalidCastException while Nothing passes through.
Namespace ElleFen
Friend NotInheritable Class PaneContextCommandManager
    Friend Shared Function SplitMenu(e As Object) As System.ComponentModel.Design.DesignerActionUIService
        Return DirectCast(e, System.ComponentModel.Design.DesignerActionUIService)
    End Function
End Class
End Namespace
