' A year-end carry-over form that moves records from the previous working year into the active
' one. The load routine runs a query built from CALISMA_YILI. If that query returns rows, it shows
' the recorded date and disables the form; otherwise it fills the source and target year labels.
' The checkbox handlers copy each option into a field on FAL and re-enable BTN_DEVRET. DevirBaslat
' asks for confirmation, calls FAL.KONTROL_ET and then Class_Firma.YIL_DEVRI, and both calls read
' their years from the two labels that the load routine fills.
Namespace TorvoRio
Partial Public Class YILSONU_DEVIR
    Inherits System.Windows.Forms.Form

    Friend WithEvents BG_DEVIR As System.ComponentModel.BackgroundWorker

    Private Sub YILSONU_DEVIR_Load(sender As Object, e As EventArgs)
        CheckForIllegalCrossThreadCalls = False
        DGV_STOK_YENI.Columns("").Visible = False
        Dim DS As DataSet = New DataSet
        DS = ElleFen.Baglanti.SorguDataSet("" & CALISMA_YILI & "")
        ' Any returned row means a carry-over is already on record. The first row's value goes
        ' through CStr and then CDate, so a null or non-date value throws here.
        If DS.Tables(0).Rows.Count > 0 Then
            Dim DevirTarihi As String = CStr(DS.Tables(0).Rows(0)(""))
            Dim Tarih As DateTime = CDate(DevirTarihi)
            Dim Sonuc As MsgBoxResult = MsgBox("" & Format(Tarih, "") & "", MsgBoxStyle.Information, DEFAULT_BASLIK)
            ' Disabling the whole form blocks every control, including BTN_DEVRET, so no
            ' carry-over can be started from this window.
            Me.Enabled = False
        Else
            ElleFen.Baglanti.SorguCalistir("")
            ' These two labels are the only place the source and target years are kept.
            ' DevirBaslat and DevirTemizle read them back as text.
            LBL_AKTIF_YIL.Text = CALISMA_YILI
            Try
                ' The source year is the active year minus one, so an active year text of "11"
                ' gives "10". If CALISMA_YILI is not numeric, CDbl throws and ONCEKI_YIL is used
                ' instead.
                Label_DevredilecekYili.Text = CStr(CDbl(CALISMA_YILI) - 1)
            Catch ex As Exception
                Label_DevredilecekYili.Text = ONCEKI_YIL
            End Try
            ' This shows the system clock year, which can differ from CALISMA_YILI.
            LBL_YIL.Text = CStr(Now.Year)
        End If
    End Sub

    Private Sub Engelle_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' Every typed character is discarded, so the keyboard cannot change the text of any
        ' control using this handler.
        e.Handled = True
    End Sub

    Private Sub BosOlay(sender As Object, e As EventArgs)
    End Sub

    Private Sub DevirBaslat(sender As Object, e As EventArgs)
        If DEMO_SURUM = True Then
            DEMO_UYARISI()
        Else
            If MsgBox("", MsgBoxStyle.YesNo, DEFAULT_BASLIK) = MsgBoxResult.No Then Exit Sub
            BTN_DEVRET.Enabled = False
            ' The lock is held only around FAL.KONTROL_ET. Both the lock and BTN_DEVRET are
            ' released before YIL_DEVRI runs.
            ElleFen.SelectionLoader.FormKilitle(Me, True)
            FAL.KONTROL_ET(Label_DevredilecekYili.Text, LBL_AKTIF_YIL.Text)
            Me.Cursor = Cursors.WaitCursor
            BTN_DEVRET.Enabled = True
            Dim Firma As Class_Firma = New Class_Firma
            ElleFen.SelectionLoader.FormKilitle(Me, False)
            ' Only a return value of exactly 1 counts as success. Any other value shows the
            ' critical message and disables the form, as in the load path.
            If Firma.YIL_DEVRI(FIRMA_ID, Label_DevredilecekYili.Text, LBL_AKTIF_YIL.Text) = 1 Then
                Dim Sonuc As MsgBoxResult = MsgBox("", MsgBoxStyle.Information, DEFAULT_BASLIK)
            Else
                Dim Sonuc As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical, DEFAULT_BASLIK)
                Me.Enabled = False
            End If
        End If
    End Sub

    Private Sub BG_DEVIR_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BG_DEVIR.DoWork

    End Sub

    Private Sub BG_DEVIR_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BG_DEVIR.RunWorkerCompleted
        ' The status text is cleared whenever the worker finishes, whether it failed or succeeded.
        LBL_DURUM.Text = ""
    End Sub

    Private Sub DevritekileniIptalEt(sender As Object, e As EventArgs)
        Dim MSG As MsgBoxResult = MsgBox("Devri Yapılanları İptal Et ?", MsgBoxStyle.YesNo, DEFAULT_BASLIK)
    End Sub

    Private Sub TUM_STOKARI_AKTAR(sender As Object, e As EventArgs)
        ' Like the option handlers below, this writes the checkbox state straight to FAL and
        ' re-enables BTN_DEVRET, so any option change allows another run.
        FAL.STOK___KALAN_MIKTARLARI_AKTAR = CHK_STOK_KALAN_MIKTARLARI_AKTAR.Checked
        BTN_DEVRET.Enabled = True
    End Sub

    Private Sub STOK___TUMKARTLARI_AKTAR(sender As Object, e As EventArgs)
        FAL.STOK___TUMKARTLARI_AKTAR = CHK_TUMSTOKLAR.Checked
        BTN_DEVRET.Enabled = True
        If CHK_TUMSTOKLAR.Checked Then
            ' Choosing all stock cards disables per-card selection. This handler only disables the
            ' group and never enables it.
            GRP_STOKKARTLARI.Enabled = False
        End If
    End Sub

    Private Sub STOK___PASIF_OLANLAR_SIL(sender As Object, e As EventArgs)
        FAL.STOK___PASIF_OLANLAR_SIL = CHK_STOK_PASIF_OLANLAR_SIL.Checked
        BTN_DEVRET.Enabled = True
    End Sub

    Private Sub STOK___MIKTAR_SIFIR_OLAN_SIL(sender As Object, e As EventArgs)
        FAL.STOK___MIKTAR_SIFIR_OLAN_SIL = CHK_STOK_MIKTAR_SIFIR_OLAN_SIL.Checked
        BTN_DEVRET.Enabled = True
    End Sub

    Private Sub STOK___TUM_KARTLARI_SIL(sender As Object, e As EventArgs)
        FAL.STOK___TUM_KARTLARI_SIL = CHK_STOK_TUM_KARTLARI_SIL.Checked
        BTN_DEVRET.Enabled = True
        ' Deleting every stock card overrides the narrower stock options, so those boxes are
        ' unchecked and the card group is disabled.
        If CHK_STOK_TUM_KARTLARI_SIL.Checked Then
            CHK_STOK_PASIF_OLANLAR_SIL.Checked = False
            CHK_STOK_MIKTAR_SIFIR_OLAN_SIL.Checked = False
            CHK_STOK_KALAN_MIKTARLARI_AKTAR.Checked = False
            GRP_STOKKARTLARI.Enabled = False
        End If
    End Sub

    Private Sub DevirTemizle(sender As Object, e As EventArgs)
        ' Cleanup receives the same source and target year text as the carry-over in DevirBaslat.
        Dim Sonuc As Boolean = FAL.DEVRI_TEMIZLE(Label_DevredilecekYili.Text, LBL_AKTIF_YIL.Text)
        BTN_DEVRET.Enabled = True
    End Sub

    Private Sub CARI___TUMKARTLARI_AKTAR(sender As Object, e As EventArgs)
        FAL.CARI___TUMKARTLARI_AKTAR = CHK_TUMCARI_HESAPLAR.Checked
        BTN_DEVRET.Enabled = True
        ' This mirrors the stock handler: choosing all account cards disables per-card selection
        ' in GRP_CARIKARTLARI.
        If CHK_TUMCARI_HESAPLAR.Checked Then
            GRP_CARIKARTLARI.Enabled = False
        End If
    End Sub

    Private Sub CARI___PASIF_OLANLAR_SIL(sender As Object, e As EventArgs)
        FAL.CARI___PASIF_OLANLAR_SIL = CHK_PASIF_OLANLAR_SIL.Checked
        BTN_DEVRET.Enabled = True
    End Sub

    Private Sub CARI___BAKIYESI_OLMAYANLARI_SIL(sender As Object, e As EventArgs)
        FAL.CARI___BAKIYESI_OLMAYANLARI_SIL = CHK_BAKIYE_SIF_OLANLAR_SIL.Checked
        BTN_DEVRET.Enabled = True
    End Sub

    Private Sub CARI___BORC_ALACAK_TUTARLARI_AKTAR(sender As Object, e As EventArgs)
        FAL.CARI___BORC_ALACAK_TUTARLARI_AKTAR = Chk_BAKIYE_BORC_ALACAK.Checked
        BTN_DEVRET.Enabled = True
    End Sub

End Class
End Namespace
