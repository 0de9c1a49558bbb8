Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DockingPaneDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.İşlemTürüAlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneEditor

        Friend Shared Function SplitMenu(ByVal deger As Object) As Decimal
            Return CDec(deger)
        End Function

    End Class

    Friend NotInheritable Class DockingPaneLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_CIKAN = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator3 = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Panel
            Return form.Panel6
        End Function

    End Class

    Friend NotInheritable Class DockingPaneTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class DockingPaneTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Button)
            form.Button_ParaSayma = value
        End Sub

    End Class

End Namespace
