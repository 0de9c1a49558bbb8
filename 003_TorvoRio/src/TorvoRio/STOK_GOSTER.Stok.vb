Namespace TorvoRio
Partial Public Class STOK_GOSTER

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

        Me.Controls.Add(alanlar)
        Me.Controls.Add(butonlar)
        Me.ClientSize = New Size(420, 640)
        Me.KeyPreview = True
        Me.Name = "STOK_GOSTER"
        Me.Text = "STOK_GOSTER"
    End Sub

End Class
End Namespace
