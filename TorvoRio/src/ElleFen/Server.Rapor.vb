Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ServerAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.LBL_CariBakiye
        End Function

    End Class

    Friend NotInheritable Class ServerCollectionProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Label
            Return form.LBL_LISTELENENKAYITSAYISI
        End Function

    End Class

    Friend NotInheritable Class ServerHelper

        Friend Shared Sub SplitMenu(ByVal cekSenet As Cls_CekSenet, ByVal id As Long, ByVal tipi As Cls_CekSenet.Cek_Senet_Ekleme_Tipi)
            cekSenet.CEK_SENET_GORUNTULE(id, tipi)
        End Sub

    End Class

    Friend NotInheritable Class ServerInvoker

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_10
        End Function

    End Class

    Friend NotInheritable Class ServerOptionsProjectScope

        Friend Shared Function SplitMenu(ByVal rights As Class_KullaniciYetki) As Boolean
            Return rights.RAPOR_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class ServerProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.Column1 = value
        End Sub

    End Class

    Friend NotInheritable Class ServerSerializer

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_8
        End Function

    End Class

    Friend NotInheritable Class ServerService

        Friend Shared Sub SplitMenu(ByVal controls As Control.ControlCollection)
            controls.Clear()
        End Sub

    End Class

    Friend NotInheritable Class ServerStream

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_12
        End Function

    End Class

    Friend NotInheritable Class ServerTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.CEK_SENET_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

End Namespace
