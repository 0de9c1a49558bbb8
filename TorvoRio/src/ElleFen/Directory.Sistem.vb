Namespace ElleFen

    Friend NotInheritable Class DirectoryLayout

        Friend Shared Function SplitMenu(ByVal stream As System.IO.Stream) As Long
            Return stream.Length
        End Function

    End Class

    Friend NotInheritable Class DirectoryLoader

        Friend Shared Function SplitMenu(ByVal tarih As Date) As String
            Return tarih.ToShortDateString()
        End Function

    End Class

End Namespace
