Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MemoryCollectionProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DataGridViewTextBoxColumn)
            form.C_TARIH = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Button)
            form.Button_Ekle = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryEditorToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator11
        End Function

    End Class

    Friend NotInheritable Class MemoryInvokerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label13 = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryOptions

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Kefil_Telefon
        End Function

    End Class

End Namespace
