' Turns an invoice's split entry into cash, bank and current-account movements by driving the
' shared frmKasaBankaGunlukIslemGirisi form and its ctrlKasaBankaGunlukIslem control. The form is
' opened for the invoice, and an invoice object built from the control's first grid row is
' confirmed. Account DataSets are then gathered, movements are created, and the control's first
' record is edited. The invoice type picks the path: SATIS_FATURASI, PERAKENDE_SATIS_FATURASI,
' VERILEN_PROFORMA_FATURA and ALIS_IADE_FATURASI use the TAHSILAT helpers, while IADE_FATURASI,
' ALIS_FATURASI and the purchase order and proforma types use the ODEME helpers. ShowForm must run
' first, because every later step reads state that the control holds after it opens.
Imports System.Data
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Cls_Fatura_OdemeTahsilat
    Inherits Cls_Fatura
    ''' <summary>
    ''' Split menüsündeki bilgilere göre kasa, banka ve cari hareketleri oluşturur.
    ''' Gereken kasa ve banka hesaplarını açar.
    ''' </summary>
    ''' <param name="_FATID">Split edilen fatura ID si</param>
    Friend Sub SplitMenu(_FATID As Long)
        ' nextVersion is set before ShowForm so that each branch passes the SplitMenu value as
        ' ShowForm's last argument.
        nextVersion = FATURA_HAREKET.SplitMenu
        ' With As New on a multi-name Dim, each name gets its own empty DataSet. Inside whichever
        ' branch runs, each of them is replaced by a DataSet returned from a helper.
        Dim _DtPeriferikKasa, _DtKasaParaBirimi, _DtKasaSenetHesabi, _Dtye_Borc_Gore_KasaHesaplari, _DtKasaVadeliHesap, _DtKasaKrediKartiHesabi, _DtBankaPeriferik, _DtPeriferikCari As New DataSet

        ' The query is filtered with CMDWhere.Aktif set to 1 and FATURA_ID matched to _FATID. The
        ' same DataSet goes to ShowForm and later to the movement creation call, so both work from
        ' the same rows.
        _DtPeriferikKasa = PERIFERIK_KASA.PERIFERIK_KASA_Select_where(PERIFERIK_KASA.CMDWhere.Aktif, 1, PERIFERIK_KASA.FATURA_ID, _FATID)

        ' FaturaTipi comes from the inherited invoice state. A type that no Case lists does no
        ' work here, leaving only the two nextVersion assignments.
        Dim FaturaHareketTipi As Fatura_Hareket_Tipi = FaturaTipi
        Select Case FaturaHareketTipi
            Case Fatura_Hareket_Tipi.SATIS_FATURASI
                ' The With block below reads the control's grid row 0 and FaturaNumarasi, so the
                ' form has to be opened with this invoice first.
                frmKasaBankaGunlukIslemGirisi.ShowForm(Class_KayitGoster.ISLEM_BILGI_ID.SPLIT_SATIS_CHEKAPPNEW, _FATID, , _DtPeriferikKasa, , , nextVersion)
                With frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem
                    ' The invoice object takes the control's current form, the invoice id, the
                    ' type in grid row 0, the invoice number and a template folder. Because the
                    ' folder path is built from CurrentDirectory, a change to the working
                    ' directory changes where templates are looked for.
                    Dim _SplitFatura As New Class_SQL_Fatura(.CurrentForm, _FATID, .GridView1.GetRowCellValue(0, .colFaturaTipi), .FaturaNumarasi, My.Computer.FileSystem.CurrentDirectory & "\SablonDizaynlari\KasaBankaGunlukIslem\", _FaturaBelgeNoIle:=False, _TeklifAktar:=True)
                    ' The second argument is True on the TAHSILAT-side branches and False on
                    ' IADE_FATURASI and the purchase branches. The twelfth argument is True here
                    ' and on IADE_FATURASI but left to its default on the purchase and
                    ' purchase-return branches. The branch id, document date, due date and the
                    ' control's Odemelerimiz and Tahsilatlarimiz lists are passed along.
                    .PeriyodikYatirimHesabiOnayla(_SplitFatura, True, True, True, _SplitFatura.MAL_ALIMI_YAPILACAK_MI, True, Me.SubeId, Me.EvrakTarihi, .Odemelerimiz, .Tahsilatlarimiz, True, True, Me.ODEME_VADESI)
                End With
                ' Every account helper in this branch is called with TAHSILAT. Their DataSets feed
                ' FaturanizTahsilEdilecekKasaOlustur below.
                _DtKasaParaBirimi = OdemeTahsilatHesabi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)
                _DtKasaSenetHesabi = CekSenedeIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                '***CİRANTA FİRMA İSTER***
                _DtKasaKrediKartiHesabi = KrediKartiyaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                '**BANKA TAHSILAT**
                _DtBankaPeriferik = PerifericBankaTahsilatYap(True, _FATID)


                _Dtye_Borc_Gore_KasaHesaplari = ye_borc_gore_KasaHesap(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                '***CİRANTA FİRMA İSTER***
                _DtKasaVadeliHesap = VadeliHesabaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                ' The bank and current-account helpers both get True and the invoice id. Their
                ' DataSets are the last two inputs to the creation call.
                _DtPeriferikCari = PerifericCariTahsilatYap(True, _FATID)

                ' Arguments are matched by position: peripheral cash, para birimi, senet, vadeli,
                ' kredi kartı, bank, cari. Vadeli comes before kredi kartı here even though the
                ' two were loaded in the opposite order, so keep positions rather than load order
                ' when editing.
                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturanizTahsilEdilecekKasaOlustur(REFERANS_ENUM.SATIS_FATURASI, _FATID, TicariIslemTipi, -1, _DtPeriferikKasa, _DtKasaParaBirimi, _DtKasaSenetHesabi, _DtKasaVadeliHesap, _DtKasaKrediKartiHesabi, _DtBankaPeriferik, _DtPeriferikCari)
                Dim _Fatura As Class_SQL_Fatura
                ' The first records are read only after the movements exist, so the returned
                ' invoice object reflects what the creation call produced.
                _Fatura = frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.IlkKayitlariGetir()
                ' FATURA_IADE_MI is True on every branch except ALIS_FATURASI and the purchase
                ' order and proforma branch, which set it False before FaturayiDuzenle.
                _Fatura.FATURA_IADE_MI = True
                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturayiDuzenle(_Fatura, REFERANS_ENUM.SATIS_FATURASI, _FATID)
            ' These two types run the same steps as SATIS_FATURASI, including
            ' SPLIT_SATIS_CHEKAPPNEW, the TAHSILAT helpers and REFERANS_ENUM.SATIS_FATURASI.
            Case Fatura_Hareket_Tipi.PERAKENDE_SATIS_FATURASI, Fatura_Hareket_Tipi.VERILEN_PROFORMA_FATURA
                '*******PEŞİN SATIŞ FATURASI İADE İŞLEMİ*******
                '**KASA TAHSILAT**

                frmKasaBankaGunlukIslemGirisi.ShowForm(Class_KayitGoster.ISLEM_BILGI_ID.SPLIT_SATIS_CHEKAPPNEW, _FATID, , _DtPeriferikKasa, , , nextVersion)
                With frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem
                    Dim _SplitFatura As New Class_SQL_Fatura(.CurrentForm, _FATID, .GridView1.GetRowCellValue(0, .colFaturaTipi), .FaturaNumarasi, My.Computer.FileSystem.CurrentDirectory & "\SablonDizaynlari\KasaBankaGunlukIslem\", _FaturaBelgeNoIle:=False, _TeklifAktar:=True)
                    .PeriyodikYatirimHesabiOnayla(_SplitFatura, True, True, True, _SplitFatura.MAL_ALIMI_YAPILACAK_MI, True, Me.SubeId, Me.EvrakTarihi, .Odemelerimiz, .Tahsilatlarimiz, True, True, Me.ODEME_VADESI)
                End With
                ' The same TAHSILAT lookups as SATIS_FATURASI follow, so the creation call below
                ' receives identically built DataSets.
                _DtKasaParaBirimi = OdemeTahsilatHesabi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)
                _DtKasaSenetHesabi = CekSenedeIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                '***CİRANTA FİRMA İSTER***
                _DtKasaKrediKartiHesabi = KrediKartiyaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                '**BANKA TAHSILAT**
                _DtBankaPeriferik = PerifericBankaTahsilatYap(True, _FATID)


                _Dtye_Borc_Gore_KasaHesaplari = ye_borc_gore_KasaHesap(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                '***CİRANTA FİRMA İSTER***
                _DtKasaVadeliHesap = VadeliHesabaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                _DtPeriferikCari = PerifericCariTahsilatYap(True, _FATID)

                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturanizTahsilEdilecekKasaOlustur(REFERANS_ENUM.SATIS_FATURASI, _FATID, TicariIslemTipi, -1, _DtPeriferikKasa, _DtKasaParaBirimi, _DtKasaSenetHesabi, _DtKasaVadeliHesap, _DtKasaKrediKartiHesabi, _DtBankaPeriferik, _DtPeriferikCari)
                Dim _Fatura As Class_SQL_Fatura
                _Fatura = frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.IlkKayitlariGetir()
                _Fatura.FATURA_IADE_MI = True
                ' The movements are edited under REFERANS_ENUM.SATIS_FATURASI, the same reference
                ' used to create them.
                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturayiDuzenle(_Fatura, REFERANS_ENUM.SATIS_FATURASI, _FATID)


            ' Sales returns open in SPLIT_SATIS_IADE_CHEKAPPNEW and switch every helper to its
            ' ODEME or Odeme variant. Movements are then created through
            ' FaturanizOdenecekKasaOlustur with REFERANS_ENUM.IADE_FATURASI.
            Case Fatura_Hareket_Tipi.IADE_FATURASI
                frmKasaBankaGunlukIslemGirisi.ShowForm(Class_KayitGoster.ISLEM_BILGI_ID.SPLIT_SATIS_IADE_CHEKAPPNEW, _FATID, , _DtPeriferikKasa, , , nextVersion)
                With frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem
                    Dim _SplitFatura As New Class_SQL_Fatura(.CurrentForm, _FATID, .GridView1.GetRowCellValue(0, .colFaturaTipi), .FaturaNumarasi, My.Computer.FileSystem.CurrentDirectory & "\SablonDizaynlari\KasaBankaGunlukIslem\", _FaturaBelgeNoIle:=False, _TeklifAktar:=True)
                    ' Unlike the sales branches, the second argument here is False, while the
                    ' twelfth stays True.
                    .PeriyodikYatirimHesabiOnayla(_SplitFatura, False, True, True, _SplitFatura.MAL_ALIMI_YAPILACAK_MI, True, Me.SubeId, Me.EvrakTarihi, .Odemelerimiz, .Tahsilatlarimiz, True, True, Me.ODEME_VADESI)


                End With
                ' The ODEME lookups here mirror the TAHSILAT ones in the sales branches, one for
                ' one.
                _DtKasaParaBirimi = OdemeTahsilatHesabi(OZEL_KOD.ISLEM_TIPI.ODEME)
                _DtKasaSenetHesabi = CekSenedeIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.ODEME)

                '***CİRANTA FİRMA İSTER***
                _DtKasaKrediKartiHesabi = KrediKartiyaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.ODEME)

                '**BANKA ODEME**
                _DtBankaPeriferik = PerifericBankaOdemeYap(True, _FATID)

                _Dtye_Borc_Gore_KasaHesaplari = ye_borc_gore_KasaHesap(OZEL_KOD.ISLEM_TIPI.ODEME)


                '***CİRANTA FİRMA İSTER***
                _DtKasaVadeliHesap = VadeliHesabaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.ODEME)

                _DtPeriferikCari = PerifericCariOdemeYap(True, _FATID)
                'Eksik ödeme yapılırken yukarıdaki methodda yeni kasa hareketleri oluşur.
                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturanizOdenecekKasaOlustur(REFERANS_ENUM.IADE_FATURASI, _FATID, TicariIslemTipi, -1, _DtPeriferikKasa, _DtKasaParaBirimi, _DtKasaSenetHesabi, _DtKasaVadeliHesap, _DtKasaKrediKartiHesabi, _DtBankaPeriferik, _DtPeriferikCari)
                Dim _Fatura As Class_SQL_Fatura
                _Fatura = frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.IlkKayitlariGetir()
                _Fatura.FATURA_IADE_MI = True
                ' FaturayiDuzenle gets IADE_FATURASI, matching the reference used in the creation
                ' call two lines up.
                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturayiDuzenle(_Fatura, REFERANS_ENUM.IADE_FATURASI, _FATID)
            ' Purchases open in SPLIT_ALIS_CHEKAPPNEW, use the ODEME helpers and record movements
            ' under REFERANS_ENUM.ALIS_FATURASI.
            Case Fatura_Hareket_Tipi.ALIS_FATURASI
                '*********PEŞİN ALIŞ FATURASI İADE İŞLEMİ********

                frmKasaBankaGunlukIslemGirisi.ShowForm(Class_KayitGoster.ISLEM_BILGI_ID.SPLIT_ALIS_CHEKAPPNEW, _FATID, , _DtPeriferikKasa, , , nextVersion)
                With frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem
                    Dim _SplitFatura As New Class_SQL_Fatura(.CurrentForm, _FATID, .GridView1.GetRowCellValue(0, .colFaturaTipi), .FaturaNumarasi, My.Computer.FileSystem.CurrentDirectory & "\SablonDizaynlari\KasaBankaGunlukIslem\", _FaturaBelgeNoIle:=False, _TeklifAktar:=True)
                    ' The twelfth argument is omitted, so PeriyodikYatirimHesabiOnayla's declared
                    ' default applies instead of the True used on the sales and sales-return
                    ' branches.
                    .PeriyodikYatirimHesabiOnayla(_SplitFatura, False, True, True, _SplitFatura.MAL_ALIMI_YAPILACAK_MI, True, Me.SubeId, Me.EvrakTarihi, .Odemelerimiz, .Tahsilatlarimiz, True, , Me.ODEME_VADESI)

                End With
                _DtKasaParaBirimi = OdemeTahsilatHesabi(OZEL_KOD.ISLEM_TIPI.ODEME)
                _DtKasaSenetHesabi = CekSenedeIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.ODEME)

                '***CİRANTA FİRMA İSTER***
                _DtKasaKrediKartiHesabi = KrediKartiyaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.ODEME)

                '**BANKA ODEME**
                _DtBankaPeriferik = PerifericBankaOdemeYap(True, _FATID)

                _Dtye_Borc_Gore_KasaHesaplari = ye_borc_gore_KasaHesap(OZEL_KOD.ISLEM_TIPI.ODEME)

                '***CİRANTA FİRMA İSTER***
                _DtKasaVadeliHesap = VadeliHesabaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.ODEME)

                _DtPeriferikCari = PerifericCariOdemeYap(True, _FATID)
                'Eksik ödeme yapılırken yukarıdaki methodda yeni kasa hareketleri oluşur.

                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturanizOdenecekKasaOlustur(REFERANS_ENUM.ALIS_FATURASI, _FATID, TicariIslemTipi, -1, _DtPeriferikKasa, _DtKasaParaBirimi, _DtKasaSenetHesabi, _DtKasaVadeliHesap, _DtKasaKrediKartiHesabi, _DtBankaPeriferik, _DtPeriferikCari)
                Dim _Fatura As Class_SQL_Fatura
                _Fatura = frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.IlkKayitlariGetir()

                ' This is False here, unlike the sales and return branches, before the record is
                ' edited under ALIS_FATURASI.
                _Fatura.FATURA_IADE_MI = False
                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturayiDuzenle(_Fatura, REFERANS_ENUM.ALIS_FATURASI, _FATID)
            ' These three types repeat the ALIS_FATURASI steps exactly, including
            ' SPLIT_ALIS_CHEKAPPNEW and REFERANS_ENUM.ALIS_FATURASI, so their movements are
            ' recorded under the purchase reference.
            Case Fatura_Hareket_Tipi.ALINAN_SIPARIS_FORMU, Fatura_Hareket_Tipi.SATINALMA_SIPARIS_FORMU, Fatura_Hareket_Tipi.ALINAN_PROFORMA_FATURA
                '*********PEŞİN ALIŞ FATURASI İADE İŞLEMİ********

                frmKasaBankaGunlukIslemGirisi.ShowForm(Class_KayitGoster.ISLEM_BILGI_ID.SPLIT_ALIS_CHEKAPPNEW, _FATID, , _DtPeriferikKasa, , , nextVersion)
                With frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem
                    Dim _SplitFatura As New Class_SQL_Fatura(.CurrentForm, _FATID, .GridView1.GetRowCellValue(0, .colFaturaTipi), .FaturaNumarasi, My.Computer.FileSystem.CurrentDirectory & "\SablonDizaynlari\KasaBankaGunlukIslem\", _FaturaBelgeNoIle:=False, _TeklifAktar:=True)
                    ' The arguments match the ALIS_FATURASI branch: the second is False and the
                    ' twelfth is omitted.
                    .PeriyodikYatirimHesabiOnayla(_SplitFatura, False, True, True, _SplitFatura.MAL_ALIMI_YAPILACAK_MI, True, Me.SubeId, Me.EvrakTarihi, .Odemelerimiz, .Tahsilatlarimiz, True, , Me.ODEME_VADESI)

                End With
                _DtKasaParaBirimi = OdemeTahsilatHesabi(OZEL_KOD.ISLEM_TIPI.ODEME)
                _DtKasaSenetHesabi = CekSenedeIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.ODEME)

                '***CİRANTA FİRMA İSTER***
                _DtKasaKrediKartiHesabi = KrediKartiyaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.ODEME)

                '**BANKA ODEME**
                _DtBankaPeriferik = PerifericBankaOdemeYap(True, _FATID)

                _Dtye_Borc_Gore_KasaHesaplari = ye_borc_gore_KasaHesap(OZEL_KOD.ISLEM_TIPI.ODEME)

                '***CİRANTA FİRMA İSTER***
                _DtKasaVadeliHesap = VadeliHesabaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.ODEME)

                _DtPeriferikCari = PerifericCariOdemeYap(True, _FATID)
                'Eksik ödeme yapılırken yukarıdaki methodda yeni kasa hareketleri oluşur.

                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturanizOdenecekKasaOlustur(REFERANS_ENUM.ALIS_FATURASI, _FATID, TicariIslemTipi, -1, _DtPeriferikKasa, _DtKasaParaBirimi, _DtKasaSenetHesabi, _DtKasaVadeliHesap, _DtKasaKrediKartiHesabi, _DtBankaPeriferik, _DtPeriferikCari)
                Dim _Fatura As Class_SQL_Fatura
                _Fatura = frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.IlkKayitlariGetir()

                _Fatura.FATURA_IADE_MI = False
                ' FATURA_IADE_MI stays False here, as on the ALIS_FATURASI branch.
                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturayiDuzenle(_Fatura, REFERANS_ENUM.ALIS_FATURASI, _FATID)


            ' Purchase returns open in SPLIT_ALIS_IADE_CHEKAPPNEW and take the TAHSILAT side, like
            ' the sales branches. Creation and editing still use REFERANS_ENUM.ALIS_FATURASI, not
            ' a separate return reference.
            Case Fatura_Hareket_Tipi.ALIS_IADE_FATURASI
                frmKasaBankaGunlukIslemGirisi.ShowForm(Class_KayitGoster.ISLEM_BILGI_ID.SPLIT_ALIS_IADE_CHEKAPPNEW, _FATID, , _DtPeriferikKasa, , , nextVersion)
                With frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem
                    Dim _SplitFatura As New Class_SQL_Fatura(.CurrentForm, _FATID, .GridView1.GetRowCellValue(0, .colFaturaTipi), .FaturaNumarasi, My.Computer.FileSystem.CurrentDirectory & "\SablonDizaynlari\KasaBankaGunlukIslem\", _FaturaBelgeNoIle:=False, _TeklifAktar:=True)
                    ' The second argument is True, as on the sales branches, while the twelfth is
                    ' omitted, as on the purchase branch.
                    .PeriyodikYatirimHesabiOnayla(_SplitFatura, True, True, True, _SplitFatura.MAL_ALIMI_YAPILACAK_MI, True, Me.SubeId, Me.EvrakTarihi, .Odemelerimiz, .Tahsilatlarimiz, True, , Me.ODEME_VADESI)

                End With
                _DtKasaParaBirimi = OdemeTahsilatHesabi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)
                _DtKasaSenetHesabi = CekSenedeIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                '***CİRANTA FİRMA İSTER***
                _DtKasaKrediKartiHesabi = KrediKartiyaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                '**BANKA TAHSILAT**
                _DtBankaPeriferik = PerifericBankaTahsilatYap(True, _FATID)

                _Dtye_Borc_Gore_KasaHesaplari = ye_borc_gore_KasaHesap(OZEL_KOD.ISLEM_TIPI.TAHSILAT)

                '***CİRANTA FİRMA İSTER***
                _DtKasaVadeliHesap = VadeliHesabaIslemYapilsinMi(OZEL_KOD.ISLEM_TIPI.TAHSILAT)


                _DtPeriferikCari = PerifericCariTahsilatYap(True, _FATID)
                ' The Tahsil creation method is paired here with the ALIS_FATURASI reference,
                ' which is the only such pairing in this method.
                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturanizTahsilEdilecekKasaOlustur(REFERANS_ENUM.ALIS_FATURASI, _FATID, TicariIslemTipi, -1, _DtPeriferikKasa, _DtKasaParaBirimi, _DtKasaSenetHesabi, _DtKasaVadeliHesap, _DtKasaKrediKartiHesabi, _DtBankaPeriferik, _DtPeriferikCari)

                Dim _Fatura As Class_SQL_Fatura
                _Fatura = frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.IlkKayitlariGetir()
                ' FATURA_IADE_MI is True here, the opposite of the purchase branches that share
                ' the ALIS_FATURASI reference.
                _Fatura.FATURA_IADE_MI = True
                frmKasaBankaGunlukIslemGirisi.ctrlKasaBankaGunlukIslem.FaturayiDuzenle(_Fatura, REFERANS_ENUM.ALIS_FATURASI, _FATID)
        End Select
        ' The same SplitMenu value is assigned again after the Select, so nextVersion holds it
        ' whichever branch ran, even if a call inside a branch changed it.
        nextVersion = FATURA_HAREKET.SplitMenu
    End Sub

End Class
End Namespace
