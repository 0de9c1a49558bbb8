' Event handlers for the CARI_ANA form's listing grid DGV_CARI. Most of the sort handlers share
' one three-step pattern: store a CARI_KARTI_SIRALAMA sort key in the shared
' ElleFen.SelectionLoader.dpb setting, rebuild DGV_CARI through CHKLst.CARI_KARTI_LISTESI using
' the sender's caption, then call SQL_DOSYASINDAN_IHRACAT on the form. Other handlers forward
' clicks to existing buttons, open the detail window, clear the filter, show a context menu,
' adjust column widths or open the grid design dialog.
Imports System.ComponentModel
Imports FastReport

Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class CARI_ANA
    Inherits Form

    Private Sub BuildWindow(sender As Object, e As EventArgs)
        ' Raises Button_DetayliAra's click, so both controls run the same handler code.
        Button_DetayliAra.PerformClick()
    End Sub

    Private Sub ViewIcon(sender As Object, e As EventArgs)
        BTN_YAZDIR.PerformClick()
    End Sub

    Private Sub InsertMenu(sender As Object, e As EventArgs)
        ' The sort key is stored before the grid is rebuilt and SQL_DOSYASINDAN_IHRACAT runs, so
        ' both steps run with the new value in place. sender is Object, so .Text is late-bound; a
        ' sender without a Text property fails at run time.
        ElleFen.SelectionLoader.dpb.CARI___CARI_KARTI_SECILEN_SIRALAMA = Class_Query.CARI_KARTI_SIRALAMA.SUBE
        CHKLst.CARI_KARTI_LISTESI(DGV_CARI, CStr(sender.Text))
        SQL_DOSYASINDAN_IHRACAT(Me)
    End Sub

    Private Sub RegisterTextFile(sender As Object, e As EventArgs)
        ' Same three steps as the SUBE handler, with IL as the sort key.
        ElleFen.SelectionLoader.dpb.CARI___CARI_KARTI_SECILEN_SIRALAMA = Class_Query.CARI_KARTI_SIRALAMA.IL
        CHKLst.CARI_KARTI_LISTESI(DGV_CARI, CStr(sender.Text))
        SQL_DOSYASINDAN_IHRACAT(Me)
    End Sub

    Private Sub EnableProcess(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_KARTI_SECILEN_SIRALAMA = Class_Query.CARI_KARTI_SIRALAMA.PLASIYER
        CHKLst.CARI_KARTI_LISTESI(DGV_CARI, CStr(sender.Text))
        SQL_DOSYASINDAN_IHRACAT(Me)
    End Sub

    Private Sub DeletePane(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_KARTI_SECILEN_SIRALAMA = Class_Query.CARI_KARTI_SIRALAMA.SEKTOR
        CHKLst.CARI_KARTI_LISTESI(DGV_CARI, CStr(sender.Text))
        SQL_DOSYASINDAN_IHRACAT(Me)
    End Sub

    Private Sub ReducePciture(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_KARTI_SECILEN_SIRALAMA = Class_Query.CARI_KARTI_SIRALAMA.GRUP
        CHKLst.CARI_KARTI_LISTESI(DGV_CARI, CStr(sender.Text))
        SQL_DOSYASINDAN_IHRACAT(Me)
    End Sub

    Private Sub OrderBuilder(sender As Object, e As EventArgs)
        ' Same pattern again; only the stored CARI_KARTI_SIRALAMA value differs between these
        ' handlers.
        ElleFen.SelectionLoader.dpb.CARI___CARI_KARTI_SECILEN_SIRALAMA = Class_Query.CARI_KARTI_SIRALAMA.OZEL_KOD_1
        CHKLst.CARI_KARTI_LISTESI(DGV_CARI, CStr(sender.Text))
        SQL_DOSYASINDAN_IHRACAT(Me)
    End Sub

    Private Sub DisposeConnection(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_KARTI_SECILEN_SIRALAMA = Class_Query.CARI_KARTI_SIRALAMA.OZEL_KOD_2
        CHKLst.CARI_KARTI_LISTESI(DGV_CARI, CStr(sender.Text))
        SQL_DOSYASINDAN_IHRACAT(Me)
    End Sub

    Private Sub EnableToolbar(sender As Object, e As EventArgs)

    End Sub

    Private Sub UnregisterMethod(sender As Object, e As EventArgs)
        ' Removes the filter on this form via filtre_iptal, passing TEXT1.
        filtre_iptal(Me, TEXT1)
    End Sub

    Private Sub ConnectGroup(sender As Object, e As EventArgs)

    End Sub

    Private Sub SplitMenu(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub RebuildMethod(sender As Object, e As EventArgs)

    End Sub

    Private Sub SplitMenu(sender As Object, e As MouseEventArgs)
        ' Where the click landed picks the secilen_mbs field passed on: tksbno outside the box,
        ' tkbno inside it. If neither case matches, nothing is selected, but the window below is
        ' still shown.
        Select Case DETAY_ACIK_PENCERE_SATIR_SECIMI_KONTROL(e)
            Case KARE_DIS_TIK
                CARI_TIKLA_ACILAN_PENCERE_DOSYASINI_SEC(secilen_mbs!tksbno)
            Case KARE_ICI_TIK
                CARI_TIKLA_ACILAN_PENCERE_DOSYASINI_SEC(secilen_mbs!tkbno)
        End Select

        ISLEM_PENCERESI_GOSTER(DOSYA_BUL(FATURA_PATH, CARI_KARTI_DOS_ADI), MDI_KONTROL())
    End Sub

    Private Sub ListPackage(sender As Object, e As EventArgs)
        ISLEM_PENCERESI_GOSTER(DOSYA_BUL(FATURA_PATH, CARI_KARTI_DOS_ADI), MDI_KONTROL())
    End Sub

    Private Sub ClearContext(sender As Object, e As MouseEventArgs)
        ' Only the right button opens ContextMenuStrip2, placed at the click point relative to
        ' DGV_CARI.
        If e.Button = Windows.Forms.MouseButtons.Right Then ContextMenuStrip2.Show(DGV_CARI, New Point(e.X, e.Y))
    End Sub

    Private Sub AllocateView(sender As Object, e As EventArgs)

    End Sub

    Private Sub SplitMenu(sender As Object, e As DataGridViewColumnEventArgs)
        ' Column width changes are handled only while CARI_ANA_GUNCELLE_IZIN is True.
        If CARI_ANA_GUNCELLE_IZIN = True Then KOLON_GENISLIGI_DUZENLE(ana_doviz_cinsi_islem_cindeksi, Me)
    End Sub

    Private Sub IncreaseSelection(sender As Object, e As EventArgs)
        ' The card type is set before the modal dialog opens, and ShowDialog blocks until
        ' FORM_GRID_DIZAYN closes.
        AKTIF_KART_TURU = TABLO_NO.CARI_FISI
        Dim dialogs As DialogResult = My.Forms.FORM_GRID_DIZAYN.ShowDialog()
    End Sub
End Class
End Namespace
