Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssemblyInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator12 = value
        End Sub

    End Class

End Namespace
