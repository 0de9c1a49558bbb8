Namespace TorvoRio
Partial Public Class STOK_ANA

    Private nextVersion As System.ComponentModel.IContainer

    ''' <summary>
    ''' The search button and its menu item run the stock search that STOK_ARA builds.
    ''' </summary>
    Private Sub BTN_SORGULA_Click(sender As Object, e As EventArgs) Handles BTN_SORGULA.Click, MenuButton_Yenile.Click
        STOK_ARA()
    End Sub

    ''' <summary>
    ''' In list mode the grid is read only.
    ''' </summary>
    Private Sub ISLEM_MODU_AYARLA(ByVal LISTE_MODU As Boolean)
        DGV_STOK.ReadOnly = LISTE_MODU
    End Sub

    ''' <summary>
    ''' The ID of the card in the grid's current row (its first column); 0 when no row is chosen.
    ''' </summary>
    Private Function SECILI_STOK_KARTI() As Long
        If DGV_STOK.CurrentRow Is Nothing Then Return 0
        Return CLng(Val(DGV_STOK.CurrentRow.Cells(0).Value))
    End Function

    ''' <summary>
    ''' The detailed search fills the list with what it found.
    ''' </summary>
    Private Sub DETAYLI_ARA(sender As Object, e As EventArgs) Handles Button_DetayliAra.Click, MenuButton_DetayliAra.Click
        AKTIF_STOK_ARAMA = STOK_ARAMA_KAYNAGI.Manuel
        My.Forms.STOK_DETAYLI_ARA.ShowDialog()
        If My.Forms.STOK_DETAYLI_LISTE.MANUEL_STOK_RAPOR_STR IsNot Nothing Then STOK_SORGU_LISTESI_YUKLE(My.Forms.STOK_DETAYLI_LISTE.MANUEL_STOK_RAPOR_STR)
    End Sub

    Private Sub STOK_GOSTER_AC(sender As Object, e As EventArgs) Handles BTN_GOSTER.Click, MenuButton_Goruntule.Click
        If SECILI_STOK_KARTI() = 0 Then Exit Sub
        Cls_Stok.STOK_KART_BILGILERI_GOSTER(SECILI_STOK_KARTI(), True, True)
    End Sub

    Private Sub STOK_SIL(sender As Object, e As EventArgs) Handles BTN_SIL.Click, MenuButton_Sil.Click
        If SECILI_STOK_KARTI() = 0 Then Exit Sub
        If MsgBox("Seçili stok kartı silinsin mi?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
        ElleFen.SelectionLoader.don.STOK_KARTI_SIL(SECILI_STOK_KARTI(), "ID")
        STOK_ARA()
    End Sub

    ''' <summary>
    ''' The movements of the chosen card: the movement list reads the card from dpi when it loads.
    ''' </summary>
    Private Sub STOK_HAREKETLERI_AC(sender As Object, e As EventArgs) Handles BTN_RAPOR.Click, MenuButton_Rapor.Click
        ElleFen.SelectionLoader.dpi.STOK_HAREKET_SECILEN_STOK_ID = SECILI_STOK_KARTI()
        My.Forms.STOK_HAREKETLER.ShowDialog()
    End Sub

    Private Sub BARKOD_YAZDIR_AC(sender As Object, e As EventArgs) Handles BTN_BARKOD.Click, MenuButton_BarkodYazdir.Click
        My.Forms.BARKOD_YAZDIR.ShowDialog()
    End Sub

    Private Sub STOK_TANIMLAR_AC(sender As Object, e As EventArgs) Handles MenuButton_Tanimlar.Click
        My.Forms.STOK_TANIMLAR.ShowDialog()
    End Sub

    Private Sub STOK_TOPLU_FIYAT_AC(sender As Object, e As EventArgs) Handles MenuButton_TopluFiyatGuncelle.Click
        My.Forms.STOK_TOPLU_FIYAT.ShowDialog()
        STOK_ARA()
    End Sub

    Private Sub YAZDIR(sender As Object, e As EventArgs) Handles MenuButton_Yazdir.Click
        BTN_YAZDIR.PerformClick()
    End Sub

    Private Sub MENU_AC(sender As Object, e As EventArgs) Handles BTN_MENU.Click
        ContextMenuStrip1.Show(BTN_MENU, 0, BTN_MENU.Height)
    End Sub

    Private Sub ISLEM_MENUSU_AC(sender As Object, e As EventArgs) Handles Button_IslemYap.Click
        ContextMenuStrip3.Show(Button_IslemYap, 0, Button_IslemYap.Height)
    End Sub

    ''' <summary>
    ''' Stock entry, exit, count surplus and count deficit open the movement form for the chosen card in
    ''' new-movement mode, each with its own document type.
    ''' </summary>
    Private Sub STOK_ISLEMI_YAP(sender As Object, e As EventArgs) Handles MenuButton_StokAlis.Click, MenuButton_StokSatis.Click, MenuButton_SayimFazlasi.Click, MenuButton_SayimEksigi.Click
        If SECILI_STOK_KARTI() = 0 Then Exit Sub
        STOK_ISLEMI_AC(SECILI_STOK_KARTI(), Array.IndexOf(New Object() {MenuButton_StokAlis, MenuButton_StokSatis, MenuButton_SayimFazlasi, MenuButton_SayimEksigi}, sender))
        STOK_ARA()
    End Sub

    ''' <summary>
    ''' Each sort item stores its order in dpb before the list is searched again, as the movement list does.
    ''' </summary>
    Private Sub SIRALA(sender As Object, e As EventArgs) Handles EnÇokSatılanlarToolStripMenuItem.Click, EnAzSatılanlarToolStripMenuItem.Click,
            EnYüksekMiktarToolStripMenuItem.Click, EnDüşükMiktarToolStripMenuItem.Click, ÖnceYeniKaydedilenlerToolStripMenuItem.Click,
            ÖnceEskiKaydedilenlerToolStripMenuItem.Click, AlfabetikAZToolStripMenuItem.Click, AlfabetikZAToolStripMenuItem.Click, SıfırlaToolStripMenuItem.Click
        Dim SIRA As Class_Query.STOK_KARTI_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.SIFIRLA
        If sender Is EnÇokSatılanlarToolStripMenuItem Then SIRA = Class_Query.STOK_KARTI_SIRALAMA.EN_COK_SATANLAR
        If sender Is EnAzSatılanlarToolStripMenuItem Then SIRA = Class_Query.STOK_KARTI_SIRALAMA.EN_AZ_SATANLAR
        If sender Is EnYüksekMiktarToolStripMenuItem Then SIRA = Class_Query.STOK_KARTI_SIRALAMA.EN_YUKSEK_MIKTAR
        If sender Is EnDüşükMiktarToolStripMenuItem Then SIRA = Class_Query.STOK_KARTI_SIRALAMA.EN_DUSUK_MIKTAR
        If sender Is ÖnceYeniKaydedilenlerToolStripMenuItem Then SIRA = Class_Query.STOK_KARTI_SIRALAMA.EN_YENI_KAYDEDILEN
        If sender Is ÖnceEskiKaydedilenlerToolStripMenuItem Then SIRA = Class_Query.STOK_KARTI_SIRALAMA.EN_ESKI_KAYDEDILEN
        If sender Is AlfabetikAZToolStripMenuItem Then SIRA = Class_Query.STOK_KARTI_SIRALAMA.ALFABETIK_A_Z
        If sender Is AlfabetikZAToolStripMenuItem Then SIRA = Class_Query.STOK_KARTI_SIRALAMA.ALFABETIK_Z_A
        ElleFen.SelectionLoader.dpb.STOK___STOK_KARTI_SECILEN_SIRALAMA = SIRA
        STOK_ARA()
    End Sub

End Class
End Namespace
