' Prints a receipt for one cash-box movement by loading its row from KASA_HAREKETLERI and turning
' selected columns into receipt code values. The id to load depends on ServerTipi: under "SQL" the
' newest movement id in the table is used, and under "FIREBIRD" the caller's id is used. Each
' movement type builds the same set of values from the first row returned. It then passes them to
' MAKBUZ_KOD_GONDER with the receipt printer, copy count and print preference from
' ElleFen.SelectionLoader.dog. Only the code set and the printer option differ between types.
Namespace TorvoRio
Partial Public Class Cls_KasaHareket
    ''' <summary>
    ''' KASA_HAREKET_ID is only a starting value and may be replaced before the query runs.
    ''' KasaHareketTip picks the code set and printer option but does not filter the query.
    ''' </summary>
    Public Sub MAKBUZ_YAZDIR(KASA_HAREKET_ID As Long, KasaHareketTip As Cls_KasaHareket.Kasa_Hareket_Tipi)
        ' Works on a local copy so the server-specific branch can overwrite the id without
        ' touching the parameter.
        Dim KASAHAREKET_ID = KASA_HAREKET_ID
        Dim Kasalar_DS As New DataSet
        ' If ServerTipi is neither "SQL" nor "FIREBIRD", the id stays as passed, the same as the
        ' Firebird branch.
        If ServerTipi = "SQL" Then
            Dim stk_kayit_arama As New DataSet
            ' Reads the largest KASA_HAREKET_ID in the whole table. For example, if the rows hold
            ' 40, 41 and 57 and the caller passed 41, the receipt is built from movement 57.
            stk_kayit_arama = ElleFen.Baglanti.SorguDataSet("SELECT max(KASA_HAREKET_ID) as ID FROM KASA_HAREKETLERI")
            KASAHAREKET_ID = stk_kayit_arama.Tables(0).Rows(0)("ID")
        ElseIf ServerTipi = "FIREBIRD" Then
            KASAHAREKET_ID = KASA_HAREKET_ID
        End If
        Kasalar_DS = New DataSet
        ' The id is concatenated into the SQL as a quoted literal, so id 57 yields WHERE
        ' KASA_HAREKET_ID='57'. The query runs before the type is checked, so it also runs for
        ' types that print nothing.
        Kasalar_DS = ElleFen.Baglanti.SorguDataSet("SELECT * FROM KASA_HAREKETLERI WHERE KASA_HAREKET_ID='" & KASAHAREKET_ID & "' ")

        ' The six listed types share one layout. Any other Kasa_Hareket_Tipi value skips all
        ' cases, and no receipt is sent.
        Select Case KasaHareketTip
            Case Kasa_Hareket_Tipi.Cari_Nakit_Tahsilat
                Dim NakitKod As New List(Of String)
                ' Every read uses Rows(0), so the query must return at least one row. An empty
                ' result throws on this first access, before anything is printed.
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("FirmaAdi", Kasalar_DS.Tables(0).Rows(0)("CARI_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("MakbuzTakipNo", Kasalar_DS.Tables(0).Rows(0)("MAKBUZ_TAKIP_NO")))
                ' The column value is converted to a string and parsed with DateTime.Parse. The
                ' short date text therefore follows the current culture, and a null or unparsable
                ' value throws here.
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Tarih", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("HAREKET_TARIHI")).ToShortDateString))
                ' The time comes from KAYIT_TARIHI, not from HAREKET_TARIHI, which supplies the
                ' date on the line above.
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Saat", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("KAYIT_TARIHI")).ToShortTimeString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Aciklama", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_ACIKLAMA")))
                ' The amount and currency are joined with no separator. A KASA_HAREKET_TUTAR of
                ' 150 with KASA_HAREKET_DOVIZ_CINSI "USD" gives "150USD".
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("NakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_TUTAR") & Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI")))
                ' DovizNakitTutar is added only when the currency is exactly "TL". For example, a
                ' KASA_HAREKET_DOVIZ_TUTAR of 150 becomes "150TL". For any other currency the list
                ' is one entry shorter.
                If Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI") = "TL" Then NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("DovizNakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_TUTAR") & "TL"))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("KasaAdi", Kasalar_DS.Tables(0).Rows(0)("KASA_ADI")))
                ' BugununTarihi takes Date.Now at print time, so a reprint of an old movement
                ' shows today's date next to the movement's own Tarih.
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK_TARIH("BugununTarihi", Date.Now, Kod_Tipi.Makbuz_Kod))
                ' The empty argument slots leave those optional parameters at their defaults. Cari
                ' cash receipts use CariFisKodlari together with the CariHesapMakbuzYazıcı option.
                MAKBUZ_KOD_GONDER(Nothing, Nothing, MAKBUZYAZDIR.CariFisKodlari, NakitKod, ElleFen.SelectionLoader.dog.MAKBUZ_YAZICI, ElleFen.SelectionLoader.dog.MAKBUZ_KOPYASAYISI, , , , , _
                    ElleFen.SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, , , ,
                    , False, enumAdditionalOptions.CariHesapMakbuzYazıcı)
            ' Payments build exactly the same values as collections. Only the enum case differs,
            ' and the send call is identical.
            Case Kasa_Hareket_Tipi.Cari_Nakit_Odeme
                Dim NakitKod As New List(Of String)
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("FirmaAdi", Kasalar_DS.Tables(0).Rows(0)("CARI_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("MakbuzTakipNo", Kasalar_DS.Tables(0).Rows(0)("MAKBUZ_TAKIP_NO")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Tarih", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("HAREKET_TARIHI")).ToShortDateString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Saat", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("KAYIT_TARIHI")).ToShortTimeString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Aciklama", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_ACIKLAMA")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("NakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_TUTAR") & Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI")))
                ' Same "TL"-only rule as in the collection case, written as a block If.
                If Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI") = "TL" Then
                    NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("DovizNakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_TUTAR") & "TL"))
                End If
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("KasaAdi", Kasalar_DS.Tables(0).Rows(0)("KASA_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK_TARIH("BugununTarihi", Date.Now, Kod_Tipi.Makbuz_Kod))
                MAKBUZ_KOD_GONDER(Nothing, Nothing, MAKBUZYAZDIR.CariFisKodlari, NakitKod, ElleFen.SelectionLoader.dog.MAKBUZ_YAZICI, ElleFen.SelectionLoader.dog.MAKBUZ_KOPYASAYISI, , , , , _
                    ElleFen.SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, , , ,
                    , False, enumAdditionalOptions.CariHesapMakbuzYazıcı)
            ' General income still reads CARI_ADI for FirmaAdi, so a movement with no cari name
            ' passes whatever that column holds.
            Case Kasa_Hareket_Tipi.Genel_Gelir
                Dim NakitKod As New List(Of String)
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("FirmaAdi", Kasalar_DS.Tables(0).Rows(0)("CARI_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("MakbuzTakipNo", Kasalar_DS.Tables(0).Rows(0)("MAKBUZ_TAKIP_NO")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Tarih", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("HAREKET_TARIHI")).ToShortDateString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Saat", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("KAYIT_TARIHI")).ToShortTimeString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Aciklama", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_ACIKLAMA")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("NakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_TUTAR") & Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI")))
                If Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI") = "TL" Then
                    NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("DovizNakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_TUTAR") & "TL"))
                End If
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("KasaAdi", Kasalar_DS.Tables(0).Rows(0)("KASA_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK_TARIH("BugununTarihi", Date.Now, Kod_Tipi.Makbuz_Kod))
                ' Both general income and general expense switch to KasaFisKodlari and the
                ' KasaHesabıMakbuzYazıcı option instead of the cari pair.
                MAKBUZ_KOD_GONDER(Nothing, Nothing, MAKBUZYAZDIR.KasaFisKodlari, NakitKod, ElleFen.SelectionLoader.dog.MAKBUZ_YAZICI, ElleFen.SelectionLoader.dog.MAKBUZ_KOPYASAYISI, , , , , _
                    ElleFen.SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, , , ,
                    , False, enumAdditionalOptions.KasaHesabıMakbuzYazıcı)
            ' General expense repeats the general income layout unchanged, including the "TL"-only
            ' DovizNakitTutar entry.
            Case Kasa_Hareket_Tipi.Genel_Gider
                Dim NakitKod As New List(Of String)
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("FirmaAdi", Kasalar_DS.Tables(0).Rows(0)("CARI_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("MakbuzTakipNo", Kasalar_DS.Tables(0).Rows(0)("MAKBUZ_TAKIP_NO")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Tarih", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("HAREKET_TARIHI")).ToShortDateString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Saat", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("KAYIT_TARIHI")).ToShortTimeString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Aciklama", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_ACIKLAMA")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("NakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_TUTAR") & Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI")))
                If Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI") = "TL" Then
                    NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("DovizNakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_TUTAR") & "TL"))
                End If
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("KasaAdi", Kasalar_DS.Tables(0).Rows(0)("KASA_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK_TARIH("BugununTarihi", Date.Now, Kod_Tipi.Makbuz_Kod))
                MAKBUZ_KOD_GONDER(Nothing, Nothing, MAKBUZYAZDIR.KasaFisKodlari, NakitKod, ElleFen.SelectionLoader.dog.MAKBUZ_YAZICI, ElleFen.SelectionLoader.dog.MAKBUZ_KOPYASAYISI, , , , , _
                    ElleFen.SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, , , ,
                    , False, enumAdditionalOptions.KasaHesabıMakbuzYazıcı)
            ' Bank deposits are printed with the cari code set, not the kasa one used by the
            ' general income and expense types.
            Case Kasa_Hareket_Tipi.Bankaya_Yatirilan
                Dim NakitKod As New List(Of String)
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("FirmaAdi", Kasalar_DS.Tables(0).Rows(0)("CARI_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("MakbuzTakipNo", Kasalar_DS.Tables(0).Rows(0)("MAKBUZ_TAKIP_NO")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Tarih", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("HAREKET_TARIHI")).ToShortDateString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Saat", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("KAYIT_TARIHI")).ToShortTimeString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Aciklama", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_ACIKLAMA")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("NakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_TUTAR") & Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI")))
                If Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI") = "TL" Then
                    NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("DovizNakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_TUTAR") & "TL"))
                End If
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("KasaAdi", Kasalar_DS.Tables(0).Rows(0)("KASA_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK_TARIH("BugununTarihi", Date.Now, Kod_Tipi.Makbuz_Kod))
                ' Same printer settings and CariHesapMakbuzYazıcı option as the cari collection
                ' and payment cases.
                MAKBUZ_KOD_GONDER(Nothing, Nothing, MAKBUZYAZDIR.CariFisKodlari, NakitKod, ElleFen.SelectionLoader.dog.MAKBUZ_YAZICI, ElleFen.SelectionLoader.dog.MAKBUZ_KOPYASAYISI, , , , , _
                    ElleFen.SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, , , ,
                    , False, enumAdditionalOptions.CariHesapMakbuzYazıcı)
            ' Bank withdrawals mirror the deposit case value for value, with the same cari code
            ' set.
            Case Kasa_Hareket_Tipi.Bankadan_Cekilen
                Dim NakitKod As New List(Of String)
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("FirmaAdi", Kasalar_DS.Tables(0).Rows(0)("CARI_ADI")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("MakbuzTakipNo", Kasalar_DS.Tables(0).Rows(0)("MAKBUZ_TAKIP_NO")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Tarih", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("HAREKET_TARIHI")).ToShortDateString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Saat", DateTime.Parse(Kasalar_DS.Tables(0).Rows(0)("KAYIT_TARIHI")).ToShortTimeString))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("Aciklama", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_ACIKLAMA")))
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("NakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_TUTAR") & Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI")))
                If Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_CINSI") = "TL" Then
                    NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("DovizNakitTutar", Kasalar_DS.Tables(0).Rows(0)("KASA_HAREKET_DOVIZ_TUTAR") & "TL"))
                End If
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK("KasaAdi", Kasalar_DS.Tables(0).Rows(0)("KASA_ADI")))
                ' As in every case, BugununTarihi is the last value added, after KasaAdi.
                NakitKod.Add(MAKBUZ_YAZDIR_KOD_OZELLIK_TARIH("BugununTarihi", Date.Now, Kod_Tipi.Makbuz_Kod))
                ' Last of the six send calls. Only the code set and printer option vary across
                ' cases, while MAKBUZ_YAZICI, MAKBUZ_KOPYASAYISI and MAKBUZ_YAZDIRMA_TERCIH are
                ' read fresh on each call.
                MAKBUZ_KOD_GONDER(Nothing, Nothing, MAKBUZYAZDIR.CariFisKodlari, NakitKod, ElleFen.SelectionLoader.dog.MAKBUZ_YAZICI, ElleFen.SelectionLoader.dog.MAKBUZ_KOPYASAYISI, , , , , _
                    ElleFen.SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, , , ,
                    , False, enumAdditionalOptions.CariHesapMakbuzYazıcı)
        End Select
    End Sub

End Class
End Namespace
