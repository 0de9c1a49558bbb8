Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ComponentDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Button
            Return form.BTN_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class ComponentQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_HizliAra = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.LBL_TOPLAMKAYIT
        End Function

    End Class

    Friend NotInheritable Class ComponentTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Panel
            Return form.Panel3
        End Function

    End Class

End Namespace
