Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PathAttributeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As YILSONU_DEVIR, ByVal worker As System.ComponentModel.BackgroundWorker)
            form.BG_DEVIR = worker
        End Sub

    End Class

    Friend NotInheritable Class PathFactory

        Friend Shared Function SplitMenu(ByVal stream As System.IO.Stream, ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer) As Integer
            Return stream.Read(buffer, offset, count)
        End Function

    End Class

    Friend NotInheritable Class PathStream

        Friend Shared Sub SplitMenu(ByVal stream As System.IO.Stream, ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
            stream.Write(buffer, offset, count)
        End Sub

    End Class

End Namespace
