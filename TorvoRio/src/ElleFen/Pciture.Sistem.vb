Namespace ElleFen

    Friend NotInheritable Class PcitureEventArgs

        Friend Shared Function SplitMenu(ByVal file As System.IO.FileInfo) As String
            Return file.FullName
        End Function

    End Class

End Namespace
