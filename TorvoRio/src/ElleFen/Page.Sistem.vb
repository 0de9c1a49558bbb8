Namespace ElleFen

    Friend NotInheritable Class PageToken

        Friend Shared Sub SplitMenu(ByVal stream As System.IO.Stream, ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
            stream.Write(buffer, offset, count)
        End Sub

    End Class

End Namespace
