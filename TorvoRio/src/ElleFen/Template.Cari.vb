Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TemplateConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator5 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_VirmanGiris
        End Function

    End Class

    Friend NotInheritable Class TemplateSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Panel)
            form.Panel3 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label2 = value
        End Sub

    End Class

End Namespace
