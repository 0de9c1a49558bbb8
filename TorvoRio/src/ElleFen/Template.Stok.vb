Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TemplateAttributePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewTextBoxColumn
            Return form.C_TUR
        End Function

    End Class

    Friend NotInheritable Class TemplateCollectionPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Timer)
            form.Timer1 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label20 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Panel)
            form.Panel_Butonlar = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateLayoutPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As ProgressBar
            Return form.ProgressBar1
        End Function

    End Class

    Friend NotInheritable Class TemplateListPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_ListeDizayn = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label5
        End Function

    End Class

    Friend NotInheritable Class TemplateStackPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewTextBoxColumn)
            form.Column1 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateTableConditionTable

        Friend Shared Sub SplitMenu(ByVal box As GroupBox, ByVal value As Boolean)
            box.TabStop = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateTreePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_StokSatis
        End Function

    End Class

End Namespace
