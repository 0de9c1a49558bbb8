Namespace TorvoRio
Partial Public Class STOK_GOSTER

    ' Fields that the card loader (Cls_Stok.STOK_KART_BILGILERI_GOSTER) fills and the designer pieces do not declare.
    Friend WithEvents cmb_Depo, cmb_Durum As ComboBox
    Friend WithEvents txt_OzelKod, txt_RafNo, txt_ResimAdi, txt_ResimAciklama As TextBox
    Friend WithEvents lbl_Barkod, lbl_AlisAdedi, lbl_SatisAdedi As Label

    ''' <summary>
    ''' The name, code and first sale price as the card was loaded, before any edit.
    ''' </summary>
    Public ESKI_STOK_ADI, ESKI_STOK_KODU, ESKI_SATIS_FIYATI As String

    ''' <summary>
    ''' The plain view of the stock card: the fields that the card's code reads and writes, each on a row
    ''' under a caption taken from its name, and the command buttons below them.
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
        Me.Combo_AltGrup = New DC_COMBO With {.Name = "Combo_AltGrup"}
        Me.Combo_Birim = New DC_COMBO With {.Name = "Combo_Birim"}
        Me.Combo_AltBirim = New DC_COMBO With {.Name = "Combo_AltBirim"}
        Me.Text_BirimCarpan = New DC_TEXT With {.Name = "Text_BirimCarpan"}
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
        Me.Text_Stok_Aciklama = New DC_TEXT With {.Name = "Text_Stok_Aciklama"}
        Me.Text_Stok_Ozellik = New DC_TEXT With {.Name = "Text_Stok_Ozellik"}
        Me.Option_Aktif = New RadioButton With {.Name = "Option_Aktif", .Text = "Aktif", .Checked = True}
        Me.Option_Pasif = New RadioButton With {.Name = "Option_Pasif", .Text = "Pasif"}
        Me.RadioButton3 = New RadioButton With {.Name = "RadioButton3", .Text = "RadioButton3"}
        Me.Picture_StokResim = New PictureBox With {.Name = "Picture_StokResim", .Size = New Size(120, 90), .SizeMode = PictureBoxSizeMode.Zoom}
        Me.Button_KodUret = New Button With {.Name = "Button_KodUret", .Text = "KodUret"}
        Me.ButtonBarkodUret = New Button With {.Name = "ButtonBarkodUret", .Text = "BarkodUret"}
        Me.Button_Onceki = New Button With {.Name = "Button_Onceki", .Text = "Onceki"}
        Me.Button_Sonraki = New Button With {.Name = "Button_Sonraki", .Text = "Sonraki"}
        Me.Button_Kaydet = New Button With {.Name = "Button_Kaydet", .Text = "Kaydet"}
        Me.Button_Vazgec = New Button With {.Name = "Button_Vazgec", .Text = "Vazgec"}
        Me.ToolStripMenuItem1 = New ToolStripMenuItem("ToolStripMenuItem1")
        Me.ToolStripMenuItem2 = New ToolStripMenuItem("ToolStripMenuItem2")
        Me.ToolStripMenuItem3 = New ToolStripMenuItem("ToolStripMenuItem3")
        Me.ContextMenuStrip2 = New ContextMenuStrip(Me.components)
        Me.ContextMenuStrip2.Items.AddRange(New ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})

        Dim alanlar As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .AutoScroll = True}
        For Each alan As Control In New Control() {Text_Kodu, Text_Barkodu, Text_StokAdi, Combo_Tur, Combo_Grup, Combo_Ara_Grup,
                                                    Combo_AltGrup, Combo_Birim, Combo_AltBirim, Text_BirimCarpan, Text_KritikMiktar,
                                                    Text_Uretici, Combo_Garanti, Text_Kdv, Combo_AlisKdv, Combo_SatisKdv, Text_AlisFiyati,
                                                    Text_AlisFiyati2, Text_SatisFiyati, Text_SatisFiyati2, Text_Stok_Aciklama,
                                                    Text_Stok_Ozellik, Option_Aktif, Option_Pasif, RadioButton3, Picture_StokResim}
            alanlar.Controls.Add(New Label With {.Text = alan.Name.Substring(alan.Name.IndexOf("_"c) + 1), .AutoSize = True})
            alan.Width = 250
            alanlar.Controls.Add(alan)
        Next
        Dim butonlar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 35}
        butonlar.Controls.AddRange(New Control() {Button_KodUret, ButtonBarkodUret, Button_Onceki, Button_Sonraki, Button_Kaydet, Button_Vazgec})

        Me.cmb_Depo = New ComboBox With {.Name = "cmb_Depo"}
        Me.cmb_Durum = New ComboBox With {.Name = "cmb_Durum"}
        Me.txt_OzelKod = New TextBox With {.Name = "txt_OzelKod"}
        Me.txt_RafNo = New TextBox With {.Name = "txt_RafNo"}
        Me.txt_ResimAdi = New TextBox With {.Name = "txt_ResimAdi"}
        Me.txt_ResimAciklama = New TextBox With {.Name = "txt_ResimAciklama"}
        Me.lbl_Barkod = New Label With {.Name = "lbl_Barkod"}
        For Each alan As Control In New Control() {cmb_Depo, cmb_Durum, txt_OzelKod, txt_RafNo, txt_ResimAdi, txt_ResimAciklama, lbl_Barkod}
            alanlar.Controls.Add(New Label With {.Text = alan.Name.Substring(alan.Name.IndexOf("_"c) + 1), .AutoSize = True})
            alan.Width = 250
            alanlar.Controls.Add(alan)
        Next

        ' The statistics page: the year, the four rings with their totals, the prices with and without VAT and the
        ' highest, lowest, last and average purchase and sale prices.
        Me.Label_Yil = New Label With {.Name = "Label_Yil"}
        Me.Button_OncekiYil = New Button With {.Name = "Button_OncekiYil", .Text = "<"}
        Me.Button_SonrakiYil = New Button With {.Name = "Button_SonrakiYil", .Text = ">"}
        Me.RadioButton1 = New RadioButton With {.Name = "RadioButton1", .Text = "RadioButton1"}
        Me.RadioButton2 = New RadioButton With {.Name = "RadioButton2", .Text = "RadioButton2"}
        Me.CircleProgress1 = New CircleProgress With {.Name = "CircleProgress1"}
        Me.CircleProgress2 = New CircleProgress With {.Name = "CircleProgress2"}
        Me.CircleProgress3 = New CircleProgress With {.Name = "CircleProgress3"}
        Me.CircleProgress4 = New CircleProgress With {.Name = "CircleProgress4"}
        Me.Label_DurumGirenAdet = New Label With {.Name = "Label_DurumGirenAdet"}
        Me.Label_DurumCikanAdet = New Label With {.Name = "Label_DurumCikanAdet"}
        Me.Label_DurumAlisTutari = New Label With {.Name = "Label_DurumAlisTutari"}
        Me.Label_DurumSatisTutari = New Label With {.Name = "Label_DurumSatisTutari"}
        Me.Label_DurumGirisKdv = New Label With {.Name = "Label_DurumGirisKdv"}
        Me.Label_DurumCikisKdv = New Label With {.Name = "Label_DurumCikisKdv"}
        Me.lbl_AlisAdedi = New Label With {.Name = "lbl_AlisAdedi"}
        Me.lbl_SatisAdedi = New Label With {.Name = "lbl_SatisAdedi"}
        Me.Label_Fiyatlar_AlisFiyati1 = New Label With {.Name = "Label_Fiyatlar_AlisFiyati1"}
        Me.Label_Fiyatlar_AlisKdv1 = New Label With {.Name = "Label_Fiyatlar_AlisKdv1"}
        Me.Label_Fiyatlar_KdvliAlis1 = New Label With {.Name = "Label_Fiyatlar_KdvliAlis1"}
        Me.Label_Fiyatlar_KdvsizAlis1 = New Label With {.Name = "Label_Fiyatlar_KdvsizAlis1"}
        Me.Label_Fiyatlar_AlisFiyati2 = New Label With {.Name = "Label_Fiyatlar_AlisFiyati2"}
        Me.Label_Fiyatlar_AlisKdv2 = New Label With {.Name = "Label_Fiyatlar_AlisKdv2"}
        Me.Label_Fiyatlar_KdvliAlis2 = New Label With {.Name = "Label_Fiyatlar_KdvliAlis2"}
        Me.Label_Fiyatlar_KdvsizAlis2 = New Label With {.Name = "Label_Fiyatlar_KdvsizAlis2"}
        Me.Label_Fiyatlar_SatisFiyati1 = New Label With {.Name = "Label_Fiyatlar_SatisFiyati1"}
        Me.Label_Fiyatlar_SatisKdv1 = New Label With {.Name = "Label_Fiyatlar_SatisKdv1"}
        Me.Label_Fiyatlar_KdvliSatis1 = New Label With {.Name = "Label_Fiyatlar_KdvliSatis1"}
        Me.Label_Fiyatlar_KdvsizSatis1 = New Label With {.Name = "Label_Fiyatlar_KdvsizSatis1"}
        Me.Label_Fiyatlar_SatisFiyati2 = New Label With {.Name = "Label_Fiyatlar_SatisFiyati2"}
        Me.Label_Fiyatlar_SatisKdv2 = New Label With {.Name = "Label_Fiyatlar_SatisKdv2"}
        Me.Label_Fiyatlar_KdvliSatis2 = New Label With {.Name = "Label_Fiyatlar_KdvliSatis2"}
        Me.Label_Fiyatlar_KdvsizSatis2 = New Label With {.Name = "Label_Fiyatlar_KdvsizSatis2"}
        Me.Label_Istk_EnSonAlisFiyat = New Label With {.Name = "Label_Istk_EnSonAlisFiyat"}
        Me.Label_Istk_EnSonAlisTarih = New Label With {.Name = "Label_Istk_EnSonAlisTarih"}
        Me.Label_Istk_EnYuksekAlisFiyat = New Label With {.Name = "Label_Istk_EnYuksekAlisFiyat"}
        Me.Label_Istk_EnYuksekAlisTarih = New Label With {.Name = "Label_Istk_EnYuksekAlisTarih"}
        Me.Label_Istk_EnDusukAlisFiyat = New Label With {.Name = "Label_Istk_EnDusukAlisFiyat"}
        Me.Label_Istk_EnDusukAlisTarih = New Label With {.Name = "Label_Istk_EnDusukAlisTarih"}
        Me.Label_Istk_OrtalamaAlisFiyat = New Label With {.Name = "Label_Istk_OrtalamaAlisFiyat"}
        Me.Label_Istk_ToplamAlisSayisi = New Label With {.Name = "Label_Istk_ToplamAlisSayisi"}
        Me.Label_Istk_EnSonSatisFiyat = New Label With {.Name = "Label_Istk_EnSonSatisFiyat"}
        Me.Label_Istk_EnSonSatisTarih = New Label With {.Name = "Label_Istk_EnSonSatisTarih"}
        Me.Label_Istk_EnYuksekSatisFiyat = New Label With {.Name = "Label_Istk_EnYuksekSatisFiyat"}
        Me.Label_Istk_EnYuksekSatisTarih = New Label With {.Name = "Label_Istk_EnYuksekSatisTarih"}
        Me.Label_Istk_EnDusukSatisFiyat = New Label With {.Name = "Label_Istk_EnDusukSatisFiyat"}
        Me.Label_Istk_EnDusukSatisTarih = New Label With {.Name = "Label_Istk_EnDusukSatisTarih"}
        Me.Label_Istk_OrtalamaSatisFiyat = New Label With {.Name = "Label_Istk_OrtalamaSatisFiyat"}
        Me.Label_Istk_ToplamSatisSayisi = New Label With {.Name = "Label_Istk_ToplamSatisSayisi"}
        Dim istatistik As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .AutoScroll = True}
        For Each alan As Control In New Control() {Label_Yil, Button_OncekiYil, Button_SonrakiYil, RadioButton1, RadioButton2,
                                                    CircleProgress1, Label_DurumGirenAdet, Label_DurumCikanAdet,
                                                    CircleProgress2, Label_DurumAlisTutari, Label_DurumSatisTutari,
                                                    CircleProgress3, lbl_AlisAdedi, lbl_SatisAdedi, CircleProgress4, Label_DurumGirisKdv, Label_DurumCikisKdv,
                                                    Label_Fiyatlar_AlisFiyati1, Label_Fiyatlar_AlisKdv1, Label_Fiyatlar_KdvliAlis1, Label_Fiyatlar_KdvsizAlis1,
                                                    Label_Fiyatlar_AlisFiyati2, Label_Fiyatlar_AlisKdv2, Label_Fiyatlar_KdvliAlis2, Label_Fiyatlar_KdvsizAlis2,
                                                    Label_Fiyatlar_SatisFiyati1, Label_Fiyatlar_SatisKdv1, Label_Fiyatlar_KdvliSatis1, Label_Fiyatlar_KdvsizSatis1,
                                                    Label_Fiyatlar_SatisFiyati2, Label_Fiyatlar_SatisKdv2, Label_Fiyatlar_KdvliSatis2, Label_Fiyatlar_KdvsizSatis2,
                                                    Label_Istk_EnSonAlisFiyat, Label_Istk_EnSonAlisTarih, Label_Istk_EnYuksekAlisFiyat, Label_Istk_EnYuksekAlisTarih,
                                                    Label_Istk_EnDusukAlisFiyat, Label_Istk_EnDusukAlisTarih, Label_Istk_OrtalamaAlisFiyat, Label_Istk_ToplamAlisSayisi,
                                                    Label_Istk_EnSonSatisFiyat, Label_Istk_EnSonSatisTarih, Label_Istk_EnYuksekSatisFiyat, Label_Istk_EnYuksekSatisTarih,
                                                    Label_Istk_EnDusukSatisFiyat, Label_Istk_EnDusukSatisTarih, Label_Istk_OrtalamaSatisFiyat, Label_Istk_ToplamSatisSayisi}
            istatistik.Controls.Add(New Label With {.Text = alan.Name.Substring(alan.Name.IndexOf("_"c) + 1), .AutoSize = True})
            If alan.Name.StartsWith("Label_Fiyatlar_") Then alan.Text = "0"
            istatistik.Controls.Add(alan)
        Next
        Me.TabControl1 = New TabControl With {.Name = "TabControl1", .Dock = DockStyle.Fill}
        Me.TabPage1 = New TabPage("Stok Kartı") With {.Name = "TabPage1"}
        Me.TabPage2 = New TabPage("İstatistik") With {.Name = "TabPage2"}
        Me.TabPage1.Controls.Add(alanlar)
        Me.TabPage2.Controls.Add(istatistik)
        Me.TabControl1.TabPages.AddRange(New TabPage() {TabPage1, TabPage2})

        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(butonlar)
        Me.ClientSize = New Size(420, 640)
        Me.KeyPreview = True
        Me.Name = "STOK_GOSTER"
        Me.Text = "STOK_GOSTER"
    End Sub

End Class
End Namespace
