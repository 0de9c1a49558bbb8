' Defines the numeric operation codes that the program's logs use and a second enum of
' intervention kinds, and holds one helper instance for each area. SatisDetayGoster is the only
' routine with a body. It derives a DataSet from a record number through a chain of ElleFen calls,
' then hands a value built from that DataSet to the shared sale-detail instance at. No state is
' shared beyond the helper fields, and no call order is required.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Public Class Class_KayitGoster
#Region "Değişkenler"
    ''' <summary>
    ''' Each helper below is created once per Class_KayitGoster instance, so separate instances
    ''' never share these objects; at is the one SatisDetayGoster passes on.
    ''' </summary>
    Private yardimci As New Class1
    Dim al As New Cls_KasaHareket
    Dim am As New Cls_CariHareket
    Dim an As New Cls_Fatura
    Dim ao As New Cls_BankaHareket
    Dim ap As New Cls_Giderler
    Dim aq As New Cls_Stok
    Dim ar As New Cls_Banka
    Dim at As New Class_Satis_Detay
#End Region

#Region "Enumlar" 'Bu bölüm Loglar Listesini ve ID numaralarının aktarıldığı bölümdür.
    ''' <summary>
    ''' Codes are grouped by hundreds per area: 1000s cash, 1100s current accounts, 1200s bank,
    ''' 1300s invoices, 1700s stock, 1800s cheques and notes, 2000s expenses, 4000s sales. Within an
    ''' area, the x00 member is the carry-over entry.
    ''' </summary>
    Public Enum ISLEM_BILGI_ID
        KASA___DevirHareketi = 1000

        ''' <summary>
        ''' 1001 to 1009 are the cash operations, one per source or target such as income, expense,
        ''' current account, bank, transfer and new cash card.
        ''' </summary>
        KASA___Gelir_Ekle = 1001
        KASA___Gider_Ekle = 1002
        KASA___Cari_Nakit_Tahsilat = 1003
        KASA___Cari_Nakit_Odeme = 1004
        KASA___Banka_Cekilen = 1005
        KASA___Banka_Yatirilan = 1006
        KASA___Kasa_Virman_Giris = 1007
        KASA___Kasa_Virman_Cikis = 1008
        KASA___Kasa_Karti_Ekle = 1009


        CARI___DevirHareketi = 1100

        CARI___Borc_Ekle = 1101
        CARI___Alacak_Ekle = 1102
        CARI___Kasa_Nakit_Tahsilat = 1103
        CARI___Kasa_Nakit_Odeme = 1104
        CARI___Banka_Gelen_Havale = 1105
        CARI___Banka_Gonderilen_Havale = 1106
        CARI___Cari_Virman_Alacak = 1107
        CARI___Cari_Virman_Borc = 1108
        CARI___Cari_Karti_Ekle = 1109
        CARI_GUNCELLE = 1110
        SILME = 1111


        BANKA___DevirHareketi = 1200

        BANKA___Gelir_Ekle = 1201
        BANKA___Gider_Ekle = 1202
        BANKA___Kasadan_Bankaya_Yatirilan = 1203
        BANKA___Bankadan_Kasaya_Cekilen = 1204
        BANKA___Cari_Gelen_Havale = 1205
        BANKA___Cari_Gonderilen_Havale = 1206
        BANKA___Banka_Virman_Giris = 1207
        BANKA___Banka_Virman_Cikis = 1208
        BANKA___Banka_Karti_Ekle = 1209

        ''' <summary>
        ''' Plain invoice kinds are 1301 to 1305; their return counterparts are the same code plus
        ''' 10, for example Mal_Alis 1301 becomes IADE_Mal_Alis 1311.
        ''' </summary>
        FATURA___Mal_Alis_Faturasi_Ekle = 1301
        FATURA___Toptan_Satis_Faturasi_Ekle = 1302
        FATURA___Perakende_Satis_Faturasi_Ekle = 1303
        FATURA___Alinan_Hizmet_Faturasi_Ekle = 1304
        FATURA___Verilen_Hizmet_Faturasi_Ekle = 1305

        FATURA___IADE_Mal_Alis_Faturasi_Ekle = 1311
        FATURA___IADE_Toptan_Satis_Faturasi_Ekle = 1312
        FATURA___IADE_Perakende_Satis_Faturasi_Ekle = 1313

        ''' <summary>
        ''' Each invoice kind from here on has four settlement codes in the fixed order Kasa, Banka,
        ''' Cek, Senet, so 1317 to 1320 cover purchase payments and later kinds follow in blocks of
        ''' four up to 1340.
        ''' </summary>
        FATURA___Mal_Alis_Faturasi_Kasa_Odeme = 1317
        FATURA___Mal_Alis_Faturasi_Banka_Odeme = 1318
        FATURA___Mal_Alis_Faturasi_Cek_Odeme = 1319
        FATURA___Mal_Alis_Faturasi_Senet_Odeme = 1320

        FATURA___Toptan_Satis_Faturasi_Kasa_Tahsilat = 1321
        FATURA___Toptan_Satis_Faturasi_Banka_Tahsilat = 1322
        FATURA___Toptan_Satis_Faturasi_Cek_Tahsilat = 1323
        FATURA___Toptan_Satis_Faturasi_Senet_Tahsilat = 1324

        FATURA___Perakende_Satis_Faturasi_Kasa_Tahsilat = 1325
        FATURA___Perakende_Satis_Faturasi_Banka_Tahsilat = 1326
        FATURA___Perakende_Satis_Faturasi_Cek_Tahsilat = 1327
        FATURA___Perakende_Satis_Faturasi_Senet_Tahsilat = 1328

        FATURA___IADE_Mal_Alis_Faturasi_Kasa_Tahsilat = 1329
        FATURA___IADE_Mal_Alis_Faturasi_Banka_Tahsilat = 1330
        FATURA___IADE_Mal_Alis_Faturasi_Cek_Tahsilat = 1331
        FATURA___IADE_Mal_Alis_Faturasi_Senet_tahsilat = 1332

        FATURA___IADE_Toptan_Satis_Faturasi_Kasa_Odeme = 1333
        FATURA___IADE_Toptan_Satis_Faturasi_Banka_Odeme = 1334
        FATURA___IADE_Toptan_Satis_Faturasi_Cek_Odeme = 1335
        FATURA___IADE_Toptan_Satis_Faturasi_Senet_Odeme = 1336

        FATURA___IADE_Perakende_Satis_Faturasi_Kasa_Odeme = 1337
        FATURA___IADE_Perakende_Satis_Faturasi_Banka_Odeme = 1338
        FATURA___IADE_Perakende_Satis_Faturasi_Cek_Odeme = 1339
        FATURA___IADE_Perakende_Satis_Faturasi_Senet_Odeme = 1340

        FATURA_____IPTAL_EDILDI = 1399
        ''' <summary>
        ''' With no explicit value, this takes 1399 + 1 = 1400.
        ''' </summary>
        FATURA_SATISIADE_DUZENLE

        STOK___Stok_Karti_Ekle = 1701

        STOK___Stok_Toplu_Fiyat_Guncelle = 1709
        STOK___Stok_Islem_HareketGiris = 1710
        STOK___Stok_Islem_HareketCikis = 1711
        STOK___Stok_Islem_SayimFazlasi = 1714
        STOK___Stok_Islem_SayimEksigi = 1715

        CEK_SENET___Alinan_Cek = 1801
        CEK_SENET___Verilen_Cek = 1802
        CEK_SENET___Alinan_Senet = 1803
        CEK_SENET___Verilen_Senet = 1804

        CEK_SENET___Alinan_Cek_Kasaya_Tahsilat = 1805
        CEK_SENET___Verilen_Cek_Kasadan_Odeme = 1806
        CEK_SENET___Alinan_Senet_Kasaya_Tahsilat = 1807
        CEK_SENET___Verilen_Senet_Kasadan_Odeme = 1808

        CEK_SENET___Alinan_Cek_Bankaya_Tahsilat = 1809
        CEK_SENET___Verilen_Cek_Bankadan_Odenme = 1810
        CEK_SENET___Alinan_Senet_Bankaya_Tahsilat = 1811
        CEK_SENET___Verilen_Senet_Bankadan_Odeme = 1812


        CEK_SENET___Alinan_Cek_Cariye_Ciro_Et = 1813
        CEK_SENET___Alinan_Senet_Cariye_Ciro_Et = 1814

        CEK_SENET___Alinan_Cek_Iade_Et = 1815
        CEK_SENET___Verilen_Cek_Iade_Al = 1816
        CEK_SENET___Alinan_Senet_Iade_Et = 1817
        CEK_SENET___Verilen_Senet_Iade_Al = 1818

        CEK_SENET___Alinan_Cek_Cirodan_IadeAlindi = 1819
        CEK_SENET___Alinan_Senet_Cirodan_IadeAlindi = 1820
        ''' <summary>
        ''' These nine implicit members continue from 1820, giving CEK_SENET_DEVIR_CIKIS = 1821
        ''' through CEKSENET_DUZELT = 1829.
        ''' </summary>
        CEK_SENET_DEVIR_CIKIS
        CEK_SENET_DEVIR_GIRIS
        CEK_SENET_DEVIR_IADE_CIKIS
        CEK_SENET_DEVIR_IADE_GIRIS
        ALINAN_CEK_DUZENLE
        ALINAN_SENET_DUZENLE
        VERILEN_CEK_DUZENLE
        VERILEN_SENET_DUZENLE
        CEKSENET_DUZELT

        GIDERLER___Gider_Karti_EKle = 2001

        GIDERLER___Gider_Odemesi_Kasadan = 2007
        GIDERLER___Gider_Odemesi_Bankadan = 2008

        ''' <summary>
        ''' Sale completion codes list payment mixes in the order cash, card, credit, then the pairs
        ''' and finally all three (4007).
        ''' </summary>
        SATIS___NakitSatisTamamla = 4001
        SATIS___KrediKartliSatisTamamla = 4002
        SATIS___VeresiyeSatisTamamla = 4003
        SATIS___Nakit_KrediKartliSatisTamamla = 4004
        SATIS___Nakit_VeresiyeSatisTamamla = 4005
        SATIS___KrediKartli_VeresiyeSatisTamamla = 4006
        SATIS___Nakit_KrediKartli_VeresiyeSatisTamamla = 4007

        ''' <summary>
        ''' Sale returns mirror the completion codes at +60 with the same payment mix, for example
        ''' 4001 Nakit sale becomes 4061 Nakit return.
        ''' </summary>
        SATISIADE___Nakit = 4061
        SATISIADE___KrediKarti = 4062
        SATISIADE___Veresiye = 4063
        SATISIADE___NakitKrediKarti = 4064
        SATISIADE___NakitVeresiye = 4065
        SATISIADE___KrediKartiVeresiye = 4066
        SATISIADE___NakitKrediKartiVeresiye = 4067

        SATIS___BeklemeyeAlindi = 4101

        ''' <summary>
        ''' 9999 is a general carry-over code, distinct from the per-area carry-over codes 1000,
        ''' 1100 and 1200.
        ''' </summary>
        DEVIR = 9999
        ''' <summary>
        ''' What the invoice movement window does (Cls_Fatura.FATURA_HAREKET_GORUNTULE shows the name),
        ''' and the split payment and collection windows of Cls_Fatura_OdemeTahsilat.
        ''' </summary>
        YENIKAYIT = 1
        DETAY = 2
        DUZENLE = 3
        SIL = 4
        SPLIT_SATIS_CHEKAPPNEW = 5
        SPLIT_SATIS_IADE_CHEKAPPNEW = 6
        SPLIT_ALIS_CHEKAPPNEW = 7
        SPLIT_ALIS_IADE_CHEKAPPNEW = 8
        ''' <summary>
        ''' HICBIRSEY is 0, so an ISLEM_BILGI_ID variable that is never assigned reads as HICBIRSEY.
        ''' Values 1 to 8 do not collide with any of the four-digit codes above.
        ''' </summary>
        HICBIRSEY = 0
    End Enum
    ''' <summary>
    ''' No member is 0 here, so an unassigned MUDAHALE_TIPI holds a value with no name. Both
    ''' routines below avoid this by defaulting x to GOSTER.
    ''' </summary>
    Enum MUDAHALE_TIPI
        SIL = 1
        GOSTER = 2
        IPTAL = 3
        DUZELT = 4
    End Enum
#End Region

#Region "SatisDetayGoster"

    ''' <summary>
    ''' Takes an operation code, a text value, a record number o and an intervention kind. It builds
    ''' a DataSet from o and passes a derived value to the at helper; nothing is returned to the
    ''' caller.
    ''' </summary>
    Private Sub SatisDetayGoster(ByVal e As ISLEM_BILGI_ID, ByVal m As String, ByVal o As Integer, Optional ByVal x As MUDAHALE_TIPI = MUDAHALE_TIPI.GOSTER)
        Dim y As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' y is rebuilt from o combined with a fixed numeric key, so the DataSet reflects the
        ' record number given.
        y = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(117329), ElleFen.FunctionInvoker.SplitMenu(o)))
        ' A value is extracted from y using further fixed numeric keys and is then handed to
        ' PluginManager.SplitMenu together with at, which receives the result.
        ElleFen.PluginManager.SplitMenu(at, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(y), ElleFen.IconSet.SplitMenu(46964))), ElleFen.IconSet.SplitMenu(46968)), ElleFen.NodeService.SplitMenu(117428))))
    End Sub
    Private Sub KayitTemizle(ByVal e As ISLEM_BILGI_ID, ByVal m As String, ByVal o As Integer, Optional ByVal x As MUDAHALE_TIPI = MUDAHALE_TIPI.GOSTER)

    End Sub
#End Region

End Class
End Namespace
