' Casts to HttpWebResponse with CType, which throws InvalidCastException on a mismatch, while
' Nothing stays Nothing.
Namespace ElleFen
Friend NotInheritable Class BuilderDesignerCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Net.HttpWebResponse
        Return CType(controlNet, System.Net.HttpWebResponse)
    End Function

End Class
End Namespace
