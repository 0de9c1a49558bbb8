' Applies stored positions and options to this form and its controls when its two event handlers
' run. SplitMenu reads the shared movement type in ElleFen.StoreFactory.SeciliCariHareketTipi to
' pick a group of My.Settings values. Then, if ClsNesneler.mikrosoft equals
' Class_Ayarlar.Mikro_soft_Sql_Kullanıyor, it reads two DataSets from FormIslemleri.SecilenAyar
' and passes their first-row columns to largely the same controls. Because the database step comes
' second, a control covered by both sources is passed the database value last.
' ClsNesneler.analizturu is read in every branch to choose between ButtonItem692 and ColorReap,
' while ClearContext ignores all of this state and passes one setting to the form.
Imports FirebirdSql.Data.FirebirdClient
Imports System.ComponentModel
Namespace TorvoRio
Partial Public Class CARI_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer

    ''' <summary>
    ''' This has an event-handler signature, and neither argument is read. It selects the
    ''' saved-settings group by the current movement type in ElleFen.StoreFactory.SeciliCariHareketTipi and passes each
    ''' position or option to its control through KopmaMenusu. A movement type not listed gets
    ''' nothing from the saved settings; it gets only the database values below, and only when SQL
    ''' Server is in use.
    ''' </summary>
    Private Sub SplitMenu(ByVal e As Object, ByVal m As System.EventArgs)
        ' Eight movement types have a Case here, and the calls inside a Case run in the order
        ' written. After End Select, control always reaches the SQL Server check, whichever Case
        ' ran or if none did.
        Select Case ElleFen.StoreFactory.SeciliCariHareketTipi
            ' Borc_Ekle and Alacak_Ekle are the two cases that pass EnYeniAlisFiyatiGetir an
            ' option. Neither passes anything to StandardizeCalculationsToolStripButton, Timer1 or
            ' Button_CariSec, so for these two types those controls get nothing from settings.
            Case Cls_CariHareket.Cari_Hareket_Tipi.Borc_Ekle
                ' Two-value calls pass the _X setting first and the _Y setting second. Here the
                ' target is the form itself, given as Me, and the same X-then-Y order is kept for
                ' GirisEkak, StandardizeCalculationsToolStripButton and Button_CariSec wherever
                ' they appear.
                Call FormIslemleri.KopmaMenusu(Me,
                                 My.Settings.Borc_Ekle_Cari_SevkAdresi_X,
                                 My.Settings.Borc_Ekle_Cari_SevkAdresi_Y)
                ' GirisEkak is the one target passed through DosyaIslemleri instead of
                ' FormIslemleri. Trim strips leading and trailing spaces first, so if GirisEkak
                ' holds " A1 ", the call receives "A1".
                Call DosyaIslemleri.KopmaMenusu(Trim(GirisEkak),
                                 My.Settings.Borc_Ekle_Fatura_Kes_X,
                                 My.Settings.Borc_Ekle_Fatura_Kes_Y)
                ' Single-value calls hand one setting to one control. Not_ekle,
                ' DocumentDesignerOptions, NdkSoruKontFasKanColoryetSwatchColorItem,
                ' ColorDialogForm, FindOptionsQuickAccessToolBarItem and
                ' BackForward1.FetchButton1ToRet_Images1 each receive one in every Case, though
                ' not always in this order.
                Call FormIslemleri.KopmaMenusu(Not_ekle,
                                 My.Settings.Borc_Ekle_Fatura_Not_Ekle)
                ' Only this Case and Alacak_Ekle give EnYeniAlisFiyatiGetir a value from settings;
                ' the SQL Server step below passes it one for any type.
                Call FormIslemleri.KopmaMenusu(EnYeniAlisFiyatiGetir,
                                 My.Settings.Borc_Ekle_Son_Alıs_Fiyatı_Getir)
                Call FormIslemleri.KopmaMenusu(DocumentDesignerOptions,
                                 My.Settings.Borc_Ekle_Form_Kopyala_Menüsü)
                Call FormIslemleri.KopmaMenusu(NdkSoruKontFasKanColoryetSwatchColorItem,
                                 My.Settings.Borc_Ekle_Kalem_Kopyala_Menüsü)
                Call FormIslemleri.KopmaMenusu(ColorDialogForm,
                                 My.Settings.Borc_Ekle_Excel_Aktar)

                Call FormIslemleri.KopmaMenusu(FindOptionsQuickAccessToolBarItem,
                                 My.Settings.Borc_Ekle_Stok_Kartı_Sutunlarını_Duzenle)
                ' The target is reached through BackForward1, so BackForward1 must already be
                ' assigned when this handler runs, or the member access throws a
                ' NullReferenceException.
                Call FormIslemleri.KopmaMenusu(BackForward1.FetchButton1ToRet_Images1,
                                 My.Settings.Borc_Ekle_Stok_Kartı_Text)


                ' The analysis type itself is passed as the value: StokKodu goes to ButtonItem692
                ' and StokAdi goes to ColorReap. Any other analizturu value passes to neither
                ' control. This same block closes every Case and the SQL Server branch.
                If ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokKodu Then
                    Call FormIslemleri.KopmaMenusu(ButtonItem692, ClsNesneler.analizturu)
                ElseIf ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokAdi Then
                    Call FormIslemleri.KopmaMenusu(ColorReap, ClsNesneler.analizturu)
                End If

            ' Mirrors Borc_Ekle: the same nine controls in the same order, each reading the
            ' matching setting from the Alacak_Ekle group.
            Case Cls_CariHareket.Cari_Hareket_Tipi.Alacak_Ekle
                Call FormIslemleri.KopmaMenusu(Me,
                                 My.Settings.Alacak_Ekle_Cari_SevkAdresi_X,
                                 My.Settings.Alacak_Ekle_Cari_SevkAdresi_Y)

                Call DosyaIslemleri.KopmaMenusu(Trim(GirisEkak),
                                 My.Settings.Alacak_Ekle_Fatura_Kes_X,
                                 My.Settings.Alacak_Ekle_Fatura_Kes_Y)

                Call FormIslemleri.KopmaMenusu(Not_ekle,
                                 My.Settings.Alacak_Ekle_Fatura_Not_Ekle)

                Call FormIslemleri.KopmaMenusu(EnYeniAlisFiyatiGetir,
                                 My.Settings.Alacak_Ekle_Son_Alıs_Fiyatı_Getir)

                Call FormIslemleri.KopmaMenusu(DocumentDesignerOptions,
                                 My.Settings.Alacak_Ekle_Form_Kopyala_Menüsü)

                Call FormIslemleri.KopmaMenusu(NdkSoruKontFasKanColoryetSwatchColorItem,
                                 My.Settings.Alacak_Ekle_Kalem_Kopyala_Menüsü)

                Call FormIslemleri.KopmaMenusu(ColorDialogForm,
                                 My.Settings.Alacak_Ekle_Excel_Aktar)

                Call FormIslemleri.KopmaMenusu(FindOptionsQuickAccessToolBarItem,
                                 My.Settings.Alacak_Ekle_Stok_Kartı_Sutunlarını_Duzenle)

                Call FormIslemleri.KopmaMenusu(BackForward1.FetchButton1ToRet_Images1,
                                 My.Settings.Alacak_Ekle_Stok_Kartı_Text)


                If ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokKodu Then
                    Call FormIslemleri.KopmaMenusu(ButtonItem692, ClsNesneler.analizturu)
                ElseIf ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokAdi Then
                    Call FormIslemleri.KopmaMenusu(ColorReap, ClsNesneler.analizturu)
                End If
            ' The four cash and bank cases pass no EnYeniAlisFiyatiGetir option. Instead they add
            ' a position for StandardizeCalculationsToolStripButton and an option for Timer1. The
            ' set of calls is the same in all four, although the order of the calls differs
            ' between them.
            Case Cls_CariHareket.Cari_Hareket_Tipi.Kasaya_Nakit_Tahsilat
                Call FormIslemleri.KopmaMenusu(Me,
                                 My.Settings.Kasaya_Nakit_Tahsilat_Cari_SevkAdresi_X,
                                 My.Settings.Kasaya_Nakit_Tahsilat_Cari_SevkAdresi_Y)

                Call DosyaIslemleri.KopmaMenusu(Trim(GirisEkak),
                                 My.Settings.Kasaya_Nakit_Tahsilat_Fatura_Kes_X,
                                 My.Settings.Kasaya_Nakit_Tahsilat_Fatura_Kes_Y)

                Call FormIslemleri.KopmaMenusu(Not_ekle,
                                 My.Settings.Kasaya_Nakit_Tahsilat_Fatura_Not_Ekle)

                Call FormIslemleri.KopmaMenusu(DocumentDesignerOptions,
                                 My.Settings.Kasaya_Nakit_Tahsilat_Form_Kopyala_Menüsü)

                Call FormIslemleri.KopmaMenusu(BackForward1.FetchButton1ToRet_Images1,
                                 My.Settings.Kasaya_Nakit_Tahsilat_Stok_Kartı_Text)

                Call FormIslemleri.KopmaMenusu(FindOptionsQuickAccessToolBarItem,
                                 My.Settings.Kasaya_Nakit_Tahsilat_Stok_Kartı_Sutunlarını_Duzenle)
                Call FormIslemleri.KopmaMenusu(NdkSoruKontFasKanColoryetSwatchColorItem,
                                 My.Settings.Kasaya_Nakit_Tahsilat_Kalem_Kopyala_Menüsü)
                ' StandardizeCalculationsToolStripButton takes an X and a Y, like the form. The
                ' SQL Server step later passes it again, using STOK_KARTI_X and STOK_KARTI_Y.
                Call FormIslemleri.KopmaMenusu(StandardizeCalculationsToolStripButton,
                                             My.Settings.Kasaya_Nakit_Tahsilat_Stok_Kart_X,
                                             My.Settings.Kasaya_Nakit_Tahsilat_Stok_Kart_Y)

                Call FormIslemleri.KopmaMenusu(ColorDialogForm,
                                 My.Settings.Kasaya_Nakit_Tahsilat_Excel_Aktar)
                ' Timer1 is given one setting like any other control. Every Case except Borc_Ekle
                ' and Alacak_Ekle passes it one.
                Call FormIslemleri.KopmaMenusu(Timer1,
                                 My.Settings.Kasaya_Nakit_Tahsilat_ekstre)

                If ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokKodu Then
                    Call FormIslemleri.KopmaMenusu(ButtonItem692, ClsNesneler.analizturu)
                ElseIf ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokAdi Then
                    Call FormIslemleri.KopmaMenusu(ColorReap, ClsNesneler.analizturu)
                End If
            ' Uses the same controls as Kasaya_Nakit_Tahsilat, reading from the
            ' Kasadan_Nakit_Odeme group of settings.
            Case Cls_CariHareket.Cari_Hareket_Tipi.Kasadan_Nakit_Odeme
                Call FormIslemleri.KopmaMenusu(Me,
                                 My.Settings.Kasadan_Nakit_Odeme_Cari_SevkAdresi_X,
                                 My.Settings.Kasadan_Nakit_Odeme_Cari_SevkAdresi_Y)

                Call DosyaIslemleri.KopmaMenusu(Trim(GirisEkak),
                                 My.Settings.Kasadan_Nakit_Odeme_Fatura_Kes_X,
                                 My.Settings.Kasadan_Nakit_Odeme_Fatura_Kes_Y)

                Call FormIslemleri.KopmaMenusu(Not_ekle,
                                 My.Settings.Kasadan_Nakit_Odeme_Fatura_Not_Ekle)

                Call FormIslemleri.KopmaMenusu(DocumentDesignerOptions,
                                 My.Settings.Kasadan_Nakit_Odeme_Form_Kopyala_Menüsü)

                Call FormIslemleri.KopmaMenusu(FindOptionsQuickAccessToolBarItem,
                                 My.Settings.Kasadan_Nakit_Odeme_Stok_Kartı_Sutunlarını_Duzenle)
                Call FormIslemleri.KopmaMenusu(BackForward1.FetchButton1ToRet_Images1,
                                 My.Settings.Kasadan_Nakit_Odeme_Stok_Kartı_Text)
                Call FormIslemleri.KopmaMenusu(NdkSoruKontFasKanColoryetSwatchColorItem,
                                 My.Settings.Kasadan_Nakit_Odeme_Kalem_Kopyala_Menüsü)
                Call FormIslemleri.KopmaMenusu(StandardizeCalculationsToolStripButton,
                                             My.Settings.Kasadan_Nakit_Odeme_Stok_Kart_X,
                                             My.Settings.Kasadan_Nakit_Odeme_Stok_Kart_Y)
                Call FormIslemleri.KopmaMenusu(ColorDialogForm,
                                 My.Settings.Kasadan_Nakit_Odeme_Excel_Aktar)
                Call FormIslemleri.KopmaMenusu(Timer1,
                                 My.Settings.Kasadan_Nakit_Odeme_ekstre)

                If ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokKodu Then
                    Call FormIslemleri.KopmaMenusu(ButtonItem692, ClsNesneler.analizturu)
                ElseIf ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokAdi Then
                    Call FormIslemleri.KopmaMenusu(ColorReap, ClsNesneler.analizturu)
                End If
            ' Passes the same set of controls as the two cash cases, with the Bankaya_Gelen_Havale
            ' position and option settings.
            Case Cls_CariHareket.Cari_Hareket_Tipi.Bankaya_Gelen_Havale
                Call FormIslemleri.KopmaMenusu(Me,
                                 My.Settings.Bankaya_Gelen_Havale_Cari_SevkAdresi_X,
                                 My.Settings.Bankaya_Gelen_Havale_Cari_SevkAdresi_Y)

                Call DosyaIslemleri.KopmaMenusu(Trim(GirisEkak),
                                 My.Settings.Bankaya_Gelen_Havale_Fatura_Kes_X,
                                 My.Settings.Bankaya_Gelen_Havale_Fatura_Kes_Y)

                Call FormIslemleri.KopmaMenusu(Not_ekle,
                                 My.Settings.Bankaya_Gelen_Havale_Fatura_Not_Ekle)

                Call FormIslemleri.KopmaMenusu(DocumentDesignerOptions,
                                 My.Settings.Bankaya_Gelen_Havale_Form_Kopyala_Menüsü)

                Call FormIslemleri.KopmaMenusu(FindOptionsQuickAccessToolBarItem,
                                 My.Settings.Bankaya_Gelen_Havale_Stok_Kartı_Sutunlarını_Duzenle)
                Call FormIslemleri.KopmaMenusu(StandardizeCalculationsToolStripButton,
                                             My.Settings.Bankaya_Gelen_Havale_Stok_Kart_X,
                                             My.Settings.Bankaya_Gelen_Havale_Stok_Kart_Y)
                Call FormIslemleri.KopmaMenusu(NdkSoruKontFasKanColoryetSwatchColorItem,
                                 My.Settings.Bankaya_Gelen_Havale_Kalem_Kopyala_Menüsü)

                Call FormIslemleri.KopmaMenusu(BackForward1.FetchButton1ToRet_Images1,
                                 My.Settings.Bankaya_Gelen_Havale_Stok_Kartı_Text)

                Call FormIslemleri.KopmaMenusu(ColorDialogForm,
                                 My.Settings.Bankaya_Gelen_Havale_Excel_Aktar)
                Call FormIslemleri.KopmaMenusu(Timer1,
                                 My.Settings.BankADAN_ODEME_ekstre)
                If ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokKodu Then
                    Call FormIslemleri.KopmaMenusu(ButtonItem692, ClsNesneler.analizturu)
                ElseIf ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokAdi Then
                    Call FormIslemleri.KopmaMenusu(ColorReap, ClsNesneler.analizturu)
                End If
            ' Passes the same set of controls as Bankaya_Gelen_Havale, reading the
            ' Bankadan_Gonderilen_Havale settings for positions and most options.
            Case Cls_CariHareket.Cari_Hareket_Tipi.Bankadan_Gonderilen_Havale
                Call FormIslemleri.KopmaMenusu(Me,
                                 My.Settings.Bankadan_Gonderilen_Havale_Cari_SevkAdresi_X,
                                 My.Settings.Bankadan_Gonderilen_Havale_Cari_SevkAdresi_Y)

                Call DosyaIslemleri.KopmaMenusu(Trim(GirisEkak),
                                 My.Settings.Bankadan_Gonderilen_Havale_Fatura_Kes_X,
                                 My.Settings.Bankadan_Gonderilen_Havale_Fatura_Kes_Y)

                Call FormIslemleri.KopmaMenusu(Not_ekle,
                                 My.Settings.Bankadan_Gonderilen_Havale_Fatura_Not_Ekle)

                Call FormIslemleri.KopmaMenusu(DocumentDesignerOptions,
                                 My.Settings.Bankadan_Gonderilen_Havale_Form_Kopyala_Menüsü)

                Call FormIslemleri.KopmaMenusu(FindOptionsQuickAccessToolBarItem,
                                 My.Settings.Bankadan_Gonderilen_Havale_Stok_Kartı_Sutunlarını_Duzenle)
                Call FormIslemleri.KopmaMenusu(StandardizeCalculationsToolStripButton,
                                             My.Settings.Bankadan_Gonderilen_Havale_Stok_Kart_X,
                                             My.Settings.Bankadan_Gonderilen_Havale_Stok_Kart_Y)
                Call FormIslemleri.KopmaMenusu(NdkSoruKontFasKanColoryetSwatchColorItem,
                                 My.Settings.Bankadan_Gonderilen_Havale_Kalem_Kopyala_Menüsü)

                Call FormIslemleri.KopmaMenusu(BackForward1.FetchButton1ToRet_Images1,
                                 My.Settings.Bankadan_Gonderilen_Havale_Stok_Kartı_Text)

                Call FormIslemleri.KopmaMenusu(ColorDialogForm,
                                 My.Settings.Bankadan_Gonderilen_Havale_Excel_Aktar)
                Call FormIslemleri.KopmaMenusu(Timer1,
                                 My.Settings.Bankaya_Gelen_Havale_ekstre)
                If ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokKodu Then
                    Call FormIslemleri.KopmaMenusu(ButtonItem692, ClsNesneler.analizturu)
                ElseIf ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokAdi Then
                    Call FormIslemleri.KopmaMenusu(ColorReap, ClsNesneler.analizturu)
                End If
            ' Both virman cases add a position for Button_CariSec. No other Case and not the SQL
            ' Server step pass anything to it, so for these types its settings values are the last
            ' ones it receives.
            Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_Virman_Alacak
                Call FormIslemleri.KopmaMenusu(Me,
                                 My.Settings.Cari_Virman_Alacak_Cari_SevkAdresi_X,
                                 My.Settings.Cari_Virman_Alacak_Cari_SevkAdresi_Y)

                Call DosyaIslemleri.KopmaMenusu(Trim(GirisEkak),
                                 My.Settings.Cari_Virman_Alacak_Fatura_Kes_X,
                                 My.Settings.Cari_Virman_Alacak_Fatura_Kes_Y)

                Call FormIslemleri.KopmaMenusu(Not_ekle,
                                 My.Settings.Cari_Virman_Alacak_Fatura_Not_Ekle)

                Call FormIslemleri.KopmaMenusu(DocumentDesignerOptions,
                                 My.Settings.Cari_Virman_Alacak_Form_Kopyala_Menüsü)
                Call FormIslemleri.KopmaMenusu(BackForward1.FetchButton1ToRet_Images1,
                                 My.Settings.Cari_Virman_Alacak_Stok_Kartı_Text)
                Call FormIslemleri.KopmaMenusu(NdkSoruKontFasKanColoryetSwatchColorItem,
                                 My.Settings.Cari_Virman_Alacak_Kalem_Kopyala_Menüsü)
                Call FormIslemleri.KopmaMenusu(Button_CariSec,
                                 My.Settings.Cari_Virman_Alacak_Cari_Sec_X,
                                 My.Settings.Cari_Virman_Alacak_Cari_Sec_Y)
                Call FormIslemleri.KopmaMenusu(FindOptionsQuickAccessToolBarItem,
                                 My.Settings.Cari_Virman_Alacak_Stok_Kartı_Sutunlarını_Duzenle)

                Call FormIslemleri.KopmaMenusu(ColorDialogForm,
                                 My.Settings.Cari_Virman_Alacak_Excel_Aktar)
                Call FormIslemleri.KopmaMenusu(StandardizeCalculationsToolStripButton,
                                             My.Settings.Cari_Virman_Alacak_Stok_Kart_X,
                                             My.Settings.Cari_Virman_Alacak_Stok_Kart_Y)
                Call FormIslemleri.KopmaMenusu(Timer1,
                                 My.Settings.Cari_Virman_Alacak_ekstre)

                If ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokKodu Then
                    Call FormIslemleri.KopmaMenusu(ButtonItem692, ClsNesneler.analizturu)
                ElseIf ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokAdi Then
                    Call FormIslemleri.KopmaMenusu(ColorReap, ClsNesneler.analizturu)
                End If
            ' Uses the same controls in the same order as Cari_Virman_Alacak, with the
            ' Cari_Virman_Borc settings.
            Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_virman_Borc
                Call FormIslemleri.KopmaMenusu(Me,
                                 My.Settings.Cari_Virman_Borc_Cari_SevkAdresi_X,
                                 My.Settings.Cari_Virman_Borc_Cari_SevkAdresi_Y)

                Call DosyaIslemleri.KopmaMenusu(Trim(GirisEkak),
                                 My.Settings.Cari_Virman_Borc_Fatura_Kes_X,
                                 My.Settings.Cari_Virman_Borc_Fatura_Kes_Y)

                Call FormIslemleri.KopmaMenusu(Not_ekle,
                                 My.Settings.Cari_Virman_Borc_Fatura_Not_Ekle)

                Call FormIslemleri.KopmaMenusu(DocumentDesignerOptions,
                                 My.Settings.Cari_Virman_Borc_Form_Kopyala_Menüsü)
                Call FormIslemleri.KopmaMenusu(BackForward1.FetchButton1ToRet_Images1,
                                 My.Settings.Cari_Virman_Borc_Stok_Kartı_Text)
                Call FormIslemleri.KopmaMenusu(NdkSoruKontFasKanColoryetSwatchColorItem,
                                 My.Settings.Cari_Virman_Borc_Kalem_Kopyala_Menüsü)
                Call FormIslemleri.KopmaMenusu(Button_CariSec,
                                 My.Settings.Cari_Virman_Borc_Cari_Sec_X,
                                 My.Settings.Cari_Virman_Borc_Cari_Sec_Y)
                Call FormIslemleri.KopmaMenusu(FindOptionsQuickAccessToolBarItem,
                                 My.Settings.Cari_Virman_Borc_Stok_Kartı_Sutunlarını_Duzenle)
                Call FormIslemleri.KopmaMenusu(ColorDialogForm,
                                 My.Settings.Cari_Virman_Borc_Excel_Aktar)
                Call FormIslemleri.KopmaMenusu(StandardizeCalculationsToolStripButton,
                                             My.Settings.Cari_Virman_Borc_Stok_Kart_X,
                                             My.Settings.Cari_Virman_Borc_Stok_Kart_Y)
                Call FormIslemleri.KopmaMenusu(Timer1,
                                 My.Settings.Cari_Virman_Borc_ekstre)

                If ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokKodu Then
                    Call FormIslemleri.KopmaMenusu(ButtonItem692, ClsNesneler.analizturu)
                ElseIf ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokAdi Then
                    Call FormIslemleri.KopmaMenusu(ColorReap, ClsNesneler.analizturu)
                End If
        End Select

        ' This check runs for every movement type, including ones with no Case. When the flag
        ' matches, the database values below are the last ones passed to the controls they cover.
        ' Button_CariSec is not among those controls, so it keeps only what the Select passed.
        If ClsNesneler.mikrosoft = Class_Ayarlar.Mikro_soft_Sql_Kullanıyor Then
            Dim SqlSet_1 As DataSet
            SqlSet_1 = New DataSet
            ' SecilenAyar is called with GenellestirilmisHucreDegerleriniAktarma, and only the
            ' first row of its first table is read. If that table has no rows, Rows(0) throws
            ' IndexOutOfRangeException, and nothing after it in this method runs.
            SqlSet_1 = FormIslemleri.SecilenAyar(GenellestirilmisHucreDegerleriniAktarma)

            ' GIRISEKAK and GIREKAKY fill the X and Y slots that the settings used for GirisEkak.
            ' DataRow items come back as Object, so a DBNull column reaches the call as
            ' DBNull.Value.
            Call DosyaIslemleri.KopmaMenusu(Trim(GirisEkak),
                                 SqlSet_1.Tables(0).Rows(0)("GIRISEKAK"),
                                 SqlSet_1.Tables(0).Rows(0)("GIREKAKY"))
            ' NOT_EKLE comes from the same first row; any further rows in this result are not
            ' read.
            Call FormIslemleri.KopmaMenusu(Not_ekle,
                                 SqlSet_1.Tables(0).Rows(0)("NOT_EKLE"))
            Dim SqlSet_2 As DataSet
            SqlSet_2 = New DataSet
            ' The second query, keyed by GirisEkak_X, supplies the form's position and the
            ' remaining options. Like the first, it throws if its first table has no rows. By then
            ' the first DataSet's two calls have already been made.
            SqlSet_2 = FormIslemleri.SecilenAyar(GirisEkak_X)

            ' GIRIS_X and GIRIS_Y go to the form after any settings position from the Select. With
            ' SQL Server in use, they are the last X and Y passed to Me.
            Call FormIslemleri.KopmaMenusu(Me,
                                 SqlSet_2.Tables(0).Rows(0)("GIRIS_X"),
                                 SqlSet_2.Tables(0).Rows(0)("GIRIS_Y"))
            Call FormIslemleri.KopmaMenusu(BackForward1.FetchButton1ToRet_Images1,
                                 SqlSet_2.Tables(0).Rows(0)("STOK_KARTI_TEXT"))
            Call FormIslemleri.KopmaMenusu(FindOptionsQuickAccessToolBarItem,
                                 SqlSet_2.Tables(0).Rows(0)("STOK_KARTI_SUTUNLARI"))
            Call FormIslemleri.KopmaMenusu(ColorDialogForm,
                                 SqlSet_2.Tables(0).Rows(0)("EXCEL_AKTAR"))
            ' EnYeniAlisFiyatiGetir gets SON_ALIS_FIYATI_GETIR here for every movement type,
            ' including the six Cases that pass it nothing from settings.
            Call FormIslemleri.KopmaMenusu(EnYeniAlisFiyatiGetir,
                                 SqlSet_2.Tables(0).Rows(0)("SON_ALIS_FIYATI_GETIR"))
            Call FormIslemleri.KopmaMenusu(DocumentDesignerOptions,
                                 SqlSet_2.Tables(0).Rows(0)("FORM_KOPYALA"))
            Call FormIslemleri.KopmaMenusu(NdkSoruKontFasKanColoryetSwatchColorItem,
                                 SqlSet_2.Tables(0).Rows(0)("KALEM_KOPYALA"))
            ' STOK_KARTI_X and STOK_KARTI_Y are passed even for Borc_Ekle and Alacak_Ekle, whose
            ' Cases give this button no position.
            Call FormIslemleri.KopmaMenusu(StandardizeCalculationsToolStripButton,
                                 SqlSet_2.Tables(0).Rows(0)("STOK_KARTI_X"),
                                 SqlSet_2.Tables(0).Rows(0)("STOK_KARTI_Y"))
            ' EKSTRE reaches Timer1 for every movement type once the flag matches, so Borc_Ekle
            ' and Alacak_Ekle get a Timer1 value only in this branch.
            Call FormIslemleri.KopmaMenusu(Timer1,
                                 SqlSet_2.Tables(0).Rows(0)("EKSTRE"))

            ' The same analizturu choice as inside each Case runs again. For a movement type with
            ' a Case, ButtonItem692 or ColorReap is therefore passed the analysis type twice; for
            ' a type with no Case, this is its only call.
            If ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokKodu Then
                Call FormIslemleri.KopmaMenusu(ButtonItem692, ClsNesneler.analizturu)
            ElseIf ClsNesneler.analizturu = Cls_StokKarti_Analiz_Sinif.Analiz_Turleri.StokAdi Then
                Call FormIslemleri.KopmaMenusu(ColorReap, ClsNesneler.analizturu)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Has an event-handler signature and reads neither argument. Unlike SplitMenu, it does not
    ''' look at the movement type, the SQL Server flag or analizturu. It makes a single call,
    ''' passing the CARI_HARAKET_EKLE_KAPA setting with the form itself as the target.
    ''' </summary>
    Private Sub ClearContext(ByVal e As Object, ByVal m As System.EventArgs)

        Call FormIslemleri.KopmaMenusu(Me,
                                 My.Settings.CARI_HARAKET_EKLE_KAPA)
    End Sub


End Class
End Namespace
