Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EmulatorContext

        Friend Shared Function SplitMenu(ByVal form As KASA_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

    Friend NotInheritable Class EmulatorEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.SonİkiHaftadakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class EmulatorHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator19 = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label10
        End Function

    End Class

    Friend NotInheritable Class EmulatorLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator16
        End Function

    End Class

    Friend NotInheritable Class EmulatorQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Button
            Return form.BTN_EKLE
        End Function

    End Class

    Friend NotInheritable Class EmulatorStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonÜçAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.ListeleToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class EmulatorTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_CARI
        End Function

    End Class

End Namespace
