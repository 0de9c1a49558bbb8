Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ResourceCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Button
            Return form.Button_Ara
        End Function

    End Class

    Friend NotInheritable Class ResourceContext

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_SatilanStoklar
        End Function

    End Class

    Friend NotInheritable Class ResourceDesignerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As Button
            Return form.Button_Yukari
        End Function

    End Class

    Friend NotInheritable Class ResourceEditor

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_4
        End Function

    End Class

    Friend NotInheritable Class ResourceSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DC_TEXT)
            form.Text_Aciklama = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label17
        End Function

    End Class

    Friend NotInheritable Class ResourceSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
            form.ControlBox = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceTableProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Button
            Return form.Button_Ara
        End Function

    End Class

    Friend NotInheritable Class ResourceTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.LBL_LISTELENENKAYIT = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Panel
            Return form.Panel2
        End Function

    End Class

End Namespace
