Imports System.ServiceModel.Description
Imports FirebirdSql.Data.FirebirdClient
Imports System.Data.OleDb
Namespace TorvoRio
Partial Public Class Class_Query

    Dim SINIF_1 As New Class1

    Public Enum STOK_KARTI_SIRALAMA
        EN_COK_SATANLAR
        EN_AZ_SATANLAR
        EN_YUKSEK_MIKTAR
        EN_DUSUK_MIKTAR
        EN_ESKI_KAYDEDILEN
        EN_YENI_KAYDEDILEN
        ALFABETIK_A_Z
        ALFABETIK_Z_A
        SIFIRLA
    End Enum

    Public Enum STOK_HAREKETLER_SIRALAMA
        EN_YUKSEK_SATIS
        EN_DUSUK_SATIS
        EN_YUKSEK_ALIS
        EN_DUSUK_ALIS
        EN_ESKI_KAYDEDILEN
        EN_YENI_KAYDEDILEN
        ACIKLAMA_ALFABETIK_A_Z
        ACIKLAMA_ALFABETIK_Z_A
        ISLEMTURU_ALFABETIK_A_Z
        ISLEMTURU_ALFABETIK_Z_A
        SIFIRLA
    End Enum

    Public Enum KASA_HAREKETLER_SIRALAMA
        EN_YUKSEK_GIREN
        EN_DUSUK_GIREN
        EN_YUKSEK_CIKAN
        EN_DUSUK_CIKAN
        EN_ESKI_KAYDEDILEN
        EN_YENI_KAYDEDILEN
        ACIKLAMA_ALFABETIK_A_Z
        ACIKLAMA_ALFABETIK_Z_A
        ISLEMTURU_ALFABETIK_A_Z
        ISLEMTURU_ALFABETIK_Z_A
        SIFIRLA
    End Enum

    Public Enum CARI_KARTI_SIRALAMA
        ONCE_BORCLU_CARILER = 1
        ONCE_ALACAKLI_CARILER = 2
        EN_ESKI_KAYDEDILENLER = 3
        EN_YENI_KAYDEDILENLER = 4
        UNVANI_ALFABETIK_A_Z = 5 'Ünvanı
        UNVANI_ALFABETIK_Z_A = 6 'Ünvanı
        ALFABETIK_A_Z
        ALFABETIK_Z_A
        EN_YUKSEK_BAKIYE
        EN_DUSUK_BAKIYE
        EN_BORCLU_CARILER
        EN_ALACAKLI_CARILER
        EN_YENI_KAYDEDILEN
        EN_ESKI_KAYDEDILEN
        SIFIRLA
        SUBE
        IL
        PLASIYER
        SEKTOR
        GRUP
        OZEL_KOD_1
        OZEL_KOD_2
        CARI_HESAP_KODU_KODU_ARTAN_LISTE
    End Enum

    Public Enum CARI_HAREKETLER_SIRALAMA
        EN_ESKI_KAYDEDILEN
        EN_YENI_KAYDEDILEN
        ISLEM_TURU_A_Z
        ISLEM_TURU_Z_A
        ACIKLAMA_A_Z
        ACIKLAMA_Z_A
        EN_YUKSEK_ALACAK_TUTAR
        EN_DUSUK_ALACAK_TUTAR
        EN_YUKSEK_BORC_TUTAR
        EN_DUSUK_BORC_TUTAR
        SIFIRLA
        EN_COK_BORC
        EN_COK_ALACAK
        EN_DUSUK_BORC
        EN_DUSUK_ALACAK
        ACIKLAMA_ALFABETIK_A_Z
        ACIKLAMA_ALFABETIK_Z_A
        ISLEM_TURU_ALFABETIK_A_Z
        ISLEM_TURU_ALFABETIK_Z_A
    End Enum

    Public Enum FATURA_HAREKETLER_SIRALAMA
        EN_ESKI_KAYDEDILEN
        EN_YENI_KAYDEDILEN
        FATURA_TURU_A_Z
        FATURA_TURU_Z_A
        CARI_UNVANI_A_Z
        CARI_UNVANI_Z_A
        FATURA_DURUMU_A_Z
        FATURA_DURUMU_Z_A
        EN_YUKSEK_TUTAR
        EN_DUSUK_TUTAR
        SIFIRLA
        EN_COK_ODEME
        EN_AZ_ODEME
        EN_COK_SATIS
        EN_AZ_SATIS
        SERI_NOYA_GORE_A_Z
        SERI_NOYA_GORE_Z_A
        ''' <summary>
        ''' The line sort keys that FATURA_ANA's sort menu sets; NULL is no sorting.
        ''' </summary>
        STK_KODU
        CİNSİ
        MİKTARI
        BİRİMİ
        FİYATI
        KDV_MIKTARI
        K_KDV_MIKTARI
        NULL = SIFIRLA
    End Enum

    Public Enum CEK_SENET_HAREKETLER_SIRALAMA
        EN_COK_ODEMENIN_YAPILDIGI
        EN_AZ_ODEMENIN_YAPILDIGI
        EN_COK_CEK_ALINAN
        EN_AZ_CEK_ALINAN
        EN_COK_SENET_ALINAN
        EN_AZ_SENET_ALINAN
        EN_YENI_KAYDEDILEN
        EN_ESKI_KAYDEDILEN
        TAHSIL_TARIHI_YAKIN
        TAHSIL_TARIHI_UZAK
        KESIDE_NOYA_GORE_A_Z
        KESIDE_NOYA_GORE_Z_A
        ONCE_YUKSEK_TUTAR
        ONCE_DUSUK_TUTAR
        ONCE_ESKI_KAYDEDILEN
        ONCE_YENI_KAYDEDILEN
        ONCE_CEKLER
        ONCE_SENETLER
        YAKIN_VADE_TARIHI
        SIFIRLA
        DEVIR_SIRALAMA
    End Enum

    Public Enum ALIS_FATURA_HAREKETLER_SIRALAMA
        EN_COK_ODEME
        EN_AZ_ODEME
        EN_COK_SATIS
        EN_AZ_SATIS
        EN_YENI_KAYDEDILEN
        EN_ESKI_KAYDEDILEN
        TAHSIL_TARIHI_YAKIN
        TAHSIL_TARIHI_UZAK
        KESIDE_NOYA_GORE_A_Z
        KESIDE_NOYA_GORE_Z_A
        FATURA_KESIM_TARIHI_YAKIN
        FATURA_KESIM_TARIHI_UZAK
    End Enum

    Public Enum BANKA_KARTI_SIRALAMA
        BANKA_ADI_ALFABETIK_A_Z
        BANKA_ADI_ALFABETIK_Z_A
        HESAP_ADI_ALFABETIK_A_Z
        HESAP_ADI_ALFABETIK_Z_A
        HESAP_TURU_ALFABETIK_A_Z
        HESAP_TURU_ALFABETIK_Z_A
        ONCE_YUKSEK_BAKIYE
        ONCE_DUSUK_BAKIYE
        SIFIRLA
        ONCE_ESKI_KAYDEDILENLER
        ONCE_YENI_KAYDEDILENLER
        ALFABETIK_A_Z
        ALFABETIK_Z_A
        EN_YUKSEK_BAKIYE
        EN_DUSUK_BAKIYE
        EN_YENI_KAYDEDILEN
        EN_ESKI_KAYDEDILEN
    End Enum

    Public Enum BANKA_HAREKETLER_SIRALAMA
        EN_ESKI_KAYDEDILEN
        EN_YENI_KAYDEDILEN
        ISLEM_TURU_A_Z
        ISLEM_TURU_Z_A
        ACIKLAMA_A_Z
        ACIKLAMA_Z_A
        EN_YUKSEK_GIREN_TUTAR
        EN_DUSUK_GIREN_TUTAR
        EN_YUKSEK_CIKAN_TUTAR
        EN_DUSUK_CIKAN_TUTAR
        SIFIRLA
        EN_COK_YATAN
        EN_COK_CEKILEN
        EN_AZ_YATAN
        EN_AZ_CEKILEN
    End Enum

    Public Enum GIDER_HAREKETLER_SIRALAMA
        EN_YUKSEK_TUTAR
        EN_DUSUK_TUTAR
        EN_ESKI_KAYDEDILEN
        EN_YENI_KAYDEDILEN
        ALFABETIK_A_Z
        ALFABETIK_Z_A
        SIFIRLA
        EN_COK_ODENEN
        EN_AZ_ODENEN
    End Enum

    Public STOK___STOK_KARTI_SECILEN_SIRALAMA As STOK_KARTI_SIRALAMA
    Public STOK___STOK_HAREKET_SECILEN_SIRALAMA As STOK_HAREKETLER_SIRALAMA
    Public KASA___KASA_HAREKET_SECILEN_SIRALAMA As KASA_HAREKETLER_SIRALAMA
    Public CARI___CARI_KARTI_SECILEN_SIRALAMA As CARI_KARTI_SIRALAMA
    Public CARI___CARI_HAREKET_SECILEN_SIRALAMA As CARI_HAREKETLER_SIRALAMA
    Public FATURA___FATURA_HAREKET_SECILEN_SIRALAMA As FATURA_HAREKETLER_SIRALAMA

    Public CEKSENET___CEK_HAREKET_SECILEN_SIRALAMA As CEK_SENET_HAREKETLER_SIRALAMA
    Public BANKA___BANKA_KARTI_SECILEN_SIRALAMA As BANKA_KARTI_SIRALAMA
    Public BANKA___BANKA_HAREKET_SECILEN_SIRALAMA As BANKA_HAREKETLER_SIRALAMA
    Public GIDER___GIDER_HAREKET_SECILEN_SIRALAMA As GIDER_HAREKETLER_SIRALAMA

    Public Function STOK_KARTLAR_LISTESI_QUERY(STOK_KODU As String,
                                               STOK_BARKODU As String,
                                               STOK_ADI As String,
                                               STOK_GRUP As String,
                                               STOK_BIRIM As String,
                                               STOK_MIKTAR As String) As DataSet
        Dim DS1 As New DataSet
        Dim SQL_QUERY_ALT As String
        SQL_QUERY_ALT = "SELECT
*
FROM STK_CARD
WHERE
"
        SQL_QUERY_ALT = SQL_QUERY_ALT & ""
        'Stok kodu --------------------------------------------------
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & STOK_KODU & ""
        'Stok Barkodu --------------------------------------------------
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & STOK_BARKODU & ""
        'Stok ADI --------------------------------------------------
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & STOK_ADI & ""
        'STOK GRUP --------------------------------------------------
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & STOK_GRUP & ""
        'STOK BIRIM --------------------------------------------------
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & STOK_BIRIM & " 1=1"
        SQL_QUERY_ALT = SQL_QUERY_ALT & ""
        SQL_QUERY_ALT = SQL_QUERY_ALT & "
and DURUMU = 0
"
        SQL_QUERY_ALT = SQL_QUERY_ALT & ""
        Select Case STOK___STOK_KARTI_SECILEN_SIRALAMA
            Case STOK_KARTI_SIRALAMA.ALFABETIK_A_Z
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by ADI ASC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.ALFABETIK_Z_A
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by ADI DESC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_AZ_SATANLAR
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by CIKAN ASC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_COK_SATANLAR
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by CIKAN DESC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_DUSUK_MIKTAR
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by STOK_ADEDI ASC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_YUKSEK_MIKTAR
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by STOK_ADEDI DESC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_YENI_KAYDEDILEN
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by ID DESC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_ESKI_KAYDEDILEN
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by ID ASC" & vbNewLine
        End Select
        DS1 = ClassSqlOperations.ReturnSQLDataTable(SQL_QUERY_ALT)
        Return DS1
    End Function

    Public Function STOK_KARTLARI_DETAYLI_QUERY(STOK_KODU As String,
                                                STOK_BARKODU As String,
                                                STOK_ADI As String,
                                                STOK_GRUP As String,
                                                STOK_TUR As String,
                                                STOK_BIRIM As String,
                                                STOK_ALT_BIRIM As String,
                                                STOK_ARA_GRUP As String,
                                                STOK_ALT_GRUP As String,
                                                FILTRE As String,
                                                STOK_DURUM As String) As DataSet
        Dim DS1 As New DataSet
        Dim SQL_QUERY_SELECT As String
        SQL_QUERY_SELECT = "SELECT
*
FROM STK_CARD
WHERE
"
        Dim SQL_QUERY_ALT As String = ""
#Region "TEMEL FILTRELER "

        SQL_QUERY_ALT = SQL_QUERY_ALT & ""
        'STOK KODU
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & STOK_KODU & ""
        'STOK BARKODU
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & STOK_BARKODU & ""
        'STOK ADI
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & STOK_ADI & " 1=1"
        SQL_QUERY_ALT = SQL_QUERY_ALT & ""
#End Region
#Region "PARAMETRIK FILTRELER"
        'MESELA STOK TURU Stok grubu
        Dim TEMP_SQL As String = ""

        If STOK_GRUP.Trim.Length > 0 Then

            TEMP_SQL = TEMP_SQL & "" & STOK_GRUP & ""
        End If
        If STOK_TUR.Trim.Length > 0 Then
            If TEMP_SQL.Trim.Length > 0 Then
                TEMP_SQL = TEMP_SQL & "" & STOK_TUR & ""
            Else
                TEMP_SQL = TEMP_SQL & "" & STOK_TUR & ""
            End If
        End If
        If STOK_BIRIM.Trim.Length > 0 Then
            If TEMP_SQL.Trim.Length > 0 Then
                TEMP_SQL = TEMP_SQL & "" & STOK_BIRIM & ""
            Else
                TEMP_SQL = TEMP_SQL & "" & STOK_BIRIM & ""
            End If
        End If
        If STOK_ALT_BIRIM.Trim.Length > 0 Then
            If TEMP_SQL.Trim.Length > 0 Then
                TEMP_SQL = TEMP_SQL & "" & STOK_ALT_BIRIM & ""
            Else
                TEMP_SQL = TEMP_SQL & "" & STOK_ALT_BIRIM & ""
            End If
        End If
        If STOK_ALT_GRUP.Trim.Length > 0 Then
            If TEMP_SQL.Trim.Length > 0 Then
                TEMP_SQL = TEMP_SQL & "	" & STOK_ALT_GRUP & ""
            Else
                TEMP_SQL = TEMP_SQL & "" & STOK_ALT_GRUP & ""
            End If
        End If
        If STOK_ARA_GRUP.Trim.Length > 0 Then
            If TEMP_SQL.Trim.Length > 0 Then
                TEMP_SQL = TEMP_SQL & "" & STOK_ARA_GRUP & ""
            Else
                TEMP_SQL = TEMP_SQL & "" & STOK_ARA_GRUP & ""
            End If
        End If
        If TEMP_SQL.Trim.Length > 0 Then
            SQL_QUERY_ALT = SQL_QUERY_ALT & vbNewLine & " 	and	" & TEMP_SQL & ""

        End If
        'ESNEK FILTRE
        'filtre ve sıralama büyük harflere gore yapıldigi icin gelecek filtre büyük harfe donuştürüluyor!
        Dim FILTRE_SQL As String = ""
        If FILTRE.Trim.Length > 0 Then
            If FILTRE_SQL.Trim.Length > 0 Then
                FILTRE_SQL = FILTRE_SQL & vbNewLine & " " & " ( upper( " & "" & FILTRE & "" & " "
            Else
                FILTRE_SQL = FILTRE_SQL & vbNewLine & " " & "	( upper( " & "" & FILTRE & "" & " "
            End If
        End If

        If STOK_DURUM.Trim.Length > 0 Then
            If FILTRE_SQL.Trim.Length > 0 Then
                FILTRE_SQL = FILTRE_SQL & vbNewLine & " " & "" & STOK_DURUM & ""
            Else
                FILTRE_SQL = FILTRE_SQL & vbNewLine & " " & "" & STOK_DURUM & ""
            End If
        End If

        If TEMP_SQL.Trim.Length > 0 Then
            If SQL_QUERY_ALT.Trim.Length = 0 Then
                SQL_QUERY_ALT = SQL_QUERY_ALT & "" & TEMP_SQL & ""
            Else
                SQL_QUERY_ALT = SQL_QUERY_ALT & vbNewLine & " 	and	" & TEMP_SQL & ""
            End If
        End If

        If FILTRE_SQL.Trim.Length > 0 Then
            If SQL_QUERY_ALT.Trim.Length = 0 Then
                SQL_QUERY_ALT = SQL_QUERY_ALT & "" & FILTRE_SQL & ""
            Else
                SQL_QUERY_ALT = SQL_QUERY_ALT & vbNewLine & " 	and	" & FILTRE_SQL & ""
            End If
        End If

        SQL_QUERY_ALT = SQL_QUERY_SELECT & "" & SQL_QUERY_ALT
        SQL_QUERY_ALT = SQL_QUERY_ALT & ""

#End Region

        Select Case STOK___STOK_KARTI_SECILEN_SIRALAMA
            Case STOK_KARTI_SIRALAMA.ALFABETIK_A_Z
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by ADI ASC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.ALFABETIK_Z_A
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by ADI DESC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_AZ_SATANLAR
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by CIKAN ASC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_COK_SATANLAR
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by CIKAN DESC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_DUSUK_MIKTAR
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by STOK_ADEDI ASC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_YUKSEK_MIKTAR
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by STOK_ADEDI DESC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_YENI_KAYDEDILEN
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by ID DESC" & vbNewLine
            Case STOK_KARTI_SIRALAMA.EN_ESKI_KAYDEDILEN
                SQL_QUERY_ALT = SQL_QUERY_ALT & " order by ID ASC" & vbNewLine
        End Select
        DS1 = ClassSqlOperations.ReturnSQLDataTable(SQL_QUERY_ALT)
        Return DS1
    End Function

    Public Function STOK_HAREKETLER_LISTESI_QUERY(
                                               STOK_ID As Long,
                                               ILK_TARIH As String,
                                               SON_TARIH As String,
                                               STOK_HAREKET_ISLEM_NO As String,
                                               ISLEM_TURU As String,
                                               ACIKLAMA As String) As DataSet
        Dim DS1 As New DataSet


        ' STOKUN GIRIS CIKIS TOPLAMLARI-------------------

        If ILK_TARIH.Trim.Length > 0 Then
            ILK_TARIH = ILK_TARIH & ""
        Else
            ILK_TARIH = "NULL"
        End If
        If SON_TARIH.Trim.Length > 0 Then
            SON_TARIH = SON_TARIH & ""
        Else
            SON_TARIH = "NULL"
        End If
        '----------------------------------------------------------------

        'STOK HAREKETLERI LISTESI--------------------------------------------------

        Dim SQL_QUERY_ALT_BUYUK As String
        Dim SQL_QUERY_ALT_KUCUK As String
        Dim SQL_QUERY_ALT As String
        SQL_QUERY_ALT_KUCUK = "SELECT
*
FROM STK_HARK
WHERE
"
        SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_KUCUK
        SQL_QUERY_ALT = ""
        SQL_QUERY_ALT_BUYUK = "SELECT" & vbNewLine & "*" & vbNewLine & "FROM CURRENTSTOCKAMOUNT('" & STOK_ID & "', " & ILK_TARIH & "," & SON_TARIH & ")" & vbNewLine & "WHERE" & vbNewLine
        'klasik sorgu burasi baslangic ----------------------------------------
        SQL_QUERY_ALT = SQL_QUERY_ALT & ""
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & STOK_HAREKET_ISLEM_NO & ""
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & ISLEM_TURU & ""
        SQL_QUERY_ALT = SQL_QUERY_ALT & "" & ACIKLAMA & " 1=1"
        SQL_QUERY_ALT = SQL_QUERY_ALT & ""
        SQL_QUERY_ALT = SQL_QUERY_ALT & ""

        'sorgu olustur
        If SQL_QUERY_ALT.Trim.Length > 0 Then
            SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & vbNewLine & SQL_QUERY_ALT
        End If

        Select Case STOK___STOK_HAREKET_SECILEN_SIRALAMA
            Case STOK_HAREKETLER_SIRALAMA.EN_YUKSEK_SATIS '----- DESC
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by SOLD_NEW_AMOUNT DESC" & vbNewLine
            Case STOK_HAREKETLER_SIRALAMA.EN_DUSUK_SATIS '----- ASC
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by SOLD_NEW_AMOUNT ASC" & vbNewLine
            Case STOK_HAREKETLER_SIRALAMA.EN_YUKSEK_ALIS '----- DESC
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by  BOUGHT_NEW_AMOUNT DESC" & vbNewLine
            Case STOK_HAREKETLER_SIRALAMA.EN_DUSUK_ALIS '----- ASC
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by BOUGHT_NEW_AMOUNT ASC" & vbNewLine
            Case STOK_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by STK_TRANS_ID ASC" & vbNewLine
            Case STOK_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by STK_TRANS_ID DESC" & vbNewLine
            Case STOK_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_A_Z
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by STK_TRANS_DESC ASC" & vbNewLine
            Case STOK_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_Z_A
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by STK_TRANS_DESC DESC" & vbNewLine
            Case STOK_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_A_Z
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by CARIFICHE_OPERATION_TYPE_ID ASC" & vbNewLine
            Case STOK_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_Z_A
                SQL_QUERY_ALT_BUYUK = SQL_QUERY_ALT_BUYUK & " order by CARIFICHE_OPERATION_TYPE_ID DESC" & vbNewLine
        End Select
        DS1 = ClassSqlOperations.ReturnSQLDataTable(SQL_QUERY_ALT_BUYUK)
        Return DS1

    End Function

End Class
End Namespace
