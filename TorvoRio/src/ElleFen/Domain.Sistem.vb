Namespace ElleFen

    Friend NotInheritable Class DomainStream

        Friend Shared Sub SplitMenu(ByVal path As String)
            System.IO.Directory.CreateDirectory(path)
        End Sub

    End Class

End Namespace
