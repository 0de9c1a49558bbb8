Namespace TorvoRio
Partial Public Class STOK_TOPLU_FIYAT

    ''' <summary>
    ''' Saving applies the amount to the purchase prices (first box) and the sale prices (second box).
    ''' </summary>
    Private Sub Button_Kaydet_Click(sender As Object, e As EventArgs) Handles Button_Kaydet.Click
        If CheckBox1.Checked Then TOPLU_DOVIZ_GUNCELLE(TIC_ID_DEGISKENLERI.ALIS)
        If CheckBox2.Checked Then TOPLU_DOVIZ_GUNCELLE(TIC_ID_DEGISKENLERI.SATIS)
    End Sub

    ''' <summary>
    ''' Changes the purchase or sale price of every stock in the list by the amount in TEXT_TUTAR:
    ''' added as it is when OPT_TUTAR is chosen, as a percentage of the price when OPT_YUZDE is.
    ''' </summary>
    Private Sub TOPLU_DOVIZ_GUNCELLE(ByVal FIYAT As TIC_ID_DEGISKENLERI)
        If DGV_STOK.Rows.Count = 0 OrElse Trim(TEXT_TUTAR.Text) = "" Then Exit Sub
        Dim DEGER As Decimal = CDec(Val(CLS.SAYI_DUZELT(TEXT_TUTAR.Text)))
        Dim ALAN As String = If(FIYAT = TIC_ID_DEGISKENLERI.ALIS, "ALIS_FIYATI", "SATIS_FIYATI")
        Dim SQL As String = "UPDATE TIGER3STOK SET " & ALAN & " = " &
                            If(OPT_YUZDE.Checked, ALAN & " * (100 + @P0) / 100", ALAN & " + @P0") & " WHERE ID = @P1"
        ProgressBar1.Maximum = DGV_STOK.Rows.Count
        For Each SATIR As DataGridViewRow In DGV_STOK.Rows
            ElleFen.SelectionLoader.don.KOMUT(SQL, DEGER, CLng(SATIR.Cells(0).Value))
            ProgressBar1.Value = SATIR.Index + 1
        Next
        BTN_SORGULA.PerformClick()
    End Sub

    Private Function TIC_Get_Mouse_Location_Value(ByVal e As MouseEventArgs) As Integer
        Return If(e.Button = MouseButtons.Right, TIC_ID_DEGISKENLERI.SATIS, TIC_ID_DEGISKENLERI.ALIS)
    End Function

    ''' <summary>
    ''' Shows or hides a list column; a column the list does not have is left alone.
    ''' </summary>
    Private Sub TIC_Grid_Sutun_Goster(ByVal GRID As DataGridView, ByVal SUTUN As String, ByVal GOSTER As TIC_ID_DEGISKENLERI, ByVal E_FATURA As Boolean)
        If GRID.Columns.Contains(SUTUN) Then GRID.Columns(SUTUN).Visible = GOSTER <> TIC_ID_DEGISKENLERI.HAYIR OrElse E_FATURA
    End Sub

End Class
End Namespace
