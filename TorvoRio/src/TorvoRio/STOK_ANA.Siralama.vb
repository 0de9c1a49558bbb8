' Event handlers for the stock-list form, nearly all of which forward to other buttons, change the
' saved sort order, or open the STOK_ISLEMYAP dialog. The sort handlers share one sequence: they
' store a STOK_KARTI_SIRALAMA value in KayitliAyarlar, pass the clicked item's text to
' czd.FORMU_EKLE with GeciciPanel, then reload the list. The permission-gated handlers read a flag
' from KullaniciYetkileri and show the uyari message instead of the action when it is set. Two
' handlers take a grid cell value as query text, copy the first result row into the default
' STOK_ISLEMYAP instance, and show it modally.
Imports FirebirdSql.Data.FirebirdClient
Imports FastReport
Imports System.Windows.Forms.DataVisualization.Charting
Namespace TorvoRio
Partial Public Class STOK_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the search box, both temporary search lists and the temporary sort setting before
    ''' clicking ListeleButonu, so the list is rebuilt with no search filter or override sort.
    ''' </summary>
    Private Sub ExtractCommand(sender As Object, e As EventArgs)
        AramaKutusu.Text = Nothing
        GeciciAyarlar.STOK_KARTLAR_LISTESI_ARAMA___SORGU.Clear()
        GeciciAyarlar.STOK_KARTLAR_LISTESI_ARAMA___DEGER.Clear()
        GeciciAyarlar.STOK_KARTLAR_LISTESI_SIRALAMA = Nothing
        Call czd.FORMU_EKLE(GeciciPanel, ListeSorgula.Text)
        ListeleButonu.PerformClick()
    End Sub

    ''' <summary>
    ''' The search box is cleared only after MUSTERI_TESPITI_YAP has received it, so the call still
    ''' sees the typed text.
    ''' </summary>
    Private Sub SaveSymbol(sender As Object, e As EventArgs)
        Dim A As Boolean
        A = MTS.MUSTERI_TESPITI_YAP(AramaKutusu)
        AramaKutusu.Clear()
    End Sub

    ''' <summary>
    ''' This and the next six handlers raise Click on a single button through PerformClick, so the
    ''' work is done by that button's own handlers.
    ''' </summary>
    Private Sub AddToolbar(sender As Object, e As EventArgs)
        YeniStokButonu.PerformClick()
    End Sub

    Private Sub TestPackage(sender As Object, e As EventArgs)
        StokDuzenleButonu.PerformClick()
    End Sub

    Private Sub AttachSolution(sender As Object, e As EventArgs)
        StokKopyalaButonu.PerformClick()
    End Sub

    Private Sub AddDeployment(sender As Object, e As EventArgs)
        StokHareketButonu.PerformClick()
    End Sub

    Private Sub DeployDialog(sender As Object, e As EventArgs)
        StokResimButonu.PerformClick()
    End Sub

    Private Sub CloneView(sender As Object, e As EventArgs)
        StokFiyatButonu.PerformClick()
    End Sub

    Private Sub RemoveXmlFile(sender As Object, e As EventArgs)
        StokRaporButonu.PerformClick()
    End Sub

    ''' <summary>
    ''' Sort handlers come in pairs that set the same enum value. Sender is read late-bound through
    ''' CStr(sender.Text), so it must expose a Text property or a runtime error follows.
    ''' </summary>
    Private Sub OpenToolbar(sender As Object, e As EventArgs)
        KayitliAyarlar.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.Stok_kodu_noya_gore
        Call czd.FORMU_EKLE(GeciciPanel, CStr(sender.Text))
        Call STOK_YENILE()
    End Sub

    Private Sub IncreaseEmulator(sender As Object, e As EventArgs)
        KayitliAyarlar.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.Stok_kodu_noya_gore
        Call czd.FORMU_EKLE(GeciciPanel, CStr(sender.Text))
        Call STOK_YENILE()
    End Sub

    ''' <summary>
    ''' Same sequence as above, but the sort key is Fiyata_gore.
    ''' </summary>
    Private Sub OpenStream(sender As Object, e As EventArgs)
        KayitliAyarlar.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.Fiyata_gore
        Call czd.FORMU_EKLE(GeciciPanel, CStr(sender.Text))
        Call STOK_YENILE()
    End Sub

    Private Sub DisableCommand(sender As Object, e As EventArgs)
        KayitliAyarlar.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.Fiyata_gore
        Call czd.FORMU_EKLE(GeciciPanel, CStr(sender.Text))
        Call STOK_YENILE()
    End Sub

    ''' <summary>
    ''' Same sequence, with Miktara_gore as the sort key.
    ''' </summary>
    Private Sub ClearActivator(sender As Object, e As EventArgs)
        KayitliAyarlar.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.Miktara_gore
        Call czd.FORMU_EKLE(GeciciPanel, CStr(sender.Text))
        Call STOK_YENILE()
    End Sub


    Private Sub JoinMenu(sender As Object, e As EventArgs)
        KayitliAyarlar.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.Miktara_gore
        Call czd.FORMU_EKLE(GeciciPanel, CStr(sender.Text))
        Call STOK_YENILE()
    End Sub

    Private Sub ListRegistry(sender As Object, e As EventArgs)
        ' Stores Eklenme_tarihine_gore before the refresh.
        KayitliAyarlar.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.Eklenme_tarihine_gore
        Call czd.FORMU_EKLE(GeciciPanel, CStr(sender.Text))
        Call STOK_YENILE()
    End Sub

    Private Sub BuildWindow(sender As Object, e As EventArgs)
        ' Stores Guncellemeye_gore before the refresh.
        KayitliAyarlar.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.Guncellemeye_gore
        Call czd.FORMU_EKLE(GeciciPanel, CStr(sender.Text))
        Call STOK_YENILE()
    End Sub

    ''' <summary>
    ''' When STOK_FIYAT_RESIM_KILITLI is True only the uyari message appears. Otherwise the dialog
    ''' is shown, and either dialog result ends the handler.
    ''' </summary>
    Private Sub ViewIcon(sender As Object, e As EventArgs)
        Dim A5 As MsgBoxResult
        If (KullaniciYetkileri.STOK_FIYAT_RESIM_KILITLI) = True Then
            A5 = MsgBox(uyari, MsgBoxStyle.Information)
        Else
            If STOK_ISLEMYAP.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Gated by STOK_FIYAT_KILITLI instead. ADET_RESIM_FIYAT_VARMI is not set here, so the dialog
    ''' sees whatever value was stored last.
    ''' </summary>
    Private Sub InsertMenu(sender As Object, e As EventArgs)
        Dim A5 As MsgBoxResult
        If (KullaniciYetkileri.STOK_FIYAT_KILITLI) = True Then
            A5 = MsgBox(uyari, MsgBoxStyle.Information)
        Else
            If STOK_ISLEMYAP.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        End If
    End Sub

    Private Sub RegisterTextFile(sender As Object, e As EventArgs)
        ' Sets the mode to Resim before opening the dialog. No permission flag is checked.
        ADET_RESIM_FIYAT_VARMI = GelenEvoTipi.Fiyat_Resim.Resim
        If STOK_ISLEMYAP.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
    End Sub

    Private Sub EnableProcess(sender As Object, e As EventArgs)
        ' Unlike the other sort handlers, this one reloads through ListeleButonu.PerformClick
        ' instead of STOK_YENILE.
        KayitliAyarlar.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.Yanal_Sirala
        Call czd.FORMU_EKLE(GeciciPanel, CStr(sender.Text))
        ListeleButonu.PerformClick()
    End Sub


    Private Sub DeletePane(sender As Object, e As EventArgs)
        Dim A5 As MsgBoxResult
        If (KullaniciYetkileri.STOK_SILME_KILITLI) = True Then
            A5 = MsgBox(uyari, MsgBoxStyle.Information)
        Else
            ' Needs at least one selected row, but the ID below comes from CurrentRow, which can
            ' differ from the selection.
            If dgw_urunler.SelectedRows.Count = 0 Then Exit Sub
            ' The ID is stored in GeciciAyarlar before the menu opens, so its items can read it.
            ' CInt throws if cell 0 holds DBNull or non-numeric text.
            GeciciAyarlar.STOK_SECILEN_STOK_ID = CInt(dgw_urunler.Rows(dgw_urunler.CurrentRow.Index).Cells(0).Value)
            ' The offset is relative to SilButonu, and its Y works out to -SilmeMenusu.Top. For
            ' example, button Left 120 and Top 8 with menu Left 0 and Top 0 gives (120, 0).
            SilmeMenusu.Show(SilButonu, New Point(SilButonu.Left - SilmeMenusu.Left, SilButonu.Top - SilmeMenusu.Top - SilButonu.Top))
        End If
    End Sub

    ''' <summary>
    ''' Sets the mode to Fiyat, then stops if the grid is empty or cell 6 of the current row is
    ''' Nothing.
    ''' </summary>
    Private Sub ReducePciture(sender As Object, e As EventArgs)
        Dim A5 As MsgBoxResult
        Dim A4 As DialogResult
        ADET_RESIM_FIYAT_VARMI = GelenEvoTipi.Fiyat_Resim.Fiyat
        If dgw_urunler.Rows.Count = 0 Then Exit Sub
        If dgw_urunler.CurrentRow.Cells(6).Value = Nothing Then Exit Sub
        Dim dataset As New DataSet
        ' The cell's value, concatenated into a string, is the query text passed to SORGU_DATASET.
        dataset = MTS.SORGU_DATASET("" & dgw_urunler.CurrentRow.Cells(6).Value & "")
        If dataset.Tables(0).Rows.Count = 0 Then
            A5 = MsgBox(His, MsgBoxStyle.Information)
        Else
            ' Sets STOK_RESIM_DEGISTIR_MODU to 1 before the dialog is filled.
            ANA_MODUL.STOK_RESIM_DEGISTIR_MODU = 1
            Dim A As STOK_ISLEMYAP
            A = STOK_ISLEMYAP
            ' Only the first result row is used.
            A.SECILEN_STOK_ID = CInt(dataset.Tables(0).Rows(0)(""))
            A.StokKoduText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            A.StokAdiText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            A.ParcaNoText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            A.BarkodText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            A.AciklamaText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            ' Setting A to Nothing drops only the local reference. The default STOK_ISLEMYAP
            ' instance keeps the filled fields, so ShowDialog displays them.
            A = Nothing
            A4 = STOK_ISLEMYAP.ShowDialog
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the handler above, but the query text comes from cell 7.
    ''' </summary>
    Private Sub OrderBuilder(sender As Object, e As EventArgs)
        Dim A5 As MsgBoxResult
        Dim A4 As DialogResult
        ADET_RESIM_FIYAT_VARMI = GelenEvoTipi.Fiyat_Resim.Fiyat
        If dgw_urunler.Rows.Count = 0 Then Exit Sub
        If dgw_urunler.CurrentRow.Cells(7).Value = Nothing Then Exit Sub
        Dim dataset As New DataSet
        dataset = MTS.SORGU_DATASET("" & dgw_urunler.CurrentRow.Cells(7).Value & "")
        ' With no result rows, the His message is shown and the dialog stays closed.
        If dataset.Tables(0).Rows.Count = 0 Then
            A5 = MsgBox(His, MsgBoxStyle.Information)
        Else
            ANA_MODUL.STOK_RESIM_DEGISTIR_MODU = 1
            Dim A As STOK_ISLEMYAP
            A = STOK_ISLEMYAP
            A.SECILEN_STOK_ID = CInt(dataset.Tables(0).Rows(0)(""))
            A.StokKoduText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            A.StokAdiText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            A.ParcaNoText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            A.BarkodText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            A.AciklamaText.Text = CStr(dataset.Tables(0).Rows(0)(""))
            A = Nothing
            A4 = STOK_ISLEMYAP.ShowDialog
        End If
    End Sub

End Class
End Namespace
