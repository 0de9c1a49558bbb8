Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class OptionsCollectionPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Label)
            form.LBL_TOPLAMSTOK = value
        End Sub

    End Class

    Friend NotInheritable Class OptionsContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.EnYüksekMiktarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class OptionsDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Timer
            Return form.Timer1
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsInfoPartitionSettings

        Friend Shared Sub SplitMenu(ByVal functions As Class1, ByVal box As TextBox, ByVal firstThree As String, ByVal companyCode As String)
            functions.EAN13_URET(box, firstThree, companyCode)
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsSettingsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label11 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsStack

        Friend Shared Function SplitMenu() As DataTable
            Return New DataTable()
        End Function

    End Class

End Namespace
