Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ConnectionResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Button)
            form.BTN_GOSTER = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ConnectionSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator4 = value
        End Sub

    End Class

End Namespace
