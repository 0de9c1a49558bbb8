' Lists expense movements in DGV_GIDER and drives them from a context menu and buttons. Activation
' builds the grid layout, applies menus and permissions, sets a date window from one month back to
' now in TMPM and TMPB, then searches and totals. Each sort item stores an ordering in the shared
' dpb object and then reruns GIDERLER_ARA followed by TOPLAMLARI_HESAPLA, so the totals follow the
' freshly loaded rows. Cancel and delete look the selected ID up in GIDER_HAREKETLERI, falling
' back to GIDER_HAREKETLERI_ARSIV, record the action through MUDAHALE_KAYDET and refresh by
' clicking MenuButton_Yenile.
Imports System.Drawing.Drawing2D
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class GIDERLER_ANA
    Inherits System.Windows.Forms.Form

    Dim sk As Class1
    Dim sm, sn As String

    Private Sub GIDERLER_ANA_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The layout is built with True on every activation, then rebuilt with False only while
        ' GIDER_HAREKET_GUNCELLE_IZIN is False. Setting the flag to True makes that second build
        ' run once, until other code clears the flag again.
        Call ElleFen.SelectionLoader.doz.GIDER_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(DGV_GIDER, True)
        Call MENU_YUKLE(ElleFen.SelectionLoader.dof, Me)
        Call YETKI_UYGULA(ElleFen.SelectionLoader.dof, DGV_GIDER)
        If GIDER_HAREKET_GUNCELLE_IZIN = False Then
            Call ElleFen.SelectionLoader.doz.GIDER_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(DGV_GIDER, False)
            GIDER_HAREKET_GUNCELLE_IZIN = True
        End If

        ' TMPM starts one month before now and TMPB is now, both stored as culture-formatted
        ' strings. AddMonths clamps to the shorter month's last day, so the 31st of a month maps
        ' to the 30th or to the end of February.
        Dim x As Date = Now
        TMPM = CStr(x.AddMonths(-1))
        TMPB = CStr(Now)

        ' The first search runs with whatever ordering dpb already held. The ordering is then
        ' forced to newest-saved, and the second search loads the list in that order before the
        ' totals are computed.
        Call GIDERLER_ARA()
        ElleFen.SelectionLoader.dpb.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    ''' <summary>
    ''' Clears the stored list ordering and resets the selected expense ID to 0 before searching, so
    ''' the reload starts without a carried-over selection or sort.
    ''' </summary>
    Private Sub ck_gider_hareket_duzenleme_CheckedChanged(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpi.GIDER_HAREKET_LISTESI_SIRALAMA = ""
        ElleFen.SelectionLoader.dpi.GIDER_HAREKET_SECILEN_GIDER_ID = 0

        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub ARAMA_KUTUSUNA_GIT_Click(sender As Object, e As EventArgs) Handles MenuButton_HizliAra.Click
        ' Focus reports whether focus was taken, and that result is ignored. SelectAll selects the
        ' existing search text so that new typing replaces it.
        Dim x As Boolean = TEXT1.Focus()
        TEXT1.SelectAll()
    End Sub

    ''' <summary>
    ''' These menu items only forward to the matching buttons through PerformClick, so each action
    ''' keeps a single handler behind both the menu and the button.
    ''' </summary>
    Private Sub GIDER_EKLE_MENU_Click(sender As Object, e As EventArgs) Handles ÖdemeYapToolStripMenuItem.Click
        BTN_EKLE.PerformClick()
    End Sub

    Private Sub GIDER_DUZENLE_MENU_Click(sender As Object, e As EventArgs) Handles MenuButton_Goruntule.Click
        BTN_GOSTER.PerformClick()
    End Sub

    Private Sub GIDER_SIL_MENU_Click(sender As Object, e As EventArgs) Handles MenuButton_Sil.Click
        BTN_SIL.PerformClick()
    End Sub

    Private Sub GIDER_YAZDIR_MENU_Click(sender As Object, e As EventArgs) Handles MenuButton_Yazdir.Click
        BTN_YAZDIR.PerformClick()
    End Sub

    ''' <summary>
    ''' Every sort handler follows the same three steps: store the enum value in dpb, reload the
    ''' list, then recompute the totals, which depend on the reloaded rows.
    ''' </summary>
    Private Sub SIRALA_TARIH_ARTAN_Click(sender As Object, e As EventArgs) Handles ÖnceEskiKaydedilenlerToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_TARIH_AZALAN_Click(sender As Object, e As EventArgs) Handles ÖnceYeniKaydedilenlerToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_HESAP_ADI_ARTAN_Click(sender As Object, e As EventArgs) Handles AlfabetikAZToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.ALFABETIK_A_Z
        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_HESAP_ADI_AZALAN_Click(sender As Object, e As EventArgs) Handles AlfabetikZAToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.ALFABETIK_Z_A
        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_TUTAR_ARTAN_Click(sender As Object, e As EventArgs) Handles EnDusukTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_DUSUK_TUTAR
        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub SIRALA_TUTAR_AZALAN_Click(sender As Object, e As EventArgs) Handles EnYuksekTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_YUKSEK_TUTAR
        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    ''' <summary>
    ''' The reset menu item stores SIFIRLA as the ordering rather than a particular column.
    ''' </summary>
    Private Sub SIRALA_ACIKLAMA_Click(sender As Object, e As EventArgs) Handles SıfırlaToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = Class_Query.GIDER_HAREKETLER_SIRALAMA.SIFIRLA
        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub

    Private Sub BT_MENU_Click(sender As Object, e As EventArgs) Handles BTN_MENU.Click
        ' Aligns the menu's right edge with the button's right edge, just below it. With a 120 px
        ' button and a 200 px menu, x is 120 - 200 = -80, so the menu starts 80 px left of the
        ' button.
        ContextMenuStrip1.Show(BTN_MENU, New Point(BTN_MENU.Width - ContextMenuStrip1.Width, BTN_MENU.Height))
    End Sub

    Private Sub GRID_AYARLARI_Click(sender As Object, e As EventArgs) Handles ListeDizaynToolStripMenuItem.Click
        ' MenuButton_Yenile is passed along together with the form.
        Call GRID_AYARLARI_AC(Me, MenuButton_Yenile)
    End Sub

    ''' <summary>
    ''' An empty grid, a missing current row or an empty first cell ends the handler silently.
    ''' Cancelling is gated by the same GIDERLER_SILME permission as deleting.
    ''' </summary>
    Private Sub GIDER_HAREKET_IPTAL_Click(sender As Object, e As EventArgs)
        If DGV_GIDER.Rows.Count = 0 Then
        Else
            If DGV_GIDER.CurrentRow.Index = -1 Then Exit Sub
            If DGV_GIDER.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
            If ElleFen.SelectionLoader.dof.GIDERLER_SILME = False Then
                Dim sonuc As MsgBoxResult = MsgBox("Bu işlem için yetkiniz bulunmamaktadır.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
            Else
                Dim ds As DataSet = New DataSet
                ' Live records pass their ACIKLAMA to MUDAHALE_KAYDET, while archived records pass
                ' an empty description; both pass the row's ID and the IPTAL type.
                If ElleFen.SelectionLoader.KayitVarMi("GIDER_HAREKETLERI", CStr(DGV_GIDER.CurrentRow.Cells(0).Value), "ID") Then
                    ' The ID in the first grid column is concatenated into the query text.
                    ds = ElleFen.SorguDataSet(CStr("SELECT * FROM GIDER_HAREKETLERI WHERE ID = " & DGV_GIDER.CurrentRow.Cells(0).Value & ""))
                    If ds.Tables(0).Rows.Count = 0 Then
                        Dim sonuc As MsgBoxResult = MsgBox("Kayıt bulunamadı.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                    Else
                        MUDAHALE_KAYDET(CStr(ds.Tables(0).Rows(0)("ACIKLAMA")), Class_KayitGoster.MUDAHALE_TIPI.IPTAL, CInt(ds.Tables(0).Rows(0)("ID")))
                        ' Refreshing through MenuButton_Yenile also resets TMPM and TMPB to now,
                        ' so after this action the list no longer covers the month-long window set
                        ' on activation.
                        MenuButton_Yenile.PerformClick()
                    End If
                Else
                    ds = ElleFen.SorguDataSet(CStr("SELECT * FROM GIDER_HAREKETLERI_ARSIV WHERE ID = " & DGV_GIDER.CurrentRow.Cells(0).Value & ""))
                    If ds.Tables(0).Rows.Count = 0 Then
                        Dim sonuc As MsgBoxResult = MsgBox("Kayıt bulunamadı.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                    Else
                        MUDAHALE_KAYDET("", Class_KayitGoster.MUDAHALE_TIPI.IPTAL, CInt(ds.Tables(0).Rows(0)("ID")))
                        MenuButton_Yenile.PerformClick()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub GIDER_CARI_HESAP_EMANET_KASASI_ItemClick(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Any exception from the lookups or from MUDAHALE_KAYDET is caught and shown as a critical
    ''' message instead of propagating.
    ''' </summary>
    Private Sub GIDER_HAREKET_SIL_Click(sender As Object, e As EventArgs) Handles BTN_SIL.Click
        If DGV_GIDER.Rows.Count = 0 Then
        Else
            If DGV_GIDER.CurrentRow.Index = -1 Then Exit Sub
            If DGV_GIDER.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
            If ElleFen.SelectionLoader.dof.GIDERLER_SILME = False Then
                Dim sonuc As MsgBoxResult = MsgBox("Bu işlem için yetkiniz bulunmamaktadır.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
            Else
                Try
                    ' A live record needs only the user's Yes on the confirmation before SIL is
                    ' recorded.
                    If ElleFen.SelectionLoader.KayitVarMi("GIDER_HAREKETLERI", CStr(DGV_GIDER.CurrentRow.Cells(0).Value), "ID") Then
                        Dim ds As DataSet = New DataSet
                        ds = ElleFen.SorguDataSet(CStr("SELECT * FROM GIDER_HAREKETLERI WHERE ID = " & DGV_GIDER.CurrentRow.Cells(0).Value & ""))
                        If ds.Tables(0).Rows.Count = 0 Then
                            Dim sonuc As MsgBoxResult = MsgBox("Kayıt bulunamadı.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                            Exit Sub
                        End If
                        If MsgBox("Seçili kayıt silinecek. Emin misiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Silme Onayı") = MsgBoxResult.No Then Exit Sub
                        MUDAHALE_KAYDET(CStr(ds.Tables(0).Rows(0)("ACIKLAMA")), Class_KayitGoster.MUDAHALE_TIPI.SIL, CInt(ds.Tables(0).Rows(0)("ID")))
                        MenuButton_Yenile.PerformClick()
                    Else
                        Dim ds As DataSet = New DataSet
                        ds = ElleFen.SorguDataSet(CStr("SELECT * FROM GIDER_HAREKETLERI_ARSIV WHERE ID = " & DGV_GIDER.CurrentRow.Cells(0).Value & ""))
                        If ds.Tables(0).Rows.Count = 0 Then
                            Dim sonuc As MsgBoxResult = MsgBox("Kayıt bulunamadı.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                            Exit Sub
                        End If
                        ' An archived record can be deleted only when its DURUM is "IPTAL", so it
                        ' must be cancelled first. Any other status is named in the message and
                        ' the handler stops.
                        If Not (ds.Tables(0).Rows(0)("DURUM") = "IPTAL") Then
                            Dim sonuc As MsgBoxResult = MsgBox("Bu kaydın durumu " & ds.Tables(0).Rows(0)("DURUM") & " olduğu için silinemez.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
                            Exit Sub
                        End If
                        If MsgBox("Seçili kayıt silinecek. Emin misiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Silme Onayı") = MsgBoxResult.No Then Exit Sub
                        MUDAHALE_KAYDET("", Class_KayitGoster.MUDAHALE_TIPI.SIL, CInt(ds.Tables(0).Rows(0)("ID")))
                        MenuButton_Yenile.PerformClick()
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, MESAJ_BASLIGI)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cash and bank payments share this flow and differ only in the ISLEM_BILGI_ID used for the
    ''' dialog's label text.
    ''' </summary>
    Private Sub GIDER_EKLE_Click(sender As Object, e As EventArgs) Handles MenuButton_Kasa_Tahsilat_Odeme.Click
        If ElleFen.SelectionLoader.dof.GIDERLER_ISLEM = False Then
            Dim sonuc As MsgBoxResult = MsgBox("Gider ekleme yetkiniz bulunmamaktadır.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
        Else
            ' Refers to the form's default instance. Clearing x afterwards drops only the local
            ' reference; the label text stays on the instance that ShowDialog opens.
            Dim x As GIDERLER_HAREKET_EKLE = GIDERLER_HAREKET_EKLE
            x.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.GIDERLER___Gider_Odemesi_Kasadan)
            ' The shared PartitionType fields are set in this order before the dialog opens: cal
            ' takes TemplateConverter.nextVersion, and then cap and nextVersion are zeroed.
            ElleFen.PartitionType.cal = ElleFen.PartitionType.TemplateConverter.nextVersion
            ElleFen.PartitionType.cap = 0
            ElleFen.PartitionType.nextVersion = 0
            x = Nothing
            Dim sonuc2 As DialogResult = GIDERLER_HAREKET_EKLE.ShowDialog()
        End If
    End Sub

    Private Sub GIDER_EKLE_MENU_ItemClick(sender As Object, e As EventArgs) Handles MenuButton_Banka_Tahsilat_Odeme.Click
        If ElleFen.SelectionLoader.dof.GIDERLER_ISLEM = False Then
            Dim sonuc As MsgBoxResult = MsgBox("Gider ekleme yetkiniz bulunmamaktadır.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
        Else
            ' Same steps as the cash handler above, with the bank operation's label text.
            Dim x As GIDERLER_HAREKET_EKLE = GIDERLER_HAREKET_EKLE
            x.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.GIDERLER___Gider_Odemesi_Bankadan)
            ElleFen.PartitionType.cal = ElleFen.PartitionType.TemplateConverter.nextVersion
            ElleFen.PartitionType.cap = 0
            ElleFen.PartitionType.nextVersion = 0
            x = Nothing
            Dim sonuc2 As DialogResult = GIDERLER_HAREKET_EKLE.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens the default dialog instance with no permission check and without setting the label or
    ''' the shared fields, so it shows whatever state they last held.
    ''' </summary>
    Private Sub BT_GIDERLERI_GIZLE_Click(sender As Object, e As EventArgs)
        Dim sonuc As DialogResult
        sonuc = GIDERLER_HAREKET_EKLE.ShowDialog()
    End Sub

    ''' <summary>
    ''' BTN_GOSTER, which the view menu item also clicks, opens that same default instance
    ''' unchanged.
    ''' </summary>
    Private Sub BT_GIDERLERI_GOSTER_Click(sender As Object, e As EventArgs) Handles BTN_GOSTER.Click
        Dim sonuc As DialogResult
        sonuc = GIDERLER_HAREKET_EKLE.ShowDialog()
    End Sub

    ''' <summary>
    ''' Also handles the today's-movements item. Both bounds are set to the current moment, unlike
    ''' activation, which starts one month back.
    ''' </summary>
    Private Sub LISTE_YENILE_Click(sender As Object, e As EventArgs) Handles MenuButton_Yenile.Click, BuGunkuHareketlerToolStripMenuItem.Click
        TMPM = CStr(Now)
        TMPB = CStr(Now)
        Call GIDERLER_ARA()
        Call TOPLAMLARI_HESAPLA(Me)
    End Sub
End Class
End Namespace
