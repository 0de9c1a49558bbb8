Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BuilderContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label22
        End Function

    End Class

    Friend NotInheritable Class BuilderConverter

        Friend Shared Function SplitMenu(ByVal form As BARKOD_YAZDIR) As DC_COMBO
            Return form.Combo_Etiketler
        End Function

    End Class

    Friend NotInheritable Class BuilderEditorPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.Button_IslemYap = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DCF_TEXT
            Return form.Text_KritikMiktar
        End Function

    End Class

    Friend NotInheritable Class BuilderInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label7 = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderLayoutPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_StokEkle = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As TabPage
            Return form.TabPage6
        End Function

    End Class

    Friend NotInheritable Class BuilderResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class BuilderService

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label_Toplam
        End Function

    End Class

    Friend NotInheritable Class BuilderSettingsPartitionSettings

        Friend Shared Function SplitMenu(ByVal stok As Cls_Stok, ByVal id As Long, ByVal name As String, ByVal picture As Image) As String
            Return stok.STOK_RESIM_EKBILGI_OLUSTUR(id, name, picture)
        End Function

    End Class

    Friend NotInheritable Class BuilderSite

        Friend Shared Function SplitMenu() As System.Text.StringBuilder
            Return New System.Text.StringBuilder()
        End Function

    End Class

    Friend NotInheritable Class BuilderTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Tanimlar = value
        End Sub

    End Class

End Namespace
