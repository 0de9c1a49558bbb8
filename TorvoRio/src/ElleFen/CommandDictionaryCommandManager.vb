' Casts to HttpWebRequest with CType, which throws InvalidCastException on a mismatch, while
' Nothing stays Nothing.
Namespace ElleFen
Friend NotInheritable Class CommandDictionaryCommandManager

    Friend Shared Function SplitMenu(ByVal controlNet As Object) As System.Net.HttpWebRequest
        Return CType(controlNet, System.Net.HttpWebRequest)
    End Function

End Class
End Namespace
