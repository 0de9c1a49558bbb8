Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NodeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Kasa_Kartlari = value
        End Sub

    End Class

    Friend NotInheritable Class NodeContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator13 = value
        End Sub

    End Class

    Friend NotInheritable Class NodeEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.SıfırlaToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class NodeQueue

        Friend Shared Function SplitMenu(ByVal sinif As Class1, ByVal tutar As Decimal) As String
            Return sinif.yaziyaCevir(tutar)
        End Function

    End Class

    Friend NotInheritable Class NodeSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridView)
            form.DGV_BANKA = value
        End Sub

    End Class

    Friend NotInheritable Class NodeSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_BANKABAKIYE = value
        End Sub

    End Class

    Friend NotInheritable Class NodeStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator4
        End Function

    End Class

    Partial Friend NotInheritable Class NodeTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As System.Drawing.Size)
            form.Size = value
        End Sub

    End Class

End Namespace
