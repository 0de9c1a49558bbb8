Namespace TorvoRio
Partial Public Class STOK_EKLE

    Friend WithEvents ARAGRUP_LISTESI2 As DC_COMBO
    Friend WithEvents Button_Sil As Button

    ''' <summary>
    ''' The plain view of the new stock card: the card's fields on the first tab, each under a caption
    ''' taken from its name, and the command buttons below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Text_Kodu = New DC_TEXT With {.Name = "Text_Kodu"}
        Me.Text_Barkodu = New DC_TEXT With {.Name = "Text_Barkodu"}
        Me.Text_StokAdi = New DC_TEXT With {.Name = "Text_StokAdi"}
        Me.Combo_Tur = New DC_COMBO With {.Name = "Combo_Tur"}
        Me.Combo_Grup = New DC_COMBO With {.Name = "Combo_Grup"}
        Me.Combo_Ara_Grup = New DC_COMBO With {.Name = "Combo_Ara_Grup"}
        Me.ARAGRUP_LISTESI2 = New DC_COMBO With {.Name = "ARAGRUP_LISTESI2"}
        Me.Combo_AltGrup = New DC_COMBO With {.Name = "Combo_AltGrup"}
        Me.Combo_Birim = New DC_COMBO With {.Name = "Combo_Birim"}
        Me.Combo_AltBirim = New DC_COMBO With {.Name = "Combo_AltBirim"}
        Me.Text_BirimCarpan = New DC_TEXT With {.Name = "Text_BirimCarpan"}
        Me.Text_Miktar = New DCF_TEXT With {.Name = "Text_Miktar"}
        Me.Text_KritikMiktar = New DCF_TEXT With {.Name = "Text_KritikMiktar"}
        Me.Text_Uretici = New DC_TEXT With {.Name = "Text_Uretici"}
        Me.Combo_Garanti = New DC_COMBO With {.Name = "Combo_Garanti"}
        Me.Text_Kdv = New DC_TEXT With {.Name = "Text_Kdv"}
        Me.Combo_AlisKdv = New DC_COMBO With {.Name = "Combo_AlisKdv"}
        Me.Combo_SatisKdv = New DC_COMBO With {.Name = "Combo_SatisKdv"}
        Me.Text_AlisFiyati = New DCF_TEXT With {.Name = "Text_AlisFiyati"}
        Me.Text_AlisFiyati2 = New DCF_TEXT With {.Name = "Text_AlisFiyati2"}
        Me.Text_SatisFiyati = New DCF_TEXT With {.Name = "Text_SatisFiyati"}
        Me.Text_SatisFiyati2 = New DCF_TEXT With {.Name = "Text_SatisFiyati2"}
        Me.Option_Aktif = New RadioButton With {.Name = "Option_Aktif", .Text = "Aktif", .Checked = True}
        Me.Option_Pasif = New RadioButton With {.Name = "Option_Pasif", .Text = "Pasif"}
        Me.Text_Stok_Aciklama = New DC_TEXT With {.Name = "Text_Stok_Aciklama"}
        Me.Text_Stok_Ozellik = New DC_TEXT With {.Name = "Text_Stok_Ozellik"}
        Me.Picture_StokResim = New PictureBox With {.Name = "Picture_StokResim", .Height = 90, .SizeMode = PictureBoxSizeMode.Zoom}
        Me.OpenFileDialog1 = New OpenFileDialog With {.Filter = "Resim|*.jpg;*.jpeg;*.png;*.bmp;*.gif"}
        Me.LABEL_FORMBILGI = New Label With {.Name = "LABEL_FORMBILGI", .Dock = DockStyle.Top}
        Me.LABEL_ISLEMBILGI = New Label With {.Name = "LABEL_ISLEMBILGI", .Dock = DockStyle.Top}
        Me.ButtonBarkodUret = New Button With {.Name = "ButtonBarkodUret", .Text = "BarkodUret"}
        Me.Button_ResimSec = New Button With {.Name = "Button_ResimSec", .Text = "ResimSec"}
        Me.Button_Sil = New Button With {.Name = "Button_Sil", .Text = "Sil"}
        Me.Button_Kaydet = New Button With {.Name = "Button_Kaydet", .Text = "Kaydet"}
        Me.Button_Vazgec = New Button With {.Name = "Button_Vazgec", .Text = "Vazgec"}
        Me.ToolStripMenuItem1 = New ToolStripMenuItem("EAN-8")
        Me.ToolStripMenuItem2 = New ToolStripMenuItem("EAN-13")
        Me.ToolStripMenuItem3 = New ToolStripMenuItem("Terazi")
        Me.ContextMenuStrip2 = New ContextMenuStrip(Me.components)
        Me.ContextMenuStrip2.Items.AddRange(New ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.TabControl1 = New TabControl With {.Name = "TabControl1", .Dock = DockStyle.Fill}
        Me.TabPage1 = New TabPage("TabPage1") With {.Name = "TabPage1"}
        Me.TabControl1.TabPages.Add(Me.TabPage1)

        Dim alanlar As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .AutoScroll = True}
        For Each alan As Control In New Control() {Text_Kodu, Text_Barkodu, Text_StokAdi, Combo_Tur, Combo_Grup, Combo_Ara_Grup,
                                                    ARAGRUP_LISTESI2, Combo_AltGrup, Combo_Birim, Combo_AltBirim, Text_BirimCarpan,
                                                    Text_Miktar, Text_KritikMiktar, Text_Uretici, Combo_Garanti, Text_Kdv, Combo_AlisKdv,
                                                    Combo_SatisKdv, Text_AlisFiyati, Text_AlisFiyati2, Text_SatisFiyati, Text_SatisFiyati2,
                                                    Option_Aktif, Option_Pasif, Text_Stok_Aciklama, Text_Stok_Ozellik, Picture_StokResim}
            alanlar.Controls.Add(New Label With {.Text = alan.Name.Substring(alan.Name.IndexOf("_"c) + 1), .AutoSize = True})
            alan.Width = 250
            alanlar.Controls.Add(alan)
        Next
        Me.TabPage1.Controls.Add(alanlar)
        Dim butonlar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 35}
        butonlar.Controls.AddRange(New Control() {ButtonBarkodUret, Button_ResimSec, Button_Sil, Button_Kaydet, Button_Vazgec})

        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(butonlar)
        Me.Controls.Add(Me.LABEL_ISLEMBILGI)
        Me.Controls.Add(Me.LABEL_FORMBILGI)
        Me.ClientSize = New Size(420, 680)
        Me.KeyPreview = True
        Me.Name = "STOK_EKLE"
        Me.Text = "STOK_EKLE"
    End Sub

    ''' <summary>
    ''' Saves the card on the form as a new TIGER3STOK row through Class_SQL_Stok.STOK_KARTI_EKLE, with its
    ''' description and features as the card's extra information. A card needs a code and a name. When
    ''' TEMIZLE is set (F5) the form is cleared for the next card.
    ''' </summary>
    Private Sub KAYIT_YAP(ByVal FORM As Form, ByVal PANEL As Control, ByVal KAYDET As Boolean, ByVal TEMIZLE As Boolean, ByVal SECENEK3 As Boolean, ByVal SECENEK4 As Boolean)
        If Not KAYDET Then Exit Sub
        If Trim(Text_Kodu.Text) = "" Then Text_Kodu.Focus() : Exit Sub
        If Trim(Text_StokAdi.Text) = "" Then Text_StokAdi.Focus() : Exit Sub

        Dim SQL As Class_SQL_Stok = ElleFen.SelectionLoader.don
        SQL.STOK_KARTI_EKLE(Trim(Text_Kodu.Text), Trim(Text_Barkodu.Text), Text_StokAdi.Text, Combo_Tur.Text, Combo_Grup.Text, Combo_AltGrup.Text,
                            Combo_Birim.Text, Combo_AltBirim.Text, SAYI(Text_BirimCarpan.Text), SAYI(Text_Miktar.Text), SAYI(Text_KritikMiktar.Text),
                            Text_Uretici.Text, Combo_Garanti.Text, "", CInt(Val(Text_Kdv.Text)), Combo_AlisKdv.Text, Combo_SatisKdv.Text,
                            SAYI(Text_AlisFiyati.Text), SAYI(Text_AlisFiyati2.Text), "0", "0", "0",
                            SAYI(Text_SatisFiyati.Text), SAYI(Text_SatisFiyati2.Text), "0", "0", "0",
                            Option_Aktif.Checked, "", Combo_Ara_Grup.Text)
        Dim STOK_ID As Long = SQL.STOK_ID_SON_KAYIT_AL
        Dim RESIM As String = If(Picture_StokResim.Image Is Nothing, "", Bilgi.STOK_RESIM_EKBILGI_OLUSTUR(STOK_ID, Text_StokAdi.Text, Picture_StokResim.Image))
        SQL.STOK_KARTI_EK_BILGI_EKLE(STOK_ID, Text_Stok_Aciklama.Text, Text_Stok_Ozellik.Text, RESIM)

        If TEMIZLE Then FORMU_TEMIZLE(FORM)
    End Sub

    Private Sub Button_Kaydet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Kaydet.Click
        Call KAYIT_YAP(Me, Me.TabPage1, True, False, False, False)
    End Sub

    Private Sub Button_ResimSec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_ResimSec.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then Picture_StokResim.Image = Bilgi.STOK_RESIM_AC(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' The barcode menu, as on the card view: EAN-8 and EAN-13 with the prefixes of the settings, and the scale barcode.
    ''' </summary>
    Private Sub BARKOD_URET(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click, ToolStripMenuItem2.Click, ToolStripMenuItem3.Click
        If sender Is ToolStripMenuItem1 Then FR_Nesne.EAN8_URET(Text_Barkodu, ElleFen.SelectionLoader.dog.STOK_EAN8_ILK3_HANE)
        If sender Is ToolStripMenuItem2 Then FR_Nesne.EAN13_URET(Text_Barkodu, ElleFen.SelectionLoader.dog.STOK_EAN13_ILK3_HANE, ElleFen.SelectionLoader.dog.STOK_EAN13_FIRMA_KODU)
        If sender Is ToolStripMenuItem3 Then FR_Nesne.EAN13_TERAZI_URET(Text_Barkodu)
    End Sub

    Private Shared Function SAYI(ByVal METIN As String) As String
        Return If(Trim(METIN) = "", "0", METIN)
    End Function

End Class
End Namespace
