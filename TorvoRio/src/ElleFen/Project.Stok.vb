Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProjectContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label_Toplam = value
        End Sub

    End Class

    Friend NotInheritable Class ProjectDesignerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label10 = value
        End Sub

    End Class

    Friend NotInheritable Class ProjectDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label7
        End Function

    End Class

    Friend NotInheritable Class ProjectEditorPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

    Friend NotInheritable Class ProjectFactoryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.AlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectHelper

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DC_COMBO)
            form.Combo_Ara_Grup_Gruplar = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectProviderPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.DataGridViewTextBoxColumn7 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectTableToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As DateTimePicker)
            form.DT_TARIH = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectType

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As RadioButton
            Return form.Option_Aktif
        End Function

    End Class

End Namespace
