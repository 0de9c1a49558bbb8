Namespace ElleFen

    Friend NotInheritable Class RegistryToken

        Friend Shared Sub SplitMenu(ByVal lockObject As Object)
            System.Threading.Monitor.Exit(lockObject)
        End Sub

    End Class

End Namespace
