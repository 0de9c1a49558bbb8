Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PageInfoPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As TabControl
            Return form.TabControl2
        End Function

    End Class

    Partial Friend NotInheritable Class PageListPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As RadioButton
            Return form.OPT_TUTAR
        End Function

    End Class

    Partial Friend NotInheritable Class PageManagerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_BarkodYazdir
        End Function

    End Class

    Friend NotInheritable Class PageSetToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.TEXT_STOKADI = value
        End Sub

    End Class

    Friend NotInheritable Class PageStackPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Button)
            form.Button_Kaydet_Birim = value
        End Sub

    End Class

    Friend NotInheritable Class PageTable

        Friend Shared Sub SplitMenu(ByVal path As String)
            System.IO.File.Delete(path)
        End Sub

    End Class

    Friend NotInheritable Class PageType

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As DC_TEXT
            Return form.Text_EvrakNo
        End Function

    End Class

End Namespace
