Namespace ElleFen

    Friend NotInheritable Class PartitionDictionaryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.TümFaturalarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class PartitionFactory

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_COMBO
            Return form.ComboSatirIndirim
        End Function

    End Class

    Friend NotInheritable Class PartitionOptionsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Cek_Tahsilat_Odeme = value
        End Sub

    End Class

End Namespace
