Namespace ElleFen
''' <summary>
''' A second declaration of this name in ElleFen compiles only if one of the declarations is
''' marked Partial.
''' </summary>
Friend NotInheritable Class MenuItemEventArgs
    Protected Friend Shared ReadOnly nextVersion As MenuItemEventArgs
End Class
End Namespace
