Namespace TorvoRio
Partial Public Class Class_Firma

    Private Shared Function KARTLAR(ByVal SORGU As String) As DataRowCollection
        Return ElleFen.Baglanti.SorguDataSet(SORGU).Tables(0).Rows
    End Function

    ''' <summary>
    ''' Carries the balances of the active cards into the new year: each account, cash box, bank account
    ''' and stock card whose balance is not zero gets an opening movement dated the first day of YENI_YIL
    ''' through its module's DEVIR_EKLE. Passive cards and zero balances are left behind. 1 when all are
    ''' carried, 0 when a step fails.
    ''' </summary>
    Public Function YIL_DEVRI(ByVal FIRMA As Object, ByVal DEVREDILEN_YIL As String, ByVal YENI_YIL As String) As Integer
        Dim TARIH As String = "01.01." & YENI_YIL
        Dim ACIKLAMA As String = DEVREDILEN_YIL & " YILINDAN DEVİR"
        Try
            For Each KART As DataRow In KARTLAR("SELECT ID, KODU, UNVANI, BORC, ALACAK FROM CARI WHERE DURUMU = 1 AND BORC <> ALACAK")
                Dim FARK As Decimal = CDec(KART("BORC")) - CDec(KART("ALACAK"))
                ElleFen.SelectionLoader.doj.CARI_HAREKET___DEVIR_EKLE(TARIH, "DEVIR", "DEVIR", ACIKLAMA, CStr(Math.Max(-FARK, 0)), CStr(Math.Max(FARK, 0)),
                                                                      CLng(KART("ID")), CStr(KART("KODU")), CStr(KART("UNVANI")))
            Next
            For Each KART As DataRow In KARTLAR("SELECT ID, KODU, KASA_ADI, GIREN, CIKAN FROM KASA WHERE DURUMU = 1 AND GIREN <> CIKAN")
                Dim FARK As Decimal = CDec(KART("GIREN")) - CDec(KART("CIKAN"))
                ElleFen.SelectionLoader.doi.KASA_HAREKET___DEVIR_EKLE(TARIH, "DEVIR", "DEVIR", ACIKLAMA, CStr(Math.Max(FARK, 0)), CStr(Math.Max(-FARK, 0)),
                                                                      CLng(KART("ID")), CStr(KART("KODU")), CStr(KART("KASA_ADI")))
            Next
            For Each KART As DataRow In KARTLAR("SELECT ID, KODU, BANKA_ADI, TOPLAM_YATIRILAN, TOPLAM_CEKILEN FROM KASABANKA WHERE KULLANIMDA = 1 AND TOPLAM_YATIRILAN <> TOPLAM_CEKILEN")
                Dim FARK As Decimal = CDec(KART("TOPLAM_YATIRILAN")) - CDec(KART("TOPLAM_CEKILEN"))
                ElleFen.SelectionLoader.dok.BANKA_HAREKET___DEVIR_EKLE(TARIH, "DEVIR", "DEVIR", ACIKLAMA, CStr(Math.Max(FARK, 0)), CStr(Math.Max(-FARK, 0)),
                                                                       CLng(KART("ID")), CStr(KART("KODU")), CStr(KART("BANKA_ADI")))
            Next
            For Each KART As DataRow In KARTLAR("SELECT ID, KODU, ADI, GRUP, MIKTAR, ALIS_FIYATI FROM TIGER3STOK WHERE STOK_DURUM = 1 AND MIKTAR <> 0")
                Dim MIKTAR As Decimal = CDec(KART("MIKTAR"))
                ElleFen.SelectionLoader.don.STOK_HAREKET___DEVIR_EKLE(TARIH, "DEVIR", "DEVIR", ACIKLAMA, CStr(Math.Max(MIKTAR, 0)), CStr(Math.Max(-MIKTAR, 0)),
                                                                      CStr(KART("ALIS_FIYATI")), "0", CStr(MIKTAR * CDec(KART("ALIS_FIYATI"))), "", "0",
                                                                      CInt(KART("ID")), CStr(KART("KODU")), CStr(KART("ADI")), CStr(KART("GRUP")))
            Next
            Return 1
        Catch ex As Exception
            Hata_Kontrol(ex)
            Return 0
        End Try
    End Function

End Class
End Namespace
