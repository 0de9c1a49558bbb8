' Saves one account movement from the form's inputs and then either resets the form for another
' entry or closes it. Ekle picks a branch by the user group value and by the movement type in
' ElleFen.StoreFactory.SeciliCariHareketTipi. It asks for confirmation, validates the combos and
' calls CARI_HAREKET_EKLEME, which in the Ayar_iki group gets OTOMATIK_MUSTERI_ISLEMI's result as
' its argument. After a save it prints, may call KodVer, shows a success message and dispatches on
' the same group and type again to a per-type method. Both dispatches read the same shared type
' value, so the follow-up matches the saved type only while that value stays unchanged.
Imports System.ServiceModel
Imports ElleFen.TableTransaction
Imports ElleFen.TableCreator
Imports FastReport
Imports FastReport.Data
Imports System.Math
Imports TorvoRio.CarimasterClient
Imports ElleFen.StringConverter

Namespace TorvoRio
Partial Public Class CARI_HAREKET_EKLE
    Inherits Form

    ''' <summary>
    ''' Takes the sender and EventArgs of an event and passes them on to
    ''' CariAdi_SelectedValueChanged when the form is reset for another entry.
    ''' </summary>
    Private Sub Ekle(sender As Object, e As EventArgs)

        ' Any exception raised by a check or a save is shown in the Catch, which then leaves the
        ' sub, so nothing after End Try runs: no print, no success message, no log.
        Try

            ' The group is read from SayfaAcilisi here. In the Ayar_Bir group the save takes no
            ' argument and no grid quantity checks are made. A group value matching neither branch
            ' skips both Select blocks.
            If SayfaAcilisi.KullaniciGrubu = SayfaAcilisi.Ayar_Bir Then

                ' A movement type not listed in this Select matches no Case and saves nothing.
                Select Case ElleFen.StoreFactory.SeciliCariHareketTipi

                    ' Each Case below matches one value of Cls_CariHareket.Cari_Hareket_Tipi. The
                    ' cases differ only in which extra checks come before the save.
                    Case Cls_CariHareket.Cari_Hareket_Tipi.Borc_Ekle ' CARI BORÇLANDIRMA

                        ' Every case starts with the same Yes/No confirmation, so answering No
                        ' leaves before any field is checked or anything is saved.
                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        ' The account combo is rejected when its text is empty or equals
                        ' Ayar_Dort. Or evaluates both comparisons, unlike OrElse, which makes no
                        ' difference here. For example, an empty Text shows message 9, moves focus
                        ' back to Combo_Cari1 and leaves the sub.
                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        ' In this group the save gets no argument. Its exceptions go to the Catch,
                        ' so printing and the follow-up steps are skipped.
                        CARI_HAREKET_EKLEME()

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Alacak_Ekle

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        CARI_HAREKET_EKLEME()

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Kasaya_Nakit_Tahsilat ' KASAYA NAKİT TAHSİLAT

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        ' Within this group, only the two cash cases also need Combo_Kasa to have
                        ' text. An empty one shows message 237 and returns focus there.
                        If Combo_Kasa.Text = "" Then
                            MsgBox(UYARIMESAJ(237), MsgBoxStyle.Critical, UYARI)
                            Combo_Kasa.Focus()
                            Exit Sub
                        End If

                        CARI_HAREKET_EKLEME()

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Kasadan_Nakit_Odeme ' KASADAN ÖDEME EKLE

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        If Combo_Kasa.Text = "" Then
                            MsgBox(UYARIMESAJ(237), MsgBoxStyle.Critical, UYARI)
                            Combo_Kasa.Focus()
                            Exit Sub
                        End If


                        CARI_HAREKET_EKLEME()

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Bankaya_Gelen_Havale ' BANKAYA GELEN PARA

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        CARI_HAREKET_EKLEME()

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Bankadan_Gonderilen_Havale ' BANKADAN GÖNDERİLEN PARA

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        CARI_HAREKET_EKLEME()


                    Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_Virman_Alacak

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        ' The transfer cases stop with message 35 when both account combos have
                        ' equal selected values, so one entry cannot name the same account on both
                        ' sides. This test runs after the Combo_Cari1 text check, so an empty
                        ' first account is reported first.
                        If Combo_Cari1.SelectedValue = Combo_Cari2.SelectedValue Then ' AYNI CARI İŞLEM YAPIYOR MU ?
                            MsgBox(UYARIMESAJ(35), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari2.Focus()
                            Exit Sub
                        End If

                        CARI_HAREKET_EKLEME() ' BURADA KENDİSİNİN ÇAĞIRARAK VERİRİYİ BİR NEVİ DÖNDÜRÜYORUM.

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_virman_Borc

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        If Combo_Cari1.SelectedValue = Combo_Cari2.SelectedValue Then ' AYNI CARI İŞLEM YAPIYOR MU ?
                            MsgBox(UYARIMESAJ(35), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari2.Focus()
                            Exit Sub
                        End If

                        CARI_HAREKET_EKLEME() ' BURADA KENDİSİNİN ÇAĞIRARAK VERİRİYİ BİR NEVİ DÖNDÜRÜYORUM.

                End Select


            ElseIf SayfaAcilisi.KullaniciGrubu = SayfaAcilisi.Ayar_iki Then

                ' In the Ayar_iki group every case adds the grid quantity questions below and
                ' passes OTOMATIK_MUSTERI_ISLEMI's result to the save.
                Select Case ElleFen.StoreFactory.SeciliCariHareketTipi

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Borc_Ekle ' CARI BORÇLANDIRMA

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        ' The grid row count minus one is compared with ENGUNCEL_STOK(). For
                        ' example, RowCount 5 and a result of 6 gives 4 < 6, so question 219 is
                        ' asked and IhtiyacMiktarKontrol is skipped. With a result of 4 the test
                        ' is false and the Else branch runs. A No answer leaves without saving;
                        ' Yes goes on.
                        If GRIDVIEW.RowCount - 1 < ENGUNCEL_STOK() Then
                            If MessageBox.Show(UYARIMESAJ(219), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                        Else
                            ' IhtiyacMiktarKontrol gets the same reduced grid count and
                            ' GridIhtiyac's row count minus one. Only a True result asks question
                            ' 307; otherwise the save goes ahead without a question.
                            If IhtiyacMiktarKontrol(GRIDVIEW.RowCount - 1, GridIhtiyac().Rows.Count - 1) = True Then
                                If MessageBox.Show(UYARIMESAJ(307), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                            End If
                        End If

                        ' OTOMATIK_MUSTERI_ISLEMI is evaluated first as the argument, so it runs
                        ' before CARI_HAREKET_EKLEME. Its exceptions also land in the Catch and
                        ' stop everything after it.
                        CARI_HAREKET_EKLEME(OTOMATIK_MUSTERI_ISLEMI())


                    Case Cls_CariHareket.Cari_Hareket_Tipi.Alacak_Ekle

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        If GRIDVIEW.RowCount - 1 < ENGUNCEL_STOK() Then
                            If MessageBox.Show(UYARIMESAJ(219), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                        Else
                            If IhtiyacMiktarKontrol(GRIDVIEW.RowCount - 1, GridIhtiyac().Rows.Count - 1) = True Then
                                If MessageBox.Show(UYARIMESAJ(307), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                            End If
                        End If

                        CARI_HAREKET_EKLEME(OTOMATIK_MUSTERI_ISLEMI())

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Kasaya_Nakit_Tahsilat ' KASAYA NAKİT TAHSİLAT

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        If GRIDVIEW.RowCount - 1 < ENGUNCEL_STOK() Then
                            If MessageBox.Show(UYARIMESAJ(219), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                        Else
                            If IhtiyacMiktarKontrol(GRIDVIEW.RowCount - 1, GridIhtiyac().Rows.Count - 1) = True Then
                                If MessageBox.Show(UYARIMESAJ(307), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                            End If
                        End If

                        CARI_HAREKET_EKLEME(OTOMATIK_MUSTERI_ISLEMI())

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Kasadan_Nakit_Odeme ' KASADAN ÖDEME EKLE

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        If GRIDVIEW.RowCount - 1 < ENGUNCEL_STOK() Then
                            If MessageBox.Show(UYARIMESAJ(219), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                        Else
                            If IhtiyacMiktarKontrol(GRIDVIEW.RowCount - 1, GridIhtiyac().Rows.Count - 1) = True Then
                                If MessageBox.Show(UYARIMESAJ(307), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                            End If
                        End If

                        CARI_HAREKET_EKLEME(OTOMATIK_MUSTERI_ISLEMI())

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Bankaya_Gelen_Havale ' BANKAYA GELEN PARA

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        If GRIDVIEW.RowCount - 1 < ENGUNCEL_STOK() Then
                            If MessageBox.Show(UYARIMESAJ(219), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                        Else
                            If IhtiyacMiktarKontrol(GRIDVIEW.RowCount - 1, GridIhtiyac().Rows.Count - 1) = True Then
                                If MessageBox.Show(UYARIMESAJ(307), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                            End If
                        End If

                        CARI_HAREKET_EKLEME(OTOMATIK_MUSTERI_ISLEMI())

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Bankadan_Gonderilen_Havale ' BANKADAN GÖNDERİLEN PARA

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        If GRIDVIEW.RowCount - 1 < ENGUNCEL_STOK() Then
                            If MessageBox.Show(UYARIMESAJ(219), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                        Else
                            If IhtiyacMiktarKontrol(GRIDVIEW.RowCount - 1, GridIhtiyac().Rows.Count - 1) = True Then
                                If MessageBox.Show(UYARIMESAJ(307), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                            End If
                        End If

                        CARI_HAREKET_EKLEME(OTOMATIK_MUSTERI_ISLEMI())

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_Virman_Alacak

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        ' As in the first group, the same-account test comes before the grid
                        ' checks, so an invalid pair is rejected without asking question 219 or
                        ' 307.
                        If Combo_Cari1.SelectedValue = Combo_Cari2.SelectedValue Then ' AYNI CARI İŞLEM YAPIYOR MU ?
                            MsgBox(UYARIMESAJ(35), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari2.Focus()
                            Exit Sub
                        End If

                        If GRIDVIEW.RowCount - 1 < ENGUNCEL_STOK() Then
                            If MessageBox.Show(UYARIMESAJ(219), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                        Else
                            If IhtiyacMiktarKontrol(GRIDVIEW.RowCount - 1, GridIhtiyac().Rows.Count - 1) = True Then
                                If MessageBox.Show(UYARIMESAJ(307), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                            End If
                        End If

                        CARI_HAREKET_EKLEME(OTOMATIK_MUSTERI_ISLEMI()) ' BURADA KENDİSİNİN ÇAĞIRARAK VERİRİYİ BİR NEVİ DÖNDÜRÜYORUM.

                    Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_virman_Borc

                        If MessageBox.Show(UYARIMESAJ(52), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

                        If Combo_Cari1.Text = Ayar_Dort Or Combo_Cari1.Text = "" Then
                            MsgBox(UYARIMESAJ(9), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari1.Focus()
                            Exit Sub
                        End If

                        If Combo_Cari1.SelectedValue = Combo_Cari2.SelectedValue Then ' AYNI CARI İŞLEM YAPIYOR MU ?
                            MsgBox(UYARIMESAJ(35), MsgBoxStyle.Critical, UYARI)
                            Combo_Cari2.Focus()
                            Exit Sub
                        End If

                        If GRIDVIEW.RowCount - 1 < ENGUNCEL_STOK() Then
                            If MessageBox.Show(UYARIMESAJ(219), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                        Else
                            If IhtiyacMiktarKontrol(GRIDVIEW.RowCount - 1, GridIhtiyac().Rows.Count - 1) = True Then
                                If MessageBox.Show(UYARIMESAJ(307), UYARI, MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                            End If
                        End If

                        CARI_HAREKET_EKLEME(OTOMATIK_MUSTERI_ISLEMI()) ' BURADA KENDİSİNİN ÇAĞIRARAK VERİRİYİ BİR NEVİ DÖNDÜRÜYORUM.

                End Select

            End If


        Catch ex As Exception
            ' Shows the exception's own text rather than a UYARIMESAJ entry.
            MsgBox(ex.Message, MsgBoxStyle.Critical, UYARI)
            Exit Sub
        End Try

        ' Reached only when the Try block ended without an Exit Sub or an exception.
        YAZDIR()

        ' KodVer runs only when Ayar_On equals Ayar_Bir. It receives Ayar_Altı and the current
        ' movement type.
        If Ayar_On = Ayar_Bir Then
            KodVer(Ayar_Altı, ElleFen.StoreFactory.SeciliCariHareketTipi)
        End If

        ' The success message is shown before the per-type follow-up below, so it has already
        ' appeared if that follow-up fails.
        MsgBox(UYARIMESAJ(148), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, UYARI)

        ' BURADA KULLANICI YAZILIM TARAFINDAN HANGİ TÜR KULLANICIYA SATILMIŞSA ONU ALIYORUM

        If (KullaniciGrubu = Ayar_Bir) Then

            ' This second dispatch uses the unqualified KullaniciGrubu and the same type value as
            ' the save, and maps each of the eight types to its own method. The two transfer types
            ' are listed in a different order than in the other Select, which does not change
            ' matching.
            Select Case ElleFen.StoreFactory.SeciliCariHareketTipi

                Case Cls_CariHareket.Cari_Hareket_Tipi.Borc_Ekle
                    BORC_EKLE()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Alacak_Ekle
                    ALACAK_EKLE()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Kasaya_Nakit_Tahsilat
                    KASAYA_NAKIT_TAHSILAT()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Kasadan_Nakit_Odeme
                    KASADAN_NAKIT_ODEME()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Bankaya_Gelen_Havale
                    BANKAYA_GELEN_PARA()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Bankadan_Gonderilen_Havale
                    BANKADAN_GONDERILEN_PARA()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_virman_Borc
                    GIRILEN_HESAPTAN_BORC_DÜSME_DIGER_HESABIN_ALACAK_KAYDI_ACMA()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_Virman_Alacak
                    GIRILEN_HESAPTAN_ALACAK_KAYDI_ACMA_DIGER_HESABIN_BORC_DÜSME()

            End Select

        ElseIf (KullaniciGrubu = Ayar_iki) Then

            ' For Ayar_iki the OTOMATIK_ methods are called instead. These calls sit outside the
            ' Try, so an exception here is not shown by the Catch above and skips the reset,
            ' logging and closing steps.
            Select Case ElleFen.StoreFactory.SeciliCariHareketTipi

                Case Cls_CariHareket.Cari_Hareket_Tipi.Borc_Ekle
                    OTOMATIK_BORC_EKLE()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Alacak_Ekle
                    OTOMATIK_ALACAK_EKLE()

                Case Cls_CariHareket.Cari_Hareket_Tipi.Kasaya_Nakit_Tahsilat
                    OTOMATIK_KASAYA_NAKIT_TAHSILAT()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Kasadan_Nakit_Odeme
                    OTOMATIK_KASADAN_NAKIT_ODEME()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Bankaya_Gelen_Havale
                    OTOMATIK_BANKAYA_GELEN_PARA()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Bankadan_Gonderilen_Havale
                    OTOMATIK_BANKADAN_GONDERILEN_PARA()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_Virman_Alacak
                    OTOMATIK_ALACAK_EKLEMESI_YAPACAK_BORC_DÜSECEK()
                Case Cls_CariHareket.Cari_Hareket_Tipi.Cari_virman_Borc
                    OTOMATIK_BORC_DUSECEK_ALACAK_KAYDI_ACILACAK()

            End Select

        End If

        ' Runs on both the repeat path and the closing path, after the per-type follow-up methods.
        OzelEventKontrol(Event_KayitEkranindanCikis) ' Özel Event Kodları [ChControl.vb]

        ' When IslemTekrari is EvetHayir_Evet the form stays open for another entry. A timed
        ' message, Temizle, the account change handler and focus on Combo_Cari1 prepare it, in
        ' that order.
        If IslemTekrari = EvetHayir_Evet Then
            If PersonelTakibi = EvetHayir_Evet Then PARAKASA_HAREKET(Cls_PersonelIslemleri.PerKasaIslem.Kayit_Ekleme)
            MsgBoxTimer(UYARIMESAJ(318), Mesaj_500Px, 2)
            Temizle()
            ' Runs after Temizle and reuses this sub's sender and e rather than coming from a real
            ' selection change.
            CariAdi_SelectedValueChanged(sender, e)
            Combo_Cari1.Select()
            ' The log is written here as well, because the Exit Sub below skips the later log
            ' call. PARAKASA_HAREKET is called above, before Temizle, for the same reason.
            If LOG_TUTUYORUM = EvetHayir_Evet Then ISLEM_LOGU_EKLE(UYARIMESAJ(31), li_02, FrmAlt(0).Text) ' YAPILAN İŞLEM LOGA KAYDEDİLİYOR.
            ' Leaving here keeps the form open. The closing-path tracking, log, Dispose and Close
            ' below run only when IslemTekrari is not EvetHayir_Evet.
            Exit Sub
        End If

        ' Personnel cash tracking is recorded here when the form is about to close.
        If PersonelTakibi = EvetHayir_Evet Then PARAKASA_HAREKET(Cls_PersonelIslemleri.PerKasaIslem.Kayit_Ekleme)


        ' On the closing path the log is written after personnel tracking and before Dispose, so
        ' FrmAlt(0).Text is read while this form still exists.
        If LOG_TUTUYORUM = EvetHayir_Evet Then ISLEM_LOGU_EKLE(UYARIMESAJ(31), li_02, FrmAlt(0).Text) ' YAPILAN İŞLEM LOGA KAYDEDİLİYOR.


        ' Dispose comes before Close, and no statement follows them, so nothing in this sub
        ' touches the form afterwards.
        Me.Dispose()
        Me.Close()

    End Sub

End Class
End Namespace
