Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AspectDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_KASA = value
        End Sub

    End Class

    Friend NotInheritable Class AspectDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

    Friend NotInheritable Class AspectEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As DC_TEXT
            Return form.TEXT1
        End Function

    End Class

    Friend NotInheritable Class AspectInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.BugünküHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class AspectLayoutToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As Button
            Return form.BTN_RAPOR
        End Function

    End Class

    Friend NotInheritable Class AspectOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class AspectStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel2 = value
        End Sub

    End Class

    Friend NotInheritable Class AspectTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.ÖnceEnYüksekGirenTutarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class AspectTypeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip2
        End Function

    End Class

End Namespace
