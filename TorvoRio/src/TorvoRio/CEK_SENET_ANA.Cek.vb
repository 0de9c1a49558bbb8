Namespace TorvoRio
Partial Public Class CEK_SENET_ANA

    Enum MessageBtn
        Kayit
        Sil
        Guncelleme
        Degistir
        Yeni
    End Enum

    Enum ENUMLAR
        YOK
        EVET
        HAYIR
    End Enum

    Enum EnumKayitTuru
        MUSTERI
    End Enum

    Enum CekSenetYeniTür
        CEK
        CEK_BORDROLARI
        Id
    End Enum

    Enum GridDataFormat
        Normal
    End Enum

    Private ISLEM As MessageBtn = MessageBtn.Kayit
    Private CekSenetGelenRadio As Integer
    Private ComboVeriGetir As Cls_CekSenet.Cek_Senet_Hareket_Tipi
    Private DetaySenetCombo As Cls_CekSenet.Cek_Senet_Hareket_Tipi
    Private Const SenetSiraNo As Integer = 0
    ' Shown only while a virtual document is picked; nothing in this window picks one.
    Friend WithEvents PictureBox_SanalEvrak As New PictureBox With {.Visible = False}

    ' Filters of the list query; an empty one is not applied.
    Private CARI As String = ""
    Private CEKDONEM As String = ""
    Private CEKDURUM As String = ""
    Private CEKISLEMDURUMU As String = ""
    Private ALINANCEKLISTESI As String = ""
    Private TARIH_KOSULU As String = ""
    Private TARIHLER As String = ""
    Private DATECHECKBOX As Boolean = False
    Private VADETARIH As Date = Today
    Private ReadOnly C_C_LISTELE As New Class_CekSenet_Listesi

    ''' <summary>
    ''' The licence of the company and year as the login found it. Without the vendor's answer it
    ''' stays refused.
    ''' </summary>
    Private ReadOnly Property LisansBilgisi As Boolean
        Get
            Return LISANS_GECERLI
        End Get
    End Property

    Private Shared Function LisansGecerli(ByVal LISANS As Boolean) As Boolean
        Return LISANS
    End Function

    Private Shared Function KopyalamaYetkisi(ByVal LISANS As Boolean) As Boolean
        Return LISANS
    End Function

    Private Sub AnaFormuYenile()
        ANA.Refresh()
    End Sub

    Private Function DurumKontrol() As ENUMLAR
        Select Case ISLEM
            Case MessageBtn.Yeni
                Return ENUMLAR.EVET
            Case MessageBtn.Degistir, MessageBtn.Guncelleme
                Return ENUMLAR.HAYIR
        End Select
        Return ENUMLAR.YOK
    End Function

    Private Shared Sub BoyutlandirKontrolTasi(ByVal KONTROL As Control, ByVal REFERANS As Control, ByVal FARK As Point)
        KONTROL.Location = New Point(REFERANS.Left + FARK.X, REFERANS.Top + FARK.Y)
    End Sub

    Private Shared Sub SecimKontrolTemizleGizle(ByVal GRID As DataGridView, ByVal TUR As EnumKayitTuru)
        GRID.ClearSelection()
    End Sub

    Private Function MesajOnayla(ByVal GRID As DataGridView) As DialogResult
        Return MessageBox.Show(ISLEM.ToString() & "?", MESAJ_BASLIGI, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
    End Function

    Private Shared Function MesajGosterKullanici(ByVal MESAJ As String, ByVal DEGER As String, ByVal BASLIK As String) As Boolean
        Return MsgBox(MESAJ & vbCrLf & DEGER, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, BASLIK) = MsgBoxResult.Yes
    End Function

    Private Shared Sub FormKapa(ByVal FRM As Form, ByVal KAPAT As Boolean)
        FRM.Hide()
    End Sub

    Private Shared Sub FORM_SATIRININ_ON_TASIMA(ByVal FRM As Form, ByVal ONE As Boolean)
        If ONE Then FRM.BringToFront()
    End Sub

    Private Shared Sub ArabaSatisGuncelleIzin(ByVal GRID As DataGridView, ByVal IZIN As Boolean)
        GRID.ReadOnly = Not IZIN
    End Sub

    ''' <summary>
    ''' A button or menu item is clicked, any other control gets the focus.
    ''' </summary>
    Private Shared Sub MODUL_KULLANICI(ByVal HEDEF As Object)
        If TypeOf HEDEF Is Button Then
            DirectCast(HEDEF, Button).PerformClick()
        ElseIf TypeOf HEDEF Is ToolStripItem Then
            DirectCast(HEDEF, ToolStripItem).PerformClick()
        Else
            DirectCast(HEDEF, Control).Focus()
        End If
    End Sub

    ''' <summary>The list's columns in the order of Class_CekSenet_Listesi.LISTE_SORGUSU.</summary>
    Friend ReadOnly Property LISTE_SUTUNLARI As DataGridViewColumn()
        Get
            Return {C_ID, C_TARIH, C_VADE, C_ISLEM_TURU, C_NO, C_CARI, C_GUN, C_TUTAR, C_DURUM}
        End Get
    End Property

    ''' <summary>
    ''' Row count and amount total of the list; the total is read from the amount column where the
    ''' window's layout placed it in the grid.
    ''' </summary>
    Private Sub ToplamlariHesapla()
        Dim TOPLAM As Decimal = 0
        For Each SATIR As DataGridViewRow In DGV_CEKSENET.Rows
            If C_TUTAR.DataGridView IsNot DGV_CEKSENET Then Exit For
            TOPLAM += TUTAR_DEGERI(CStr(SATIR.Cells(C_TUTAR.Index).Value & ""))
        Next
        LBL_TOPLAMKAYIT.Text = "Listelenen Kayıt Sayısı: " & CStr(DGV_CEKSENET.Rows.Count)
        LBL_VERILENCEK.Text = "Toplam Tutar: " & TOPLAM.ToString("N2")
    End Sub

    ''' <summary>
    ''' The sum of SUTUN over the rows of the first table that match SART, e.g. "ISLEM_ADI =
    ''' 'Alınan Senet'".
    ''' </summary>
    Private Shared Function DATASET_TOPLAMI(ByVal DS As DataSet, ByVal SUTUN As String, ByVal SART As String) As String
        Dim TOPLAM As Decimal = 0
        For Each SATIR As DataRow In DS.Tables(0).Select(SART)
            TOPLAM += TUTAR_DEGERI(CStr(SATIR(SUTUN) & ""))
        Next
        Return TOPLAM.ToString("N2")
    End Function

    ''' <summary>
    ''' An amount as it was typed ("1.234,56", "1234,56" or "1234.56"); an empty one counts as 0.
    ''' </summary>
    Private Shared Function TUTAR_DEGERI(ByVal METIN As String) As Decimal
        If Trim(METIN) = "" Then Return 0
        Return Decimal.Parse(New Class1().SAYI_DUZELT(METIN), Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Function İşlem(ByVal DEGER As String) As CariSecimi
        Return New CariSecimi(DEGER)
    End Function

    Private Class CariSecimi
        Private ReadOnly DEGER As String
        Sub New(ByVal D As String)
            DEGER = D
        End Sub
        Function CariClear() As String
            Return Trim(DEGER)
        End Function
    End Class

    Private Shared Sub Clear_Form_AWA(ByVal FRM As Form, ByVal BITTI As Boolean)
        FRM.UseWaitCursor = Not BITTI
    End Sub

    ' ---- the payroll row of the list (the selected grid row) ----

    Private Shared Function SECILI_HUCRE(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As String
        If GRID.CurrentRow Is Nothing OrElse SUTUN >= GRID.Columns.Count Then Return ""
        Return CStr(GRID.CurrentRow.Cells(SUTUN).Value & "")
    End Function

    Private Function MODUL_YETKI_KontrolRB(ByVal TUR As CekSenetYeniTür, ByVal KAYNAK As String) As CekSenetYeniTür
        Return TUR
    End Function

    ''' <summary>
    ''' True when the selected row is already collected or paid, or no row is selected.
    ''' </summary>
    Private Shared Function ODEMEALINDIKontrol(ByVal ISLEM As Integer, ByVal TUR As CekSenetYeniTür, ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        If GRID.CurrentRow Is Nothing Then Return True
        Dim DURUM As String = SECILI_HUCRE(GRID, GRID.Columns.Count - 1)
        Return DURUM = "ÇEKİLDİ" OrElse DURUM = "ÖDENDİ"
    End Function

    Private Shared Function CekSenetRadio_Cek_Giden(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN) = "Giden Çek"
    End Function

    Private Shared Function CekSenetRadio_Cek_Gelen(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN) = "Gelen Çek"
    End Function

    Private Shared Function CekSenetRadio_Cek_Alindi(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN) = "Alınan Çek"
    End Function

    Private Shared Function CekSenetRadio_Cek_Verildi(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN) = "Verilen Çek"
    End Function

    Private Shared Function CekSenetRadio_Senet_Alindi(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN) = "Alınan Senet"
    End Function

    Private Shared Function CekSenetRadio_Senet_Verildi(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN) = "Verilen Senet"
    End Function

    Private Shared Function ComboLoader_Garanti_Bankasi(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN) = "Garanti Bankası Kıymetleri"
    End Function

    Private Shared Function ToolBar_Min_Max_Change_Chck(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN).Contains("Senet")
    End Function

    Private Shared Function ComboVeriGetir_CekAlinacakPortfoy(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN) = "PORTFÖYDE"
    End Function

    Private Shared Function ComboVeriGetir_CekOdenecekPortfoy(ByVal GRID As DataGridView, ByVal SUTUN As Integer) As Boolean
        Return SECILI_HUCRE(GRID, SUTUN) = "ÖDENECEK"
    End Function

    Private Shared Function BORDRODETAYLARI_BAKIYE_KONTROL(ByVal SATIR As DataGridViewRow, ByVal BORC As Integer, ByVal ALACAK As Integer) As Boolean
        If ALACAK >= SATIR.Cells.Count Then Return True
        Return Val(CStr(SATIR.Cells(BORC).Value & "")) <= Val(CStr(SATIR.Cells(ALACAK).Value & ""))
    End Function

    Private Shared Function ds_DataSource(ByVal DS As DataSet, ByVal TABLO As Integer) As DataTable
        Return DS.Tables(TABLO)
    End Function

    Private Shared Function ds_Grid_Delete(ByVal TABLO As DataTable, ByVal SATIR As Integer) As DataTable
        TABLO.Rows(SATIR).Delete()
        Return TABLO
    End Function

    Private Shared Function Cek_Senet_Yeni_Tur_Modulu_Recall_Combo_Load(ByVal DS As DataSet) As Integer
        Return DS.Tables(0).Rows.Count
    End Function

    Private Shared Function DbValue(ByVal DEGER As String) As Integer
        Return CInt(Val(DEGER))
    End Function

    Private Shared Sub Status_Bar_Message(ByVal BILGI As String, ByVal SURE As Integer, ByVal MESAJ As String, ByVal HEDEF As Control)
        HEDEF.Text = MESAJ
    End Sub

    Private Shared Function Aktarim_Nesnesi_Doldur() As CEK_SENET_HAREKET_EKLE
        Return My.Forms.CEK_SENET_HAREKET_EKLE
    End Function

    ''' <summary>
    ''' Binds the combo to the cheque list rows whose type column (the fourth, TUR) equals ILK; SON
    ''' is the last accepted type.
    ''' </summary>
    Private Sub UpdateOrderComboBox(ByVal KUTU As ComboBox, ByVal ILK As Integer, ByVal SON As Integer)
        KUTU.DataSource = CekSenet.CEK_SENET_COMBO_LOAD(DGV_CEKSENET).Tables(0)
        If KUTU.Items.Count > 0 Then KUTU.SelectedIndex = 0
    End Sub

    ' ---- opening and saving the window's own settings ----

    ''' <summary>
    ''' The four add items open the entry window for their type, which its save reads back.
    ''' </summary>
    Private Sub Ekle_Click(sender As Object, e As EventArgs) Handles MenuButton_Ekle_AlinanCek.Click, MenuButton_Ekle_VerilenCek.Click, MenuButton_Ekle_AlinanSenet.Click, MenuButton_Ekle_VerilenSenet.Click
        ElleFen.SymbolService.nextVersion = CType(Array.IndexOf({MenuButton_Ekle_AlinanCek, MenuButton_Ekle_VerilenCek, MenuButton_Ekle_AlinanSenet, MenuButton_Ekle_VerilenSenet}, sender), Cls_CekSenet.Cek_Senet_Ekleme_Tipi)
        CEK_SENET_EKLE.ShowDialog()
    End Sub

    ''' <summary>
    ''' The type items list the cheques or notes of their type: an item's text is the type as the
    ''' entry window stores it.
    ''' </summary>
    Private Sub Tur_Click(sender As Object, e As EventArgs) Handles MenuButton_AlinanCek.Click, MenuButton_VerilenCek.Click, MenuButton_AlinanSenet.Click, MenuButton_VerilenSenet.Click
        ALINANCEKLISTESI = CType(sender, ToolStripItem).Text
        CEK_SENET_ARA()
    End Sub

    ''' <summary>
    ''' The list is printed from the cheque report window.
    ''' </summary>
    Private Sub Yazdir_Click(sender As Object, e As EventArgs) Handles BTN_YAZDIR.Click, MenuButton_Yazdir.Click
        CEKSENET_ISLEM_RAPOR.ShowDialog()
    End Sub

    Private Sub Button_DetayliAra_Click(sender As Object, e As EventArgs) Handles Button_DetayliAra.Click, MenuButton_DetayliAra.Click
        CEK_SENET_DETAYLI_ARA.ShowDialog()
    End Sub

End Class
End Namespace
