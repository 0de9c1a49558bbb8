Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TemplateSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal value As Integer, ByVal other As Integer) As Integer
            Return value.CompareTo(other)
        End Function

    End Class


    Friend NotInheritable Class TemplateAttribute

        Friend Shared Sub SplitMenu(ByVal kasa As Class_SQL_Kasa, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal cikan As String, ByVal kasaId As Long, ByVal kasaKodu As String, ByVal kasaAdi As String)
            kasa.KASA_HAREKET_KAYIT_CIKIS_EKLE(tarih, islemNo, islemTuru, aciklama, cikan, kasaId, kasaKodu, kasaAdi)
        End Sub

    End Class

    Friend NotInheritable Class TemplateCollection

        Friend Shared Sub SplitMenu(ByVal banka As Class_SQL_Banka, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal giren As String, ByVal bankaId As Long, ByVal bankaKodu As String, ByVal bankaAdi As String)
            banka.BANKA_HAREKET_KAYIT_GIRIS_EKLE(tarih, islemNo, islemTuru, aciklama, giren, bankaId, bankaKodu, bankaAdi)
        End Sub

    End Class

    Friend NotInheritable Class TemplateDesignerConditionTable

        Friend Shared Function SplitMenu() As Date
            Return Today
        End Function

    End Class

    Friend NotInheritable Class TemplateEditorProjectScope

        Friend Shared Function SplitMenu(ByVal rights As TorvoRio.Class_KullaniciYetki) As Boolean
            Return rights.RAPOR_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class TemplateServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Integer)
            grid.ColumnHeadersHeight = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateStack

        Friend Shared Function SplitMenu(ByVal cekSenet As Cls_CekSenet, ByVal id As Long) As Boolean
            Return cekSenet.CEK_SENET_ISLEM_HAREKET_VARMI(id)
        End Function

    End Class

End Namespace
