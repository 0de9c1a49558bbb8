Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConditionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label1 = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator6 = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Button
            Return form.BTN_EKLE
        End Function

    End Class

    Friend NotInheritable Class ConditionLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label4 = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class ConditionSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.SonBirYıldakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ConditionStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ElleFen.ContextManager
            Return form.VSeperator4
        End Function

    End Class

End Namespace
