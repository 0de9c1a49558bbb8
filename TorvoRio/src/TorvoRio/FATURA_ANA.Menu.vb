' Event handlers for the invoice form's toolbar, context menus and grids. The sort handlers each
' store a movement sort key on Hareket_Sorgu, reload dgvsiparisler through Siparis_Listesi with
' the shared cpp helper, then resize the lists. Clearing the search resets Fatura_Sorgu's criteria
' and sort before both grids reload. The print handler reads the dataset behind cpq and sends a
' row count and three money totals to SplitMenu, together with printer settings from
' SelectionLoader.dog.
Imports ElleFen

Namespace TorvoRio
Partial Public Class FATURA_ANA
    Inherits Form

    Private nextVersion As System.ComponentModel.IContainer
    ''' <summary>
    ''' Helper instance shared by every Siparis_Listesi call and by the money formatting in the
    ''' print handler.
    ''' </summary>
    Private cpp As New Class1
    ''' <summary>
    ''' The invoice list as last loaded, which the list print reads.
    ''' </summary>
    Private ReadOnly Property cpq As System.Data.DataSet
        Get
            Return FATURA_ANA_DS
        End Get
    End Property

#Region "Toolbar"

    ''' <summary>
    ''' The seven handlers below differ only in the sort key. The key must be set before
    ''' Siparis_Listesi reloads, so the reload uses the new order, and resizing runs after it.
    ''' </summary>
    Private Sub GC_CONTEXT_SIL_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Hareket_Sorgu.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.CİNSİ
        ' The clicked item's Text is read late-bound from the Object sender and passed as the
        ' third argument.
        Siparis_Listesi(cpp, dgvsiparisler, CStr(sender.Text))
        Listeleri_Boyutlandır(Me)
    End Sub
    Private Sub GC_CONTEXT_YAZDIR_BELGE_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Hareket_Sorgu.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.MİKTARI
        Siparis_Listesi(cpp, dgvsiparisler, CStr(sender.Text))
        Listeleri_Boyutlandır(Me)
    End Sub
    Private Sub GC_CONTEXT_SATIR_SIL_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Hareket_Sorgu.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.STK_KODU
        Siparis_Listesi(cpp, dgvsiparisler, CStr(sender.Text))
        Listeleri_Boyutlandır(Me)
    End Sub
    Private Sub GC_CONTEXT_ACIKLAMA_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Hareket_Sorgu.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.BİRİMİ
        Siparis_Listesi(cpp, dgvsiparisler, CStr(sender.Text))
        Listeleri_Boyutlandır(Me)
    End Sub
    Private Sub FATURA_CONTEXT_KDV_DURUM_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Hareket_Sorgu.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.FİYATI
        Siparis_Listesi(cpp, dgvsiparisler, CStr(sender.Text))
        Listeleri_Boyutlandır(Me)
    End Sub
    Private Sub FATURA_CONTEXT_DETAYLI_ACIKLAMA_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Hareket_Sorgu.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.KDV_MIKTARI
        Siparis_Listesi(cpp, dgvsiparisler, CStr(sender.Text))
        Listeleri_Boyutlandır(Me)
    End Sub
    Private Sub FATURA_CONTEXT_KDV_DURUM_OLMADAN_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' For example, clicking FATURA_CONTEXT_KDV_DURUM_OLMADAN reloads the list sorted by
        ' K_KDV_MIKTARI.
        Hareket_Sorgu.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.K_KDV_MIKTARI
        Siparis_Listesi(cpp, dgvsiparisler, CStr(sender.Text))
        Listeleri_Boyutlandır(Me)
    End Sub

    ''' <summary>
    ''' Empties the search box, drops every stored search query and value and the list sort, then
    ''' reloads both grids unfiltered.
    ''' </summary>
    Private Sub ARAMA_TEMIZLE_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        txtArama.Text = String.Empty
        Fatura_Sorgu.FATURA_LISTESI_ARAMA___SORGU.Clear()
        Fatura_Sorgu.FATURA_LISTESI_ARAMA___DEGER.Clear()
        Fatura_Sorgu.FATURA_LISTESI_SIRALAMA = String.Empty
        ' Each grid reloads with its own label's text as the third argument.
        Siparis_Listesi(cpp, dgvsiparisler, lblSiparisler.Text)
        Siparis_Listesi(cpp, dgvhareketler, lblHareketler.Text)
    End Sub

    Private Sub ARAMA_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The box takes focus before Arama_Baslat starts the search.
        txtArama.Focus()
        Arama_Baslat(txtArama)
    End Sub

    Private Sub CariKartlar1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Menu_Ac receives the clicked item itself, not its text.
        Menu_Ac(CariKartlar1)
    End Sub
    Private Sub StokKarti1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Menu_Ac(StokKarti1)
    End Sub
    Private Sub YazilimAyarlari_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Menu_Ac(YazilimAyarlari)
    End Sub
    Private Sub AğAyarlariToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Menu_Ac(AğAyarlariToolStripMenuItem1)
    End Sub
    Private Sub PARAKASATUTARLARTOOLSTRIP_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Menu_Ac(PARAKASATUTARLARTOOLSTRIP)
    End Sub

    Private Sub dgvsatıslar_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub dgvsatıslar_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Only a right click opens the menu, placed at the cursor position relative to the grid.
        If e.Button = MouseButtons.Right Then
            contextMenuStrip1.Show(dgvsatıslar, New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub FATURA_YAZDIR_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' When Yazdirma_Izni refuses, only a warning box appears and nothing is printed.
        If Yazdirma_Izni(SelectionLoader.dof) = False Then
            MsgBox("", MsgBoxStyle.Exclamation)
        Else
            ' With no row selected, nothing is printed, although the printout reads the whole
            ' first table, not just the selected rows.
            If dgvsatıslar.SelectedRows.Count = 0 Then Exit Sub
            ' Filled in a fixed order: row count first, then three money totals.
            Dim satirlar As List(Of String) = New List(Of String)
            satirlar.Add(CStr(cpq.Tables(0).Rows.Count))
            Dim tutar As Double = 0
            ' Compute returns Object. The result goes through Double, then Decimal, for Formatla's
            ' PARA format.
            tutar = CDbl(cpq.Tables(0).Compute("", ""))
            satirlar.Add(CStr(cpp.Formatla(CDec(tutar), Class1.FORMATLAMATIPI.PARA)))
            tutar = CDbl(cpq.Tables(0).Compute("", ""))
            satirlar.Add(CStr(cpp.Formatla(CDec(tutar), Class1.FORMATLAMATIPI.PARA)))
            tutar = CDbl(cpq.Tables(0).Compute("", ""))
            satirlar.Add(CStr(cpp.Formatla(CDec(tutar), Class1.FORMATLAMATIPI.PARA)))
            ' Printer name, copy count (converted with CInt) and print preference all come from
            ' SelectionLoader.dog.
            SelectionLoader.doq.SplitMenu(cpq, "", Application.StartupPath & "", satirlar, "", SelectionLoader.dog.ISLEMLER_YAZICI, CInt(SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, Nothing)
        End If
    End Sub

    Private Sub LISTE_AKTAR_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Listeyi_Aktar(Me, dgvdetaylar)
    End Sub

    Private Sub FATURA_LISTESI_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Single and double clicks both call Durum_Yaz. Column 0 is made visible whatever the
        ' click count.
        Select Case e.Clicks
            Case 1
                Durum_Yaz("")
            Case 2
                Durum_Yaz("")
        End Select
        dgvsatıslar.Columns(0).Visible = True
    End Sub

    Private Sub AYARLAR_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The opening type must be set before ShowDialog, which opens the form modally.
        Secim_Formu.ACILIS_TURU = Secim_Formu.ACILIS_TIPI.YENI
        Secim_Formu.ShowDialog()
    End Sub

    Private Sub Grid_Stil(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs)
        ' Styles are reapplied to dgvsatıslar only while FATURA_ANA_GUNCELLE_IZIN is true.
        If FATURA_ANA_GUNCELLE_IZIN Then
            Grid_Stilleri(Grid_Duzeni, dgvsatıslar)
        End If

    End Sub
#End Region

End Class
End Namespace
