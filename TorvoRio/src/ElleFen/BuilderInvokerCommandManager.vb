' Returns the length of a FieldInfo array; passing Nothing throws NullReferenceException.
Namespace ElleFen
Friend NotInheritable Class BuilderInvokerCommandManager

    Friend Shared Function SplitMenu(ByVal x As System.Reflection.FieldInfo()) As Integer
        Return x.Length
    End Function

End Class
End Namespace
