Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FileProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As ANA)
            form.Hide()
        End Sub

    End Class

    Friend NotInheritable Class FileTree

        Friend Shared nextVersion As EmulatorSite

        Friend Enum EmulatorSite
            nextVersion
        End Enum

    End Class

End Namespace
