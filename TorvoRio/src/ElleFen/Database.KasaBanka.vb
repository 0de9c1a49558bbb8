Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DatabaseConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridViewTextBoxColumn
            Return form.C_CARI
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnDüşükGirenTutarToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Button)
            form.BTN_GOSTER = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMTURU = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator16 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_VirmanCikis = value
        End Sub

    End Class

End Namespace
