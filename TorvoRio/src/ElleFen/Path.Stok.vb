Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PathDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_StokEkle
        End Function

    End Class

    Friend NotInheritable Class PathInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label22 = value
        End Sub

    End Class

    Friend NotInheritable Class PathLayoutProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class PathOptions

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_TEXT
            Return form.Text_Barkodu
        End Function

    End Class

    Friend NotInheritable Class PathScopePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_KDV = value
        End Sub

    End Class

    Friend NotInheritable Class PathSettingsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As TabPage
            Return form.TabPage4
        End Function

    End Class

End Namespace
