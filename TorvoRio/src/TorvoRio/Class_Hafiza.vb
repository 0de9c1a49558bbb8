' Keeps list-screen state in memory for as long as the instance lives. For each prefix (STOK,
' CARI, KASA, BANKA, FATURA, CEKSENET, GIDER and their RAPOR_ forms) it holds search lists, a sort
' string, date-range lists and selected record IDs. Apart from the empty constructor, every member
' is a public field with no logic, so code holding the instance reads and writes them directly,
' and no method checks or links them.
Namespace TorvoRio
Public Class Class_Hafiza

    ''' <summary>
    ''' The body is empty, but field initializers still run on construction. Every ArrayList field
    ''' starts as an empty list, every String field as Nothing and every Long field as 0.
    ''' </summary>
    Public Sub New()

    End Sub


    ''' <summary>
    ''' ARAMA___SORGU and ARAMA___DEGER are two independent untyped lists. Nothing here keeps them
    ''' the same length, so any pairing by index rests on the code that fills them.
    ''' </summary>
    Public STOK_KARTLAR_LISTESI_ARAMA___SORGU As New ArrayList
    Public STOK_KARTLAR_LISTESI_ARAMA___DEGER As New ArrayList
    ''' <summary>
    ''' Starts as Nothing, so code reading a sort string must allow for one that was never set.
    ''' </summary>
    Public STOK_KARTLAR_LISTESI_SIRALAMA As String

    ''' <summary>
    ''' A Long that reads 0 until assigned, so 0 cannot be told apart from no selection unless IDs
    ''' never use it.
    ''' </summary>
    Public STOK_SECILEN_STOK_ID As Long

    ''' <summary>
    ''' Because these are public fields, the lists can be replaced as well as edited. Assigning a
    ''' New ArrayList leaves any caller holding the old reference with a stale list.
    ''' </summary>
    Public STOK_HAREKET_LISTESI_ARAMA___SORGU As New ArrayList
    Public STOK_HAREKET_LISTESI_ARAMA___DEGER As New ArrayList
    ''' <summary>
    ''' TARIH_BETWEEN holds Object items like the search lists, so the type and count of range
    ''' bounds are set only by whoever adds them.
    ''' </summary>
    Public STOK_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList
    Public STOK_HAREKET_LISTESI_SIRALAMA As String

    Public STOK_HAREKET_SECILEN_HAREKET_ID As Long
    Public STOK_HAREKET_SECILEN_STOK_ID As Long

    Public CARI_KARTLAR_LISTESI_ARAMA___SORGU As New ArrayList
    Public CARI_KARTLAR_LISTESI_ARAMA___DEGER As New ArrayList
    Public CARI_KARTLAR_LISTESI_SIRALAMA As String

    Public CARI_SECILEN_CARI_ID As Long

    Public CARI_HAREKET_LISTESI_ARAMA___SORGU As New ArrayList
    Public CARI_HAREKET_LISTESI_ARAMA___DEGER As New ArrayList
    Public CARI_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList
    Public CARI_HAREKET_LISTESI_SIRALAMA As String

    Public CARI_HAREKET_SECILEN_HAREKET_ID As Long
    Public CARI_HAREKET_SECILEN_CARI_ID As Long


    Public KASA_HAREKET_LISTESI_ARAMA___SORGU As New ArrayList
    Public KASA_HAREKET_LISTESI_ARAMA___DEGER As New ArrayList
    Public KASA_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList
    Public KASA_HAREKET_LISTESI_SIRALAMA As String

    Public KASA_HAREKET_SECILEN_HAREKET_ID As Long
    Public KASA_HAREKET_SECILEN_KASA_ID As Long
    ''' <summary>
    ''' Unlike the other selection fields this is a String, holding text that starts as Nothing
    ''' rather than a number.
    ''' </summary>
    Public KASA_HAREKET_SECILEN_KASA_TOPLAMI As String

    Public BANKA_KARTLAR_LISTESI_ARAMA___SORGU As New ArrayList
    Public BANKA_KARTLAR_LISTESI_ARAMA___DEGER As New ArrayList
    Public BANKA_KARTLAR_LISTESI_SIRALAMA As String

    Public BANKA_SECILEN_BANKA_ID As Long

    Public BANKA_HAREKET_LISTESI_ARAMA___SORGU As New ArrayList
    Public BANKA_HAREKET_LISTESI_ARAMA___DEGER As New ArrayList
    Public BANKA_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList
    Public BANKA_HAREKET_LISTESI_SIRALAMA As String

    Public BANKA_HAREKET_SECILEN_HAREKET_ID As Long
    Public BANKA_HAREKET_SECILEN_BANKA_ID As Long

    Public FATURA_LISTESI_ARAMA___SORGU As New ArrayList
    Public FATURA_LISTESI_ARAMA___DEGER As New ArrayList
    Public FATURA_LISTESI_SIRALAMA As String

    Public FATURA_SECILEN_FATURA_ID As Long
    Public FATURA_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList

    Public CEKSENET_LISTESI_ARAMA___SORGU As New ArrayList
    Public CEKSENET_LISTESI_ARAMA___DEGER As New ArrayList
    Public CEKSENET_LISTESI_SIRALAMA As String

    Public CEKSENET_SECILEN_CEKSENET_ID As Long
    Public CEKSENET_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList


    Public GIDER_HAREKET_LISTESI_ARAMA___SORGU As New ArrayList
    Public GIDER_HAREKET_LISTESI_ARAMA___DEGER As New ArrayList
    Public GIDER_HAREKET_LISTESI_SIRALAMA As String
    Public GIDER_HAREKET_SECILEN_GIDER_ID As Long
    ''' <summary>
    ''' This date-range field drops LISTESI from its name, unlike its siblings, so a search by name
    ''' pattern can miss it.
    ''' </summary>
    Public GIDER_HAREKET_ARAMA_TARIH_BETWEEN As New ArrayList


    '    RAPORLAMA==================================

    'RAPOR_BANKA_KARTI
    Public RAPOR_BANKA_KARTLAR_LISTESI_ARAMA___SORGU As New ArrayList
    ''' <summary>
    ''' The RAPOR_ lists are separate instances from their unprefixed counterparts, so adding to one
    ''' never changes the other.
    ''' </summary>
    Public RAPOR_BANKA_KARTLAR_LISTESI_ARAMA___DEGER As New ArrayList
    Public RAPOR_BANKA_KARTLAR_LISTESI_SIRALAMA As String

    Public RAPOR_BANKA_SECILEN_RAPOR_BANKA_ID As Long

    'RAPOR_BANKA_HAREKET
    Public RAPOR_BANKA_HAREKET_LISTESI_ARAMA___SORGU As New ArrayList
    Public RAPOR_BANKA_HAREKET_LISTESI_ARAMA___DEGER As New ArrayList
    Public RAPOR_BANKA_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList
    Public RAPOR_BANKA_HAREKET_LISTESI_SIRALAMA As String

    Public RAPOR_BANKA_HAREKET_SECILEN_HAREKET_ID As Long
    Public RAPOR_BANKA_HAREKET_SECILEN_BANKA_ID As Long

    'RAPOR_CARI_KARTI

    'HAFİZA=====================================================
    Public RAPOR_CARI_KARTLAR_LISTESI_ARAMA___SORGU As New ArrayList
    Public RAPOR_CARI_KARTLAR_LISTESI_ARAMA___DEGER As New ArrayList
    Public RAPOR_CARI_KARTLAR_LISTESI_SIRALAMA As String

    Public RAPOR_CARI_SECILEN_RAPOR_CARI_ID As Long


    Public RAPOR_CARI_HAREKET_LISTESI_ARAMA___SORGU As New ArrayList
    Public RAPOR_CARI_HAREKET_LISTESI_ARAMA___DEGER As New ArrayList
    Public RAPOR_CARI_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList
    Public RAPOR_CARI_HAREKET_LISTESI_SIRALAMA As String

    Public RAPOR_CARI_HAREKET_SECILEN_HAREKET_ID As Long
    Public RAPOR_CARI_HAREKET_SECILEN_CARI_ID As Long


    'RAPOR_STOK_KARTI
    Public RAPOR_STOK_KARTLAR_LISTESI_ARAMA___SORGU As New ArrayList
    Public RAPOR_STOK_KARTLAR_LISTESI_ARAMA___DEGER As New ArrayList
    Public RAPOR_STOK_KARTLAR_LISTESI_SIRALAMA As String

    Public RAPOR_STOK_SECILEN_RAPOR_STOK_ID As Long

    'RAPOR_STOK_HAREKET
    Public RAPOR_STOK_HAREKET_LISTESI_ARAMA___SORGU As New ArrayList
    Public RAPOR_STOK_HAREKET_LISTESI_ARAMA___DEGER As New ArrayList
    Public RAPOR_STOK_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList
    Public RAPOR_STOK_HAREKET_LISTESI_SIRALAMA As String

    Public RAPOR_STOK_HAREKET_SECILEN_HAREKET_ID As Long
    Public RAPOR_STOK_HAREKET_SECILEN_STOK_ID As Long

    'RAPOR_KASA_HAREKETLER
    Public RAPOR_KASA_HAREKETLER_LISTESI_ARAMA___SORGU As New ArrayList
    ''' <summary>
    ''' These lists use HAREKETLER while the matching selection IDs below use HAREKET, so renames
    ''' must cover both spellings.
    ''' </summary>
    Public RAPOR_KASA_HAREKETLER_LISTESI_ARAMA___DEGER As New ArrayList
    Public RAPOR_KASA_HAREKETLER_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList
    Public RAPOR_KASA_HAREKETLER_LISTESI_SIRALAMA As String

    Public RAPOR_KASA_HAREKET_SECILEN_HAREKET_ID As Long
    Public RAPOR_KASA_HAREKET_SECILEN_KASA_ID As Long


    'RAPOR_ÇEKSENET_HAREKETLER
    Public RAPOR_CEKSENET_LISTESI_ARAMA___SORGU As New ArrayList
    Public RAPOR_CEKSENET_LISTESI_ARAMA___DEGER As New ArrayList
    Public RAPOR_CEKSENET_LISTESI_SIRALAMA As String

    Public RAPOR_CEKSENET_SECILEN_CEKSENET_ID As Long
    Public RAPOR_CEKSENET_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList

    'RAPOR_FATURA_HAREKETLER
    Public RAPOR_FATURA_LISTESI_ARAMA___SORGU As New ArrayList
    Public RAPOR_FATURA_LISTESI_ARAMA___DEGER As New ArrayList
    Public RAPOR_FATURA_LISTESI_SIRALAMA As String

    Public RAPOR_FATURA_SECILEN_FATURA_ID As Long
    ''' <summary>
    ''' Like every other list here, this starts empty rather than Nothing, so its Count can be read
    ''' without a null check.
    ''' </summary>
    Public RAPOR_FATURA_LISTESI_ARAMA_TARIH_BETWEEN As New ArrayList


End Class
End Namespace
