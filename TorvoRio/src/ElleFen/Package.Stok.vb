Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PackageAttributePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DC_TEXT)
            form.Text_Tur = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageEditorPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.BTN_GOSTER
        End Function

    End Class

    Partial Friend NotInheritable Class PackageFactoryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_BIRIM = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.BTN_EKLE = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageLoader

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Partial Friend NotInheritable Class PackageOptionsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.AlfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageScopePartitionSettings

        Friend Shared Sub SplitMenu(ByVal functions As Class1, ByVal box As TextBox)
            functions.EAN13_TERAZI_URET(box)
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageTablePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Button)
            form.Button_Kaydet_Tur = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageTokenPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_BARKODU = value
        End Sub

    End Class

End Namespace
