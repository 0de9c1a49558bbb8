Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DialogConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_CariTahsilat
        End Function

    End Class

    Friend NotInheritable Class DialogConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator5 = value
        End Sub

    End Class

    Friend NotInheritable Class DialogDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_TARIH
        End Function

    End Class

    Friend NotInheritable Class DialogFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_CariGelenHavale
        End Function

    End Class

    Friend NotInheritable Class DialogLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.ListeleToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class DialogSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_Kodu
        End Function

    End Class

    Friend NotInheritable Class DialogSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Button
            Return form.BTN_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class DialogStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As DC_COMBO)
            form.Combo_Cari = value
        End Sub

    End Class

    Friend NotInheritable Class DialogTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label10 = value
        End Sub

    End Class

End Namespace
