' Converts to TargetInvocationException with TryCast, so any other exception or object yields
' Nothing instead of throwing.
Namespace ElleFen
Friend NotInheritable Class TemplateDictionaryCommandManager
    Friend Shared Function SplitMenu(e As Object) As System.Reflection.TargetInvocationException
        Return TryCast(e, System.Reflection.TargetInvocationException)
    End Function
End Class
End Namespace
