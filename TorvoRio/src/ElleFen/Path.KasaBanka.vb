Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PathDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_GelirEkle = value
        End Sub

    End Class

    Friend NotInheritable Class PathDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Label
            Return form.Label1
        End Function

    End Class

    Friend NotInheritable Class PathInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_GenelGiderEkle
        End Function

    End Class

    Friend NotInheritable Class PathQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Button)
            form.BTN_SIL = value
        End Sub

    End Class

    Friend NotInheritable Class PathSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator3
        End Function

    End Class

    Friend NotInheritable Class PathTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonBirAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
