Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PluginAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Button
            Return form.Button_Ara
        End Function

    End Class

    Friend NotInheritable Class PluginCollection

        Friend Shared Sub SplitMenu(ByVal band As FastReport.BandBase, ByVal visible As Boolean)
            band.Visible = visible
        End Sub

    End Class

    Friend NotInheritable Class PluginContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label16
        End Function

    End Class

    Friend NotInheritable Class PluginDesigner

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_1
        End Function

    End Class

    Friend NotInheritable Class PluginEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

    Friend NotInheritable Class PluginFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMTURU = value
        End Sub

    End Class

    Friend NotInheritable Class PluginHelperProjectScope

        Friend Shared Function SplitMenu(ByVal rights As Class_KullaniciYetki) As Boolean
            Return rights.RAPOR_KAYIT_ACMA
        End Function

    End Class

    Friend NotInheritable Class PluginLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label17 = value
        End Sub

    End Class

    Friend NotInheritable Class PluginManager

        Friend Shared Sub SplitMenu(ByVal detay As Class_Satis_Detay, ByVal satisId As Long)
            detay.SATIS_RAPOR_DETAY_YUKLE(satisId)
        End Sub

    End Class

    Friend NotInheritable Class PluginOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal rights As Class_KullaniciYetki) As Boolean
            Return rights.RAPOR_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class PluginSerializerConditionTable

        ' The picture this getter gave lies in a resource table that the first commit lacks.
        Friend Shared Function SplitMenu() As Image
            Return Nothing
        End Function

    End Class

    Friend NotInheritable Class PluginSerializerProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Label
            Return form.LBL_LISTELENENKAYITSAYISI
        End Function

    End Class

    Friend NotInheritable Class PluginServiceToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As DataGridViewTextBoxColumn
            Return form.Column4
        End Function

    End Class

    Friend NotInheritable Class PluginSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class PluginType

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_1
        End Function

    End Class

End Namespace
