Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolboxDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip3
        End Function

    End Class

    Friend NotInheritable Class ToolboxStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip3 = value
        End Sub

    End Class

End Namespace
