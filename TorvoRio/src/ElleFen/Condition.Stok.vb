Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConditionAttribute

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DCF_TEXT
            Return form.Text_KritikMiktar
        End Function

    End Class

    Friend NotInheritable Class ConditionCollectionPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.DataGridViewTextBoxColumn5 = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionHelperToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label15
        End Function

    End Class

    Friend NotInheritable Class ConditionListPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_StokAlis
        End Function

    End Class

    Friend NotInheritable Class ConditionManagerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator1 = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewTextBoxColumn
            Return form.DataGridViewTextBoxColumn1
        End Function

    End Class

    Friend NotInheritable Class ConditionScopePartitionSettings

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_Stok, ByVal id As Long, ByVal description As String, ByVal feature As String, ByVal picture As String)
            sql.STOK_KARTI_EK_BILGI_EKLE(id, description, feature, picture)
        End Sub

    End Class

    Friend NotInheritable Class ConditionSerializerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class ConditionSetPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_GIREN = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.TEXT_KODU = value
        End Sub

    End Class

End Namespace
