Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DiskCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DC_TEXT
            Return form.Text_IslemNo
        End Function

    End Class

    Friend NotInheritable Class DiskDesigner

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_12
        End Function

    End Class

    Friend NotInheritable Class DiskEditorProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Label
            Return form.LBL_ALIS_ISKONTO
        End Function

    End Class

    Friend NotInheritable Class DiskInfo

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_5
        End Function

    End Class

    Friend NotInheritable Class DiskInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_KASAADI
        End Function

    End Class

    Friend NotInheritable Class DiskQueueProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Label
            Return form.LBL_CIKANMIKTAR
        End Function

    End Class

    Friend NotInheritable Class DiskScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ACIKLAMA = value
        End Sub

    End Class

End Namespace
