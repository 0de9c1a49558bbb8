' Allocates a Message array of length elements, each a default Message structure; zero gives an
' empty array.
Namespace ElleFen
Friend NotInheritable Class LineInvokerCommandManager

    Friend Shared Function SplitMenu(ByVal length As Integer) As System.Windows.Forms.Message()
        Return New System.Windows.Forms.Message(length - 1) {}
    End Function

End Class
End Namespace
