Namespace ElleFen

    Friend NotInheritable Class PluginOptions

        Friend Shared Function SplitMenu(ByVal path As String) As System.IO.FileInfo
            Return New System.IO.FileInfo(path)
        End Function

    End Class

End Namespace
