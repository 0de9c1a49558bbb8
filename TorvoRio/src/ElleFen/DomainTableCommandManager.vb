' Returns the RuntimeTypeHandle of DesignerActionUIService, which is the same value on every call.
Namespace ElleFen
Friend NotInheritable Class DomainTableCommandManager

    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(System.ComponentModel.Design.DesignerActionUIService).TypeHandle
    End Function

End Class
End Namespace
