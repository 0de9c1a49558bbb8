' Returns the parameter count of e as a UIntPtr, so a two-parameter method gives 2; a Nothing
' array throws.
Namespace ElleFen
Friend NotInheritable Class TreeNodeDictionaryCommandManager
    Friend Shared Function SplitMenu(e As System.Reflection.ParameterInfo()) As System.UIntPtr
        Return New UIntPtr(CUInt(e.Length))
    End Function
End Class
End Namespace
