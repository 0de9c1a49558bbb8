Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class GroupLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ElleFen.ContextManager
            Return form.VSeperator2
        End Function

    End Class

    Partial Friend NotInheritable Class GroupTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ElleFen.DirectoryEditor)
            form.DirectoryEditor3 = value
        End Sub

    End Class

End Namespace
