Namespace ElleFen

    Friend NotInheritable Class SymbolInvoker

        Friend Shared Function SplitMenu(ByVal path As String) As Boolean
            Return System.IO.Directory.Exists(path)
        End Function

    End Class

End Namespace
