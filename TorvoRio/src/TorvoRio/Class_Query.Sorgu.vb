Namespace TorvoRio
''' <summary>
''' The building blocks that the query functions of Class_Query name: SQL keywords and fragments,
''' the filter builders (each gives a bare condition, joined by AND and placed after WHERE) and the
''' runners, which all read through the company connection (Baglanti.SorguDataSet).
''' </summary>
Partial Public Class Class_Query

    Private Const NULL_DEGER As Integer = 0
    Private Const ESITTIR_KOMUTU As String = " = "
    Private Const BUYUK_ESITTIR_KOMUTU As String = " >= "
    Private Const BETWEEN_KOMUTU As String = " BETWEEN "
    Private Const VE_KOMUTU As String = " AND "
    Private Const LIKE_KOMUTU As String = " LIKE '%"
    Private Const YUZDE As String = "%'"
    Private Const VeyaKomutByte As String = " OR "
    Private Const DEGER_BOSLUK As String = " "
    Private Const DEFAULT_POSTGRESQL_WHERE As String = " WHERE "
    Private Const DEFAULT_POSTGRESQL_DATABASE As String = " UNION "
    Private Const DEFAULT_WHERE As String = "ISLEM_TURU = "
    Private Const KASA_ISLEM As String = "KASA"
    Private Const KasayaGiris As String = "GIRIS"
    Private Const KASAYA_ATILANLAR As String = "KASAYA_ATILANLAR"
    Private Const KASADAN_CIKANLAR As String = "KASADAN_CIKANLAR"
    Private Const DEVREDEN_BAKIYE As String = "DEVREDEN_BAKIYE"
    Private Const DETAYLI As String = "DETAYLI"
    Private Const GROUP_BY As String = ""
    Private Const GRUPLA As String = ""
    Private Const KONTROL_FORMATI_ARTI As String = "yyyy-MM-dd"
    Private Const FB_FORMATLI_DATETIME_F As String = "1900-01-01"
    Private Const FB_FORMATLI_DATETIME_L As String = "3000-01-01"
    Private Const CARI_KARTLARI_BIGINNING_WHERE_FILTER As String = ""
    Private Const CARI_KARTLARI_GRUP_BY As String = ""
    Private Const CARI_KARTI_BORCLU_CARILER_ORDER_BY As String = " ORDER BY BAKIYE DESC"
    Private Const CARI_KARTI_ALACAKLI_CARILER_ORDER_BY As String = " ORDER BY BAKIYE ASC"
    Private Const CARI_KARTI_KAYIT_TARIH_ORDER_BY_ASC As String = " ORDER BY KAYIT_TARIHI ASC"
    Private Const CARI_KARTI_KAYIT_TARIH_ORDER_BY_DESC As String = " ORDER BY KAYIT_TARIHI DESC"
    Private Const CARI_KARTI_UNVAN_ORDER_BY As String = " ORDER BY CARI_UNVANI ASC"
    Private Const CARI_KARTI_UNVAN_ORDER_BY_DESC As String = " ORDER BY CARI_UNVANI DESC"

    Private Enum NODE_SORGULAMALARI
        ESIT
    End Enum

    Private NotInheritable Class FORM_ANA
        Public Const _DONEM_OZELLIKLERI As String = "DONEM_OZELLIKLERI"
        Public Const _DONEM_KAYIT_RESTORE As String = "DONEM_KAYIT_RESTORE"
        Public Const _IADELI As String = "IADELI"
        Public Const _DEGISENUN As String = "DEGISEN"
        Public Const _ONCEKI_IADE_IADEDEN_GELEN As String = "ONCEKI_IADE_IADEDEN_GELEN"
        Public Const _ONCEKI_IADE_DEGISEN_URUN As String = "ONCEKI_IADE_DEGISEN_URUN"
    End Class

    Private NotInheritable Class Class_Constants
        Public Const KASA_HAREKETLERI_DETAYLI As String = "SELECT ISLEM_ID FROM KASA_HAREKETLERI"
        Public Const KASA_HAREKETLERI As String = "SELECT * FROM KASA_HAREKETLERI"
        Public Const CARI_KARTLARI_BIGINNING As String = "SELECT * FROM CARI WHERE "
    End Class

    Private NotInheritable Class Class_Sabitler
        Public Shared ReadOnly QueryWhere As New SORGU_EKI(DEFAULT_POSTGRESQL_WHERE, "")
        Public Const QueryOrderBy As String = " ORDER BY "
        Public Const QueryOrderByAsc As String = " ORDER BY "
        Public Shared ReadOnly QueryOrderByDesc As New SORGU_EKI(" ORDER BY ", " DESC")
        Public Const QueryComma As String = ", "

        ''' <summary>
        ''' A keyword placed between a query and what follows it (SORGU &amp; EK &amp; DEVAMI): WHERE
        ''' becomes AND once the query has its own WHERE, and a sort direction follows the column.
        ''' </summary>
        Public NotInheritable Class SORGU_EKI
            Private ReadOnly ANAHTAR, YON, SORGU As String

            Sub New(ByVal ANAHTAR As String, ByVal YON As String, Optional ByVal SORGU As String = "")
                Me.ANAHTAR = ANAHTAR
                Me.YON = YON
                Me.SORGU = SORGU
            End Sub

            Public Shared Operator &(ByVal SORGU As String, ByVal EK As SORGU_EKI) As SORGU_EKI
                Return New SORGU_EKI(EK.ANAHTAR, EK.YON, SORGU)
            End Operator

            Public Shared Operator &(ByVal EK As SORGU_EKI, ByVal DEVAMI As String) As String
                If EK.ANAHTAR = DEFAULT_POSTGRESQL_WHERE AndAlso UCase(EK.SORGU).Contains(DEFAULT_POSTGRESQL_WHERE) Then Return EK.SORGU & VE_KOMUTU & DEVAMI
                Return EK.SORGU & EK.ANAHTAR & DEVAMI & EK.YON
            End Operator
        End Class
    End Class

    Private NotInheritable Class SORGULAR
        Public Const FATURA_LISTESI As String = "SELECT * FROM FATURA"
    End Class

    Private NotInheritable Class RAPORLAR
        Public Const FATURA_HAREKET_LISTESI_YAZICI As String = "SELECT * FROM FATURA"
    End Class

    Private NotInheritable Class DAHA_SONRAKI_SQL_ALT_KISMI
        Public Const ONCE_BORCLU_CARILER As String = " ORDER BY BAKIYE DESC"
        Public Const ONCE_ALACAKLI_CARILER As String = " ORDER BY BAKIYE ASC"
        Public Const EN_ESKI_KAYDEDILENLER As String = " ORDER BY ID ASC"
        Public Const EN_YENI_KAYDEDILENLER As String = " ORDER BY ID DESC"
        Public Const UNVANI_A_Z As String = " ORDER BY CARI_UNVANI ASC"
        Public Const UNVANI_Z_A As String = " ORDER BY CARI_UNVANI DESC"
        Public Const CARI_HAREKET_ZAMANA_GORE_EN_ESKIDEN_BASLA As String = " ORDER BY TARIH ASC"
        Public Const CARI_HAREKET_EN_YENI_KAYDEDILENLER As String = " ORDER BY ID DESC"
        Public Const CARI_HAREKET_ISLEM_TURUNDEN_A_DAN_Z_YE_SIRALA As String = " ORDER BY ISLEM_TURU ASC"
        Public Const CARI_HAREKET_ISLEM_TURUNDEN_Z_DEN_A_YA_SIRALA As String = " ORDER BY ISLEM_TURU DESC"
        Public Const CARI_HAREKET_ACIKLAMADA_A_DAN_Z_YE_SIRALA As String = " ORDER BY ACIKLAMA ASC"
        Public Const CARI_HAREKET_ACIKLAMADA_Z_DEN_A_YA_SIRALA As String = " ORDER BY ACIKLAMA DESC"
        Public Const CARI_HAREKET_EN_BUYUK_ALACAK_TUTARDAN_EN_KUCUGE_SIRALA As String = " ORDER BY ALACAK DESC"
        Public Const CARI_HAREKET_EN_KUCUK_ALACAK_TUTARDAN_EN_BUYUGE_SIRALA As String = " ORDER BY ALACAK ASC"
        Public Const CARI_HAREKET_EN_BUYUK_BORC_TUTARDAN_EN_KUCUGE_SIRALA As String = " ORDER BY BORC DESC"
    End Class

    ''' <summary>
    ''' Every runner that the query functions name reads the company database.
    ''' </summary>
    Private Shared Function SORGU_CALISTIR(ByVal SORGU As String) As DataSet
        Return ElleFen.Baglanti.SorguDataSet(SORGU)
    End Function

    Private NotInheritable Class Class_Basic
        Public Shared Function Run_Query(ByVal SORGU As String) As DataSet
            Return SORGU_CALISTIR(SORGU)
        End Function

        Public Shared Function Tarih_Duzelt(ByVal TARIH As String, ByVal BICIM As String) As String
            Return CDate(TARIH).ToString(BICIM)
        End Function
    End Class

    Private NotInheritable Class Class_Genel
        Public Shared Function Sql_Get_Data(ByVal SORGU As String) As DataSet
            Return SORGU_CALISTIR(SORGU)
        End Function
    End Class

    Private NotInheritable Class ClassSqlOperations
        Public Shared Function ReturnSQLDataTable(ByVal SORGU As String) As DataSet
            Return SORGU_CALISTIR(SORGU)
        End Function
    End Class

    Private NotInheritable Class DBQuery
        Public Shared Function QueryDataset(ByVal SORGU As String) As DataSet
            Return SORGU_CALISTIR(SORGU)
        End Function
    End Class

    Private NotInheritable Class Engine
        Public Shared Function ExecuteDataset(ByVal SORGU As String) As DataSet
            Return SORGU_CALISTIR(SORGU)
        End Function
    End Class

    Private Function DRIVER_SELECT(ByVal SORGU As String) As DataSet
        Return SORGU_CALISTIR(SORGU)
    End Function

    Private Function FN_TABLO_OLUSTUR(ByVal SORGU As String) As DataSet
        Return SORGU_CALISTIR(SORGU)
    End Function

    Private Function VeriOKU2(ByVal SORGU As String) As DataSet
        Return SORGU_CALISTIR(SORGU)
    End Function

    Private Function SQL_DATASET(ByVal SORGU As String) As DataSet
        Return SORGU_CALISTIR(SORGU)
    End Function

    Private Function BASLA(ByVal SORGU As String) As DataSet
        Return SORGU_CALISTIR(SORGU)
    End Function

    Private NotInheritable Class Class_Basarili_Islemler
        ''' <summary>
        ''' Adds "COLUMN LIKE '%value%'" to a condition; an empty value adds nothing.
        ''' </summary>
        Public Shared Function SqlConditionsAdd(ByVal KOSUL As String, ByVal KOLON As String, ByVal DEGER As String) As String
            If DEGER = "" Then Return KOSUL
            Return Birlestir(KOSUL, KOLON & LIKE_KOMUTU & DEGER.Replace("'", "''") & YUZDE)
        End Function

        Public Shared Function SqlConditionsAdd_NotNull(ByVal KOSUL As String, ByVal KOLON As String) As String
            Return Birlestir(KOSUL, KOLON & " IS NOT NULL")
        End Function

        Public Shared Function SqlBetweenConditionsAddWithDate(ByVal KOSUL As String, ByVal KOLON As String, ByVal ILK As String, ByVal SON As String) As String
            Return Birlestir(KOSUL, KOLON & BETWEEN_KOMUTU & "'" & ILK & "'" & VE_KOMUTU & "'" & SON & "'")
        End Function

        ''' <summary>
        ''' A date as the database reads it (yyyy-MM-dd).
        ''' </summary>
        Public Shared Function TarihKontrol(ByVal TARIH As String) As String
            Return CDate(TARIH).ToString(KONTROL_FORMATI_ARTI)
        End Function

        Private Shared Function Birlestir(ByVal KOSUL As String, ByVal EK As String) As String
            If KOSUL = "" Then Return EK
            Return KOSUL & VE_KOMUTU & EK
        End Function
    End Class

    ''' <summary>
    ''' Fills a template: Use(sorgu, ayrac) adds the fragment ayrac to the end, and
    ''' Use(sorgu, ayrac, deger) puts deger in front of the first ayrac in sorgu. An empty fragment
    ''' changes nothing.
    ''' </summary>
    Private NotInheritable Class MySplit
        Public Shared Function Use(ByVal SORGU As String, ByVal AYRAC As String) As String
            Return SORGU & AYRAC
        End Function

        Public Shared Function Use(ByVal SORGU As String, ByVal AYRAC As String, ByVal DEGER As String) As String
            If AYRAC = "" Or DEGER = "" Then Return SORGU
            Dim YER As Integer = SORGU.IndexOf(AYRAC)
            If YER < 0 Then Return SORGU & DEGER
            Return SORGU.Insert(YER, DEGER)
        End Function

        Public Shared Function Use(ByVal SORGU As String, ByVal AYRAC As String, ByVal DEGER As String, ByVal KARSILASTIRMA As NODE_SORGULAMALARI) As String
            Return Use(SORGU, AYRAC, DEGER)
        End Function

        Public Shared Function Use(ByVal SORGU As String, ByVal AYRAC As String, ByVal DEGER As String, ByVal ESKI As String) As String
            If AYRAC = "" Or ESKI = "" Then Return SORGU
            Return SORGU.Replace(ESKI, DEGER)
        End Function
    End Class

    Private Function MyQueryReplace(ByVal DEGER As String) As String
        Return DEGER.Replace("'", "''")
    End Function

    Private Function WHERE_KOMUTU() As String
        Return DEFAULT_POSTGRESQL_WHERE
    End Function

    Private Function WHERE_KOMUTU(ByVal KOSUL As String) As String
        Return "(" & KOSUL & ")"
    End Function

    Private Function WHERE_KOMUTU(ByVal ONCEKI As String, ByVal KOSUL As String) As String
        Return AND_KOMUTU(ONCEKI, KOSUL)
    End Function

    Private Function WHERE_KOMUTU(ByVal ONCEKI As String, ByVal KOLON As String, ByVal ISLEM As String, ByVal DEGER As String) As String
        Return AND_KOMUTU(ONCEKI, KOLON & ISLEM & "'" & DEGER.Replace("'", "''") & "'")
    End Function

    ''' <summary>
    ''' LISTE holds the earlier condition, the column, BETWEEN, the first value, AND and the last value.
    ''' </summary>
    Private Function WHERE_KOMUTU(ByVal LISTE() As String) As String
        Return AND_KOMUTU(LISTE(0), LISTE(1) & LISTE(2) & "'" & LISTE(3) & "'" & LISTE(4) & "'" & LISTE(5) & "'")
    End Function

    Private Function AND_KOMUTU() As String
        Return VE_KOMUTU
    End Function

    Private Function AND_KOMUTU(ByVal ONCEKI As String, ByVal KOSUL As String) As String
        If ONCEKI = "" Then Return KOSUL
        Return ONCEKI & VE_KOMUTU & KOSUL
    End Function

    Private Function AND_KOMUTU(ByVal ONCEKI As String, ByVal ISLEM As String, ByVal DEGER As String) As String
        Return ONCEKI & ISLEM & "'" & DEGER.Replace("'", "''") & "'"
    End Function

    Private Function AND_KOMUTU(ByVal LISTE() As String) As String
        Return WHERE_KOMUTU(LISTE)
    End Function

    Private Function UNION_KOMUTU(ByVal ONCEKI As String, ByVal BIRLESIM As String, ByVal SORGU As String, ByVal KOSUL As String) As String
        Return ONCEKI & BIRLESIM & SORGU & DEFAULT_POSTGRESQL_WHERE & KOSUL
    End Function

    ''' <summary>
    ''' The condition on the movement type that leads from NEREDEN to NEREYE, such as KASA_GIRIS.
    ''' </summary>
    Private Function NerdenNereye(ByVal KOSUL As String, ByVal NEREDEN As String, ByVal NEREYE As String) As String
        Return KOSUL & "'" & NEREDEN & "_" & NEREYE & "'"
    End Function

    Private Function AcKapa(ByVal KOSUL As String) As String
        Return "(" & KOSUL & ")"
    End Function

    ''' <summary>
    ''' Empty dates become the widest range the database can hold.
    ''' </summary>
    Private Sub KASAHAREKETTARIHDONDUR(ByRef ILK_TARIH As String, ByRef SON_TARIH As String)
        If ILK_TARIH = "" Then ILK_TARIH = FB_FORMATLI_DATETIME_F
        If SON_TARIH = "" Then SON_TARIH = FB_FORMATLI_DATETIME_L
    End Sub

    Private Function EN_DAHA_ERKEN_SAATE_GETIR(ByVal TARIH As String) As String
        Return TARIH & " 00:00:00"
    End Function

    Private Function EN_DAHA_GEC_SAATE_GETIR(ByVal TARIH As String) As String
        Return TARIH & " 23:59:59"
    End Function

    ''' <summary>
    ''' Adds "UPPER(COLUMN) LIKE '%VALUE%'" to a condition, joined by BAGLAC; an empty value adds nothing.
    ''' </summary>
    Private Function SQL_WHERE_KOSULU_EKLE(ByVal KOSUL As String, ByVal KOLON As String, ByVal DEGER As String, Optional ByVal BAGLAC As String = " AND ") As String
        If DEGER = "" Then Return KOSUL
        Dim EK As String = "UPPER(" & KOLON & ") LIKE '%" & UCase(DEGER).Replace("'", "''") & "%'"
        If KOSUL = "" Then Return EK
        Return KOSUL & BAGLAC & EK
    End Function

    ''' <summary>
    ''' Puts a condition after the query's WHERE, or starts the WHERE when the query has none.
    ''' </summary>
    Private Function SQL_WHERE_KOSULU_SAGLA(ByVal SORGU As String, ByVal KOSUL As String) As String
        If KOSUL = "" Then Return SORGU
        If UCase(SORGU).Contains(" WHERE ") Then Return SORGU & VE_KOMUTU & KOSUL
        Return SORGU & DEFAULT_POSTGRESQL_WHERE & KOSUL
    End Function

    ''' <summary>
    ''' The search text FILTRE in any of the comma-separated columns, added to KOSUL.
    ''' </summary>
    Private Function SQL_FILTRE_ARAMA_CUMLESI_OLUSTUR(ByVal KOSUL As String, ByVal KOLONLAR As String, ByVal FILTRE As String) As String
        Dim ARAMA As String = String.Join(VeyaKomutByte, KOLONLAR.Split(","c).Select(Function(KOLON) "UPPER(" & KOLON & ") LIKE '%" & UCase(FILTRE).Replace("'", "''") & "%'"))
        Return AND_KOMUTU(KOSUL, "(" & ARAMA & ")")
    End Function

    ''' <summary>
    ''' What goes between a query and its ordering: nothing, as the chosen sort order is added after it.
    ''' </summary>
    Private Function SQL_SIRALA_ILE(ByVal SORGU As String) As String
        Return ""
    End Function

    Private Function SQL_LISTEYE_EKLE(ByVal LISTE As String, ByVal DEGER As String) As String
        If LISTE = "" Then Return DEGER
        Return LISTE & "," & DEGER
    End Function

    Private Function SQL_WHERE_TARIHE_GORE_FILTRELE_KOSULU_SAGLA(ByVal CARI_ID As Long, ByVal ILK_TARIH As String, ByVal SON_TARIH As String) As String
        Return DEFAULT_POSTGRESQL_WHERE & SQL_WHERE_TARIHE_GORE_FILTRELE_KOSULU_SAGLA(CStr(CARI_ID), ILK_TARIH, SON_TARIH)
    End Function

    Private Function SQL_WHERE_TARIHE_GORE_FILTRELE_KOSULU_SAGLA(ByVal CARI_LISTESI As String, ByVal ILK_TARIH As String, ByVal SON_TARIH As String) As String
        Return "CARI_ID IN (" & CARI_LISTESI & ")" & VE_KOMUTU & SQL_WHERE_TARIHE_GORE_FILTRELE_KOSULU_SAGLA_2(ILK_TARIH, SON_TARIH)
    End Function

    Private Function SQL_WHERE_TARIHE_GORE_FILTRELE_KOSULU_SAGLA_2(ByVal ILK_TARIH As String, ByVal SON_TARIH As String) As String
        Return "TARIH" & BETWEEN_KOMUTU & "'" & ILK_TARIH & "'" & VE_KOMUTU & "'" & SON_TARIH & "'"
    End Function

    Private Function SQL_DAHA_ONCESI_METIN_SQL_KODU_CARI_HAREKETLER_TABLOSU_ICIN() As String
        Return ""
    End Function

    Private Function SQL_DAHA_ONCESI_METIN_SQL_KODU_ILGILI_ISLEMLERI_AYNI_GOSTER_TABLOSU_ICIN() As String
        Return ""
    End Function

    Private Function STOK_HAREKETLERI_SELECT_QUERY() As String
        Return "SELECT SH.* FROM STOK_HAREKETLERI SH"
    End Function

    Private Function STOK_SELECT_QUERY() As String
        Return "SELECT SK.* FROM STOK_KARTI SK"
    End Function

    ''' <summary>
    ''' The chosen columns of CEK_SENET within the date range; an earlier query is joined by BAGLAC.
    ''' </summary>
    Private Function UstBasligiGetirListelerden(ByVal KOLONLAR As String, ByVal ILK_TARIH As String, ByVal SON_TARIH As String, Optional ByVal BAGLAC As String = "", Optional ByVal ONCEKI As String = "") As String
        Dim SORGU As String = "SELECT " & KOLONLAR & " FROM CEK_SENET WHERE TARIH" & BETWEEN_KOMUTU & "'" & ILK_TARIH & "'" & VE_KOMUTU & "'" & SON_TARIH & "'"
        If ONCEKI = "" Then Return SORGU
        Return ONCEKI & " " & BAGLAC & " " & SORGU
    End Function

    ''' <summary>
    ''' Adds "COLUMN LIKE '%value%'" with BAGLAC; an empty value adds nothing.
    ''' </summary>
    Private Function TabloBirlestir(ByVal SORGU As String, ByVal BAGLAC As String, ByVal DEGER As String, ByVal KOLON As String, Optional ByVal TIP As String = "") As String
        If DEGER = "" Then Return SORGU
        Return SORGU & " " & BAGLAC & " " & KOLON & LIKE_KOMUTU & DEGER.Replace("'", "''") & YUZDE
    End Function

    ''' <summary>
    ''' The first condition of a list: "COLUMN LIKE '%value%'".
    ''' </summary>
    Private Function TabloBirlestir1(ByVal SORGU As String, ByVal BAGLAC As String, ByVal DEGER As String, ByVal KOLON As String) As String
        Return KOLON & LIKE_KOMUTU & DEGER.Replace("'", "''") & YUZDE
    End Function

    Private Function TabloBirlestir2(ByVal SORGU As String, ByVal BAGLAC As String, ByVal DEGER As String, ByVal KOLON As String) As String
        Return TabloBirlestir(SORGU, BAGLAC, DEGER, KOLON)
    End Function

    ''' <summary>
    ''' Adds "COLUMN = value" with BAGLAC, for ids.
    ''' </summary>
    Private Function TabloBirlestirTX(ByVal SORGU As String, ByVal BAGLAC As String, ByVal DEGER As String, ByVal KOLON As String) As String
        Return SORGU & " " & BAGLAC & " " & TabloBirlestirTX1(SORGU, BAGLAC, DEGER, KOLON)
    End Function

    Private Function TabloBirlestirTX1(ByVal SORGU As String, ByVal BAGLAC As String, ByVal DEGER As String, ByVal KOLON As String) As String
        Return KOLON & ESITTIR_KOMUTU & "'" & DEGER.Replace("'", "''") & "'"
    End Function

    Private Function PnlSecTekAzaltmali(ByVal KOLON As String, ByVal DEGER As String) As String
        Return TabloBirlestirTX1("", "", DEGER, KOLON)
    End Function

    Private Function PnlSecTekAzaltmali2(ByVal KOLON As String, ByVal DEGER As String, ByVal BAGLAC As String, ByVal SORGU As String) As String
        Return TabloBirlestirTX(SORGU, BAGLAC, DEGER, KOLON)
    End Function

    Private Function Pencere_Tablo_Olustur_Tax(ByVal SORGU As String) As String
        Return SORGU
    End Function

    Private Function PanelTumunuSec() As String
        Return "SELECT * FROM CEK_SENET"
    End Function
End Class
End Namespace
