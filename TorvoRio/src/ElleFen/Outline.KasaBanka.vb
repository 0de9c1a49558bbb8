Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OutlineDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.SonİkiHaftadakiHareketlerToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As DCF_TEXT)
            form.Text_Tutar = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As CheckBox
            Return form.Check_Temizle
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal hareket As Cls_BankaHareket, ByVal id As Long, ByVal tip As Cls_BankaHareket.Banka_Hareket_Tipi)
            hareket.MAKBUZ_YAZDIR(id, tip)
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel3 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_TARIH = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_CariTahsilat = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMYATIRILAN = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DC_TEXT
            Return form.TEXT1
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA)
            form.KASA_HAREKET_ARA()
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DC_COMBO)
            form.Combo_KasaKartlari = value
        End Sub

    End Class

End Namespace
