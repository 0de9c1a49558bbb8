Imports System.Drawing.Drawing2D
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class GIDERLER_ANA
    Inherits System.Windows.Forms.Form

    Dim sk As Class1
    Dim sm, sn As String

    Private Sub GIDERLER_ANA_Activated(sender As Object, e As EventArgs)
        ' Runs on every activation, not only the first, so the lists, menu, permissions and totals
        ' are rebuilt each time the form regains focus.
        Call DEFAULT_GIDER_LISTESI_ORGANIZE(Me, True)
        Call MENU_YUKLE(KULLANICI_BILGI, Me)
        Call YETKI_UYGULA(KULLANICI_BILGI, GIDERLER_HAREKET_LISTESI)
        ' YETKI_UYGULA runs before this one-time step on every activation.
        If GIDER_HAREKET_GUNCELLE_IZIN = False Then
            Call GUNCELLEME_YETKISI(GIDERLER_HAREKET_LISTESI, GUNCELLEME_KOLONLARI)
            GIDER_HAREKET_GUNCELLE_IZIN = True
        End If

        Dim x As Date = Now
        ' The default range starts one month back, e.g. activated on 15 March, sm is 15 February
        ' and sn is 15 March.
        sm = Tarih_Duzelt(x.AddMonths(-1))
        sn = Tarih_Duzelt(Now)

        Call sk.LISTE_DOLDUR(GIDER_LISTESI, "GIDER_LISTESI")
        ' The sort is forced back to newest date first on each activation, so a sort the user
        ' picked does not survive leaving and returning to the form. It must be set before the
        ' movement list below is filled.
        SIRALAMA_AYARLARI.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.TARIH_AZALAN
        Call sk.LISTE_DOLDUR(GIDER_HAREKET_DETAY_LISTESI, "GIDER_HAREKETLERI")
        ' Totals are computed after both lists are refilled so they match the rows now shown.
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub ck_gider_hareket_duzenleme_CheckedChanged(sender As Object, e As EventArgs)
        ' Sort and selected expense are reset before refilling, so the list opens unfiltered (ID
        ' 0) in the default order.
        LISTE_AYARLARI.GIDER_HAREKET_LISTESI_SIRALAMA = VARSAYILAN_GIDER_SIRALAMASI
        LISTE_AYARLARI.GIDER_HAREKET_SECILEN_GIDER_ID = 0

        Call sk.LISTE_DOLDUR(GIDER_HAREKET_DETAY_LISTESI, CStr(sender.Tag))
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub ARAMA_KUTUSUNA_GIT_Click(sender As Object, e As EventArgs)
        Dim x As Boolean = TXT_ARA.Focus()
        ' Selecting the text lets the next keystroke replace the old search term.
        TXT_ARA.SelectAll()
    End Sub

    Private Sub GIDER_EKLE_MENU_Click(sender As Object, e As EventArgs)
        ' Menu items forward to the button, so the action is handled in one place. PerformClick
        ' does nothing while the button cannot be selected, e.g. when disabled.
        BT_GIDER_EKLE.PerformClick()
    End Sub

    Private Sub GIDER_DUZENLE_MENU_Click(sender As Object, e As EventArgs)
        BT_GIDER_DUZENLE.PerformClick()
    End Sub

    Private Sub GIDER_SIL_MENU_Click(sender As Object, e As EventArgs)
        BT_GIDER_SIL.PerformClick()
    End Sub

    Private Sub GIDER_YAZDIR_MENU_Click(sender As Object, e As EventArgs)
        BT_GIDER_YAZDIR.PerformClick()
    End Sub

    Private Sub SIRALA_TARIH_ARTAN_Click(sender As Object, e As EventArgs)
        ' Each sort handler sets the order first, then refills and recomputes totals; refilling
        ' first would show the old order.
        SIRALAMA_AYARLARI.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.TARIH_ARTAN
        Call sk.LISTE_DOLDUR(GIDER_HAREKET_DETAY_LISTESI, CStr(sender.Tag))
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_TARIH_AZALAN_Click(sender As Object, e As EventArgs)
        SIRALAMA_AYARLARI.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.TARIH_AZALAN
        Call sk.LISTE_DOLDUR(GIDER_HAREKET_DETAY_LISTESI, CStr(sender.Tag))
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_HESAP_ADI_ARTAN_Click(sender As Object, e As EventArgs)
        SIRALAMA_AYARLARI.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.HESAP_ADI_ARTAN
        Call sk.LISTE_DOLDUR(GIDER_HAREKET_DETAY_LISTESI, CStr(sender.Tag))
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_HESAP_ADI_AZALAN_Click(sender As Object, e As EventArgs)
        SIRALAMA_AYARLARI.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.HESAP_ADI_AZALAN
        Call sk.LISTE_DOLDUR(GIDER_HAREKET_DETAY_LISTESI, CStr(sender.Tag))
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_TUTAR_ARTAN_Click(sender As Object, e As EventArgs)
        SIRALAMA_AYARLARI.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.TUTAR_ARTAN
        Call sk.LISTE_DOLDUR(GIDER_HAREKET_DETAY_LISTESI, CStr(sender.Tag))
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_TUTAR_AZALAN_Click(sender As Object, e As EventArgs)
        SIRALAMA_AYARLARI.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.TUTAR_AZALAN
        Call sk.LISTE_DOLDUR(GIDER_HAREKET_DETAY_LISTESI, CStr(sender.Tag))
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_ACIKLAMA_Click(sender As Object, e As EventArgs)
        SIRALAMA_AYARLARI.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.ACIKLAMA_ARTAN
        Call sk.LISTE_DOLDUR(GIDER_HAREKET_DETAY_LISTESI, CStr(sender.Tag))
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub BT_MENU_Click(sender As Object, e As EventArgs)
        ' The X offset right-aligns the menu under the button, e.g. button 100 wide and menu 160
        ' wide gives X = -60, so both right edges meet.
        GIDER_MENU.Show(BT_MENU, New Point(BT_MENU.Width - GIDER_MENU.Width, BT_MENU.Height))
    End Sub

    Private Sub GRID_AYARLARI_Click(sender As Object, e As EventArgs)
        Call GRID_AYARLARI_AC(Me, BT_YENILE)
    End Sub

    Private Sub GIDER_HAREKET_IPTAL_Click(sender As Object, e As EventArgs)
        If GIDERLER_HAREKET_LISTESI.Rows.Count = 0 Then
        Else
            If GIDERLER_HAREKET_LISTESI.CurrentRow.Index = -1 Then Exit Sub
            ' Column 0 holds the movement ID used in every query below.
            If GIDERLER_HAREKET_LISTESI.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
            If KULLANICI_YETKILERI.GIDER_IPTAL_YETKISI = False Then
                Dim sonuc As MsgBoxResult = MsgBox("Bu işlem için yetkiniz bulunmamaktadır.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
            Else
                Dim ds As DataSet = New DataSet
                ' A movement found in the live table is logged with its description. Otherwise the
                ' archive table is searched and logged with an empty description.
                If KAYIT_VAR_MI("GIDER_HAREKETLERI", CStr(GIDERLER_HAREKET_LISTESI.CurrentRow.Cells(0).Value), "ID") Then
                    ds = SORGU_CALISTIR(CStr("SELECT * FROM GIDER_HAREKETLERI WHERE ID = " & GIDERLER_HAREKET_LISTESI.CurrentRow.Cells(0).Value & ""))
                    If ds.Tables(0).Rows.Count = 0 Then
                        Dim sonuc As MsgBoxResult = MsgBox("Kayıt bulunamadı.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                    Else
                        KAYIT_GOSTER.MUDAHALE_KAYDET(CStr(ds.Tables(0).Rows(0)("ACIKLAMA")), Class_KayitGoster.MUDAHALE_TIPI.IPTAL, CInt(ds.Tables(0).Rows(0)("ID")))
                        ' Refreshing through the button reloads the list after the change is
                        ' logged.
                        BT_YENILE.PerformClick()
                    End If
                Else
                    ds = SORGU_CALISTIR(CStr("SELECT * FROM GIDER_HAREKETLERI_ARSIV WHERE ID = " & GIDERLER_HAREKET_LISTESI.CurrentRow.Cells(0).Value & ""))
                    If ds.Tables(0).Rows.Count = 0 Then
                        Dim sonuc As MsgBoxResult = MsgBox("Kayıt bulunamadı.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                    Else
                        KAYIT_GOSTER.MUDAHALE_KAYDET("", Class_KayitGoster.MUDAHALE_TIPI.IPTAL, CInt(ds.Tables(0).Rows(0)("ID")))
                        BT_YENILE.PerformClick()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub GIDER_CARI_HESAP_EMANET_KASASI_ItemClick(sender As Object, e As EventArgs)

    End Sub

    Private Sub GIDER_HAREKET_SIL_Click(sender As Object, e As EventArgs)
        If GIDERLER_HAREKET_LISTESI.Rows.Count = 0 Then
        Else
            If GIDERLER_HAREKET_LISTESI.CurrentRow.Index = -1 Then Exit Sub
            If GIDERLER_HAREKET_LISTESI.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
            If KULLANICI_YETKILERI.GIDER_SILME_YETKISI = False Then
                Dim sonuc As MsgBoxResult = MsgBox("Bu işlem için yetkiniz bulunmamaktadır.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
            Else
                Try
                    If KAYIT_VAR_MI("GIDER_HAREKETLERI", CStr(GIDERLER_HAREKET_LISTESI.CurrentRow.Cells(0).Value), "ID") Then
                        Dim ds As DataSet = New DataSet
                        ds = SORGU_CALISTIR(CStr("SELECT * FROM GIDER_HAREKETLERI WHERE ID = " & GIDERLER_HAREKET_LISTESI.CurrentRow.Cells(0).Value & ""))
                        If ds.Tables(0).Rows.Count = 0 Then
                            Dim sonuc As MsgBoxResult = MsgBox("Kayıt bulunamadı.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                            Exit Sub
                        End If
                        ' Confirmation comes after the record is found, so the user is never asked
                        ' about a missing row.
                        If MsgBox("Seçili kayıt silinecek. Emin misiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Silme Onayı") = MsgBoxResult.No Then Exit Sub
                        KAYIT_GOSTER.MUDAHALE_KAYDET(CStr(ds.Tables(0).Rows(0)("ACIKLAMA")), Class_KayitGoster.MUDAHALE_TIPI.SILME, CInt(ds.Tables(0).Rows(0)("ID")))
                        BT_YENILE.PerformClick()
                    Else
                        Dim ds As DataSet = New DataSet
                        ds = SORGU_CALISTIR(CStr("SELECT * FROM GIDER_HAREKETLERI_ARSIV WHERE ID = " & GIDERLER_HAREKET_LISTESI.CurrentRow.Cells(0).Value & ""))
                        If ds.Tables(0).Rows.Count = 0 Then
                            Dim sonuc As MsgBoxResult = MsgBox("Kayıt bulunamadı.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                            Exit Sub
                        End If
                        ' Archived movements can be deleted only when their status is IPTAL. Live
                        ' movements skip this check.
                        If Not (ds.Tables(0).Rows(0)("DURUM") = "IPTAL") Then
                            Dim sonuc As MsgBoxResult = MsgBox("Bu kaydın durumu " & ds.Tables(0).Rows(0)("DURUM") & " olduğu için silinemez.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
                            Exit Sub
                        End If
                        If MsgBox("Seçili kayıt silinecek. Emin misiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Silme Onayı") = MsgBoxResult.No Then Exit Sub
                        KAYIT_GOSTER.MUDAHALE_KAYDET("", Class_KayitGoster.MUDAHALE_TIPI.SILME, CInt(ds.Tables(0).Rows(0)("ID")))
                        BT_YENILE.PerformClick()
                    End If
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    Private Sub GIDER_EKLE_Click(sender As Object, e As EventArgs)
        If KULLANICI_YETKILERI.GIDER_EKLEME_YETKISI = False Then
            Dim sonuc As MsgBoxResult = MsgBox("Gider ekleme yetkiniz bulunmamaktadır.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
        Else
            ' x is the same default form instance that ShowDialog opens below, so the label text
            ' set here appears in the dialog. Clearing x drops only the local reference.
            Dim x As GIDERLER_HAREKET_EKLE = GIDERLER_HAREKET_EKLE
            x.LBL_ISLEM_BILGI.Text = ISLEM_BILGI_GETIR(Class_KayitGoster.ISLEM_BILGI_ID.GIDER_EKLE)
            ' The shared add state is set before the dialog opens, so the dialog starts as a new
            ' record with normal status and no selection.
            GIDER_EKLE_DURUMU.ISLEM_TURU = GIDER_EKLE_DURUMU.ISLEM_TURLERI.YENI_KAYIT
            GIDER_EKLE_DURUMU.KAYIT_DURUMU = GIDER_EKLE_DURUMU.KAYIT_DURUMLARI.NORMAL
            GIDER_EKLE_DURUMU.SECIM = 0
            x = Nothing
            Dim sonuc2 As DialogResult = GIDERLER_HAREKET_EKLE.ShowDialog()
        End If
    End Sub

    Private Sub GIDER_EKLE_MENU_ItemClick(sender As Object, e As EventArgs)
        If KULLANICI_YETKILERI.GIDER_EKLEME_YETKISI = False Then
            Dim sonuc As MsgBoxResult = MsgBox("Gider ekleme yetkiniz bulunmamaktadır.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
        Else
            Dim x As GIDERLER_HAREKET_EKLE = GIDERLER_HAREKET_EKLE
            x.LBL_ISLEM_BILGI.Text = ISLEM_BILGI_GETIR(Class_KayitGoster.ISLEM_BILGI_ID.GIDER_EKLE)
            GIDER_EKLE_DURUMU.ISLEM_TURU = GIDER_EKLE_DURUMU.ISLEM_TURLERI.YENI_KAYIT
            GIDER_EKLE_DURUMU.KAYIT_DURUMU = GIDER_EKLE_DURUMU.KAYIT_DURUMLARI.NORMAL
            GIDER_EKLE_DURUMU.SECIM = 0
            x = Nothing
            Dim sonuc2 As DialogResult = GIDERLER_HAREKET_EKLE.ShowDialog()
        End If
    End Sub

    Private Sub BT_GIDERLERI_GIZLE_Click(sender As Object, e As EventArgs)
        Dim sonuc As DialogResult
        ' This opens the add dialog with no permission check and no reset of GIDER_EKLE_DURUMU, so
        ' the dialog sees whatever state was last set.
        sonuc = GIDERLER_HAREKET_EKLE.ShowDialog()
    End Sub

    Private Sub BT_GIDERLERI_GOSTER_Click(sender As Object, e As EventArgs)
        Dim sonuc As DialogResult
        sonuc = GIDERLER_HAREKET_EKLE.ShowDialog()
    End Sub

    Private Sub LISTE_YENILE_Click(sender As Object, e As EventArgs)
        ' Unlike activation, refresh narrows both range ends to today.
        sm = Tarih_Duzelt(Now)
        sn = Tarih_Duzelt(Now)
        ' The sender's Tag names which list LISTE_DOLDUR fills, so the control's Tag must be set
        ' to a valid list name.
        Call sk.LISTE_DOLDUR(GIDER_LISTESI, CStr(sender.Tag))
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub
End Class
End Namespace
