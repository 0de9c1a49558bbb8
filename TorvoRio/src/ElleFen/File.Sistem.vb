Imports FirebirdSql.Data.Services

Namespace ElleFen

    Friend NotInheritable Class FileEventArgs

        Friend Shared Function SplitMenu(ByVal stream As System.IO.Stream, ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer) As Integer
            Return stream.Read(buffer, offset, count)
        End Function

    End Class

    Friend NotInheritable Class FileProvider

        Friend Shared Function SplitMenu(ByVal path As String, ByVal length As Integer) As FbBackupFile
            Return New FbBackupFile(path, length)
        End Function

    End Class

    Friend NotInheritable Class FileProviderPartitionSettings

        Friend Shared Function SplitMenu() As Color
            Return Color.White
        End Function

    End Class

End Namespace
