Namespace TorvoRio
Partial Public Class GIDERLER_ANA

    ''' <summary>
    ''' Each expense action of the window is offered only to a user who holds its right.
    ''' </summary>
    Private Sub MENU_YUKLE(ByVal YETKI As Class_KullaniciYetki, ByVal FORM As GIDERLER_ANA)
        FORM.BTN_EKLE.Enabled = YETKI.GIDERLER_ISLEM
        FORM.ÖdemeYapToolStripMenuItem.Enabled = YETKI.GIDERLER_ISLEM
        FORM.BTN_GOSTER.Enabled = YETKI.GIDERLER_GORME
        FORM.MenuButton_Goruntule.Enabled = YETKI.GIDERLER_GORME
        FORM.BTN_SIL.Enabled = YETKI.GIDERLER_SILME
        FORM.MenuButton_Sil.Enabled = YETKI.GIDERLER_SILME
        FORM.BTN_YAZDIR.Enabled = YETKI.GIDERLER_LISTESI_YAZDIR
        FORM.MenuButton_Yazdir.Enabled = YETKI.GIDERLER_LISTESI_YAZDIR
    End Sub

    ''' <summary>
    ''' The count of the listed payments and the totals of their amount and paid columns.
    ''' </summary>
    Private Sub TOPLAMLARI_HESAPLA(ByVal FORM As GIDERLER_ANA)
        Dim TUTAR, ODENEN As Decimal
        For Each SATIR As DataGridViewRow In FORM.DGV_GIDER.Rows
            TUTAR += SAYI(SATIR.Cells(FORM.C_Tutar.Index).Value)
            ODENEN += SAYI(SATIR.Cells(FORM.C_Odenen.Index).Value)
        Next
        FORM.LBL_HAREKETSAYISI.Text = "" & FORM.DGV_GIDER.Rows.Count
        FORM.LBL_GIDER_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(TUTAR, Class1.FORMATLAMATIPI.Para)
        FORM.LBL_HAREKET_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(ODENEN, Class1.FORMATLAMATIPI.Para)
    End Sub

    Private Function SAYI(ByVal DEGER As Object) As Decimal
        If IsDBNull(DEGER) OrElse Trim(CStr(DEGER)) = "" Then Return 0
        Return Decimal.Parse(FORMATSINIFI.SAYI_DUZELT(CStr(DEGER)), Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Opens the list-design screen on this list, then refreshes the list through YENILE.
    ''' </summary>
    Private Sub GRID_AYARLARI_AC(ByVal FORM As GIDERLER_ANA, ByVal YENILE As ToolStripItem)
        ElleFen.ConditionScope.nextVersion = ElleFen.ConditionScope.DiskTable.windowList
        My.Forms.FORM_GRID_DIZAYN.ShowDialog()
        YENILE.PerformClick()
    End Sub

    ''' <summary>
    ''' Loads the list again (Ctrl+S); closing the window passes False and loads nothing.
    ''' </summary>
    Private Sub DATARAPORYUKLE(ByVal FORM As GIDERLER_ANA, ByVal YUKLE As Boolean)
        If YUKLE Then FORM.GIDERLER_ARA()
    End Sub

    Private Sub TANIMLAR_Click(sender As Object, e As EventArgs) Handles BTN_TANIMLAR.Click, MenuButton_Tanimlar.Click
        My.Forms.GIDER_TANIMLAR.ShowDialog()
    End Sub

    Private Sub DETAYLI_ARA_Click(sender As Object, e As EventArgs) Handles Button_DetayliAra.Click, MenuButton_DetayliAra.Click
        My.Forms.GIDER_SEC.ARAMA_YERI = GIDER_SEC.ARAMA_YERLERI.GIDER_HAREKET_LISTESI
        My.Forms.GIDER_HAREKET_DETAYLI_ARA.ShowDialog()
    End Sub

    ''' <summary>
    ''' What the user did to payment ID: IPTAL keeps it in GIDER_HAREKETLERI_ARSIV with status IPTAL and
    ''' takes it out of the payments; SIL removes it from the payments and from the archive.
    ''' </summary>
    Private Sub MUDAHALE_KAYDET(ByVal ACIKLAMA As String, ByVal TIP As Class_KayitGoster.MUDAHALE_TIPI, ByVal ID As Long)
        If TIP = Class_KayitGoster.MUDAHALE_TIPI.IPTAL Then
            ElleFen.SelectionLoader.dop.KOMUT("DELETE FROM GIDER_HAREKETLERI_ARSIV WHERE ID = @P0", ID)
            ElleFen.SelectionLoader.dop.KOMUT("INSERT INTO GIDER_HAREKETLERI_ARSIV (ID, ACIKLAMA, DURUM) VALUES (@P0, @P1, 'IPTAL')", ID, ACIKLAMA)
        Else
            ElleFen.SelectionLoader.dop.KOMUT("DELETE FROM GIDER_HAREKETLERI_ARSIV WHERE ID = @P0", ID)
        End If
        ElleFen.SelectionLoader.dop.KOMUT("DELETE FROM GIDERODEMELER WHERE ID = @P0", ID)
    End Sub

End Class
End Namespace
