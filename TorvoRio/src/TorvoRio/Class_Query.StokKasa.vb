Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class Class_Query


    Public Function RAPOR_STOK_HAREKETLER_LISTESI_QUERY(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal STOK_ID As String, ByVal STOK_BARKODU As String, ByVal STOK_GRUP As String, ByVal STOK_ARA_GRUP As String, ByVal STOK_ALT_GRUP As String, ByVal FILTRE As String, ByVal ISLEM_TURU As String, ByVal CARI_ID As String, ByVal ACIKLAMA As String, ByVal ISLEM_NO As String) As DataSet

        Dim SORGU As String


        SORGU = MY.Resources.RAPOR_STOK_HAREKETLER_LISTESI

        If ILK_TARIH > Nothing Then
            ILK_TARIH = ILK_TARIH.Substring(0, 10)
        Else
            ILK_TARIH = "01.01.1950"
        End If

        If SON_TARIH > Nothing Then
            SON_TARIH = SON_TARIH.Substring(0, 10)
        Else
            SON_TARIH = "31.12.2050"
        End If

        Dim YENI_Sorgu = "Select * From (SELECT STOK_HAREKETLERI.* ,Y_CARI_HESAPLARI.CARI_KODU,Y_CARI_HESAPLARI.CARI_ISIM,Y_CARI_HESAPLARI.ADRES,Y_CARI_HESAPLARI.VERGI_DAIRESI," &
              "(SELECT Y_STOKLAR.STOK_ISMI FROM Y_STOKLAR WHERE STOK_ID = STOK_HAREKETLERI.STOK_ID) AS STOK_ISMI " &
              ",Y_STOK_KARTI.SATIS_FIYAT_1, Y_STOK_KARTI.SATIS_FIYAT_2, Y_STOK_KARTI.SATIS_FIYAT_3, Y_STOK_KARTI.SATIS_FIYAT_4, Y_STOK_KARTI.ALIS_FIYAT_1, Y_STOK_KARTI.ALIS_FIYAT_2, Y_STOK_KARTI.ALIS_FIYAT_3, Y_STOK_KARTI.ALIS_FIYAT_4, Y_STOK_KARTI.KDV_ORANI  FROM STOK_HAREKETLERI  " &
              "LEFT OUTER JOIN Y_STOK_KARTI ON STOK_HAREKETLERI.STOK_ID= Y_STOK_KARTI.STOK_ID  " &
              "LEFT OUTER JOIN Y_CARI_HESAPLARI ON STOK_HAREKETLERI.CARI_ID=Y_CARI_HESAPLARI.CARI_ID)AS STOK_HAREKETLERI  Where" &
              " STOK_TARIHI >='" & MyQueryReplace(ILK_TARIH) & "' And STOK_TARIHI <='" & MyQueryReplace(SON_TARIH) & "'"


        Dim SAYFA_SIRA_NO As String

        If STOK_ID > Nothing Then SAYFA_SIRA_NO = " AND STOK_ID=" & CLng(STOK_ID)

        If STOK_BARKODU > Nothing Then
            SAYFA_SIRA_NO = SAYFA_SIRA_NO & " AND " &
               "STOK_HAREKETLERI.STOK_ID IN(Select STOK_ID From Y_STOKLAR Where STOK_KODU  Containing '" & STOK_BARKODU.Replace("'", "''") & "')"
        End If


        If STOK_GRUP > Nothing Then
            SAYFA_SIRA_NO = SAYFA_SIRA_NO & " AND " &
              "STOK_HAREKETLERI.STOK_ID IN(Select STOK_ID From Y_STOKLAR Where GRUP_KODU Containing '" & STOK_GRUP.Replace("'", "''") & "')"
        End If
        If STOK_ARA_GRUP > Nothing Then
            SAYFA_SIRA_NO = SAYFA_SIRA_NO & " AND " &
              "STOK_HAREKETLERI.STOK_ID IN(Select STOK_ID From Y_STOKLAR Where ARA_GRUP Containing '" & STOK_ARA_GRUP.Replace("'", "''") & "')"
        End If
        If STOK_ALT_GRUP > Nothing Then
            SAYFA_SIRA_NO = SAYFA_SIRA_NO & " AND " &
              "STOK_HAREKETLERI.STOK_ID IN(Select STOK_ID From Y_STOKLAR Where ALT_GRUP Containing '" & STOK_ALT_GRUP.Replace("'", "''") & "')"
        End If
        If ISLEM_TURU > Nothing Then
            SAYFA_SIRA_NO = SAYFA_SIRA_NO & " AND " &
              "STOK_HAREKETLERI.ISLEM_TURU Containing '" & ISLEM_TURU.Replace("'", "''") & "'"
        End If
        If FILTRE > Nothing Then
            If FILTRE = "Girişler" Then
                YENI_Sorgu = YENI_Sorgu & " AND STOK_HAREKETLERI.GIRIS_MIKTAR >0"
            ElseIf FILTRE = "Çıkışlar" Then
                YENI_Sorgu = YENI_Sorgu & " AND STOK_HAREKETLERI.CIKIS_MIKTAR >0"
            End If
        End If

        If CARI_ID > Nothing Then
            SAYFA_SIRA_NO = SAYFA_SIRA_NO & " AND CARI_ID=" & CLng(CARI_ID)
        End If


        If ACIKLAMA > Nothing Then
            SAYFA_SIRA_NO = SAYFA_SIRA_NO & " AND " &
              "STOK_HAREKETLERI.ACIKLAMA Containing '" & ACIKLAMA.Replace("'", "''") & "'"
        End If

        If ISLEM_NO > Nothing Then
            SAYFA_SIRA_NO = SAYFA_SIRA_NO & " AND " &
              "STOK_HAREKETLERI.ISLEM_NO Containing '" & ISLEM_NO.Replace("'", "''") & "'"
        End If

        YENI_Sorgu = YENI_Sorgu & SAYFA_SIRA_NO


        SORGU = MySplit.Use(SORGU, MY.Resources.ORDER_BY, YENI_Sorgu)  'Esask A sorguyu sıralamak

        Dim dt As New DataSet
        dt = DBQuery.QueryDataset(SORGU)

        Return dt
    End Function


    Public Function KASA_HAREKETLER_LISTESI_QUERY(ByVal KASA_ID As Long,
                                                  ByVal ILK_TARIH As String,
                                                  ByVal SON_TARIH As String,
                                                  ByVal KASA_HAREKET_ISLEM_NO As String,
                                                  ByVal ISLEM_TURU As String,
                                                  ByVal ACIKLAMA As String) As DataSet


        Dim SORGU As String


        SORGU = MY.Resources.KASA_HAREKETLERI

        If ILK_TARIH > Nothing Then
            ILK_TARIH = ILK_TARIH.Substring(0, 10)
        Else
            ILK_TARIH = "01.01.1950"
        End If

        If SON_TARIH > Nothing Then
            SON_TARIH = SON_TARIH.Substring(0, 10)
        Else
            SON_TARIH = "31.12.2050"
        End If

        Dim SART As String = MY.Resources.WHERE &
                          " KASA_ID=" & CLng(KASA_ID) &
                          " AND TARIH >='" & MyQueryReplace(ILK_TARIH) & "' AND TARIH <='" & MyQueryReplace(SON_TARIH) & "'"

        SORGU = MySplit.Use(SORGU, MY.Resources.ORDER_BY, SART)

        SORGU = MySplit.Use(SORGU, MY.Resources.KEY)
        SORGU = MySplit.Use(SORGU, MY.Resources.STR,
                                    KASA_HAREKET_ISLEM_NO, NODE_SORGULAMALARI.ESIT)
        SORGU = MySplit.Use(SORGU, MY.Resources.STR,
                                    ISLEM_TURU, NODE_SORGULAMALARI.ESIT)

        SORGU = MySplit.Use(SORGU, MY.Resources.LIKE,
                                    ACIKLAMA, NODE_SORGULAMALARI.ESIT)
        SORGU = MySplit.Use(SORGU, MY.Resources.BTN, MY.Resources.SIRALAMA_BURAYA_EKLENECEK)

        '---------Seçilen sıralama Sorguya ekleniyor------------
        SORGU = MySplit.Use(SORGU, MY.Resources.END_BTN)
        SORGU = MySplit.Use(SORGU, MY.Resources.BTN, MY.Resources.ID) '>>Sıralama her zaman artan düzende yapılıyor aksi istenirse burası değişir<<'
        '--------------------------------------------------------
        '-------------Seçilen sıralama türüne göre sıralama sorguya ekleniyor------------
        If KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_A_Z Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLERI_ACIKLAMA_ALFABETIK_A_Z)
        ElseIf KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_Z_A Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLERI_ACIKLAMA_ALFABETIK_Z_A)
        ElseIf KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.EN_DUSUK_CIKAN Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLERI_EN_DUSUK_CIKAN)
        ElseIf KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.EN_DUSUK_GIREN Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLERI_EN_DUSUK_GIREN)
        ElseIf KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLER_EN_ESKI_LIS)
        ElseIf KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLER_EN_YENI_LIS)
        ElseIf KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.EN_YUKSEK_CIKAN Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLERI_EN_YUKSEK_CIKAN)
        ElseIf KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.EN_YUKSEK_GIREN Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLERI_EN_YUKSEK_GIREN)
        ElseIf KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_A_Z Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLERI_ISLEMTURU_ALFABETIK_A_Z)
        ElseIf KASA___KASA_HAREKET_SECILEN_SIRALAMA = KASA_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_Z_A Then
            SORGU = MySplit.Use(SORGU, MY.Resources.KASA_HAREKETLERI_ISLEMTURU_ALFABETIK_Z_A)
        End If
        '--------------------------------------------------------

        Dim EXTRADAN_GELEN_SORGU As String = MY.Resources.ORDER.Replace(MY.Resources.REPLACE_STR, SORGU)
        SORGU = MySplit.Use(SORGU,
                                    MY.Resources.ORDER, EXTRADAN_GELEN_SORGU,
                                    MY.Resources.REPLACE_STR)

        Dim dt As New DataSet
        dt = DBQuery.QueryDataset(SORGU)

        Return dt
    End Function

End Class
End Namespace
