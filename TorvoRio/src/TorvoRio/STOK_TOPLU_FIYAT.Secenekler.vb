' Event handlers for STOK_TOPLU_FIYAT. Two option buttons switch TEXT_TUTAR between PARA and
' NUMERIC formatting and copy its text into LBL_ISLEMBILGI. Other handlers forward to the ANA
' form, open Bekle modally, or run TOPLU_DOVIZ_GUNCELLE for a mouse-selected item.
Namespace TorvoRio
Partial Public Class STOK_TOPLU_FIYAT

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, and Checked is never tested, so this
    ''' also runs when OPT_TUTAR is cleared.
    ''' </summary>
    Private Sub FIYAT_TUTAR_ITEM_Click(sender As Object, e As EventArgs) Handles OPT_TUTAR.CheckedChanged
        TEXT_TUTAR.FORMAT_TIP = DCF_TEXT.TIP.PARA
        LBL_ISLEMBILGI.Text = "" & TEXT_TUTAR.Text & ""
    End Sub

    Private Sub FIYAT_YUZDE_ITEM_Click(sender As Object, e As EventArgs) Handles OPT_YUZDE.CheckedChanged
        TEXT_TUTAR.FORMAT_TIP = DCF_TEXT.TIP.NUMERIC
        LBL_ISLEMBILGI.Text = "" & TEXT_TUTAR.Text & ""
    End Sub

    Private Sub UZAKTAN_DESTEK_ITEM_Click(sender As Object, e As EventArgs)
        ' PerformClick raises the ANA menu item's Click event, so that item's own handlers do the
        ' work.
        My.Forms.ANA.UZAKTANDESTEKToolStripMenuItem.PerformClick()
    End Sub

    Private Sub STOK_KARTLARI_LOAD_ITEM_Click(sender As Object, e As EventArgs)
        Dim RESULT As Windows.Forms.DialogResult
        ' Sets the shared wait-form mode, then ShowDialog blocks until Bekle closes.
        TIC_Degiskenler.bekleme_formu_modu_kayitlik = TIC_Degiskenler.BEKLEME_FORMU_MODU.KAYITLIK
        RESULT = Bekle.ShowDialog
    End Sub

    Private Sub STOK_KARTLARI_GridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)


    End Sub

    Private Sub PERSONEL_FONT_ITEM_Click(sender As Object, e As MouseEventArgs)
        ' For example, a value of 2 calls TOPLU_DOVIZ_GUNCELLE with SATIS, and any value other
        ' than 1 or 2 matches no case.
        Dim SecilenItem As Integer = TIC_Get_Mouse_Location_Value(e)
        Select Case SecilenItem
            Case 1
                TOPLU_DOVIZ_GUNCELLE(TIC_ID_DEGISKENLERI.ALIS)
            Case 2
                TOPLU_DOVIZ_GUNCELLE(TIC_ID_DEGISKENLERI.SATIS)
        End Select
        ' This runs after the Select whether or not a case matched.
        TIC_Grid_Sutun_Goster(DGV_STOK, "FIYAT", TIC_ID_DEGISKENLERI.HAYIR, E_Faturasi_Kullaniyormu)
    End Sub
End Class
End Namespace
