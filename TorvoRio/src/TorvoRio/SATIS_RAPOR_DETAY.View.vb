Namespace TorvoRio
Partial Public Class SATIS_RAPOR_DETAY

    ''' <summary>
    ''' The view of SATIS_RAPOR_DETAY: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.ClientSize = New Size(1000, 600)
        Me.PANEL_TANIMLAR_BAR = New Panel()
        Me.LABEL_ISLEMBILGI = New Label()
        Me.LABEL_FORMBILGI = New Label()
        Me.DGV_FATURA = New DataGridView()
        Me.Label1 = New Label()
        Me.GroupBox1 = New GroupBox()
        Me.Label_SatisTuru = New Label()
        Me.Label_KKartiTutar = New Label()
        Me.Label_VeresiyeTutar = New Label()
        Me.Label4 = New Label()
        Me.Label5 = New Label()
        Me.Label8 = New Label()
        Me.Label_NakitTutar = New Label()
        Me.Label12 = New Label()
        Me.Label_Cari = New Label()
        Me.GroupBox2 = New GroupBox()
        Me.Label14 = New Label()
        Me.Label15 = New Label()
        Me.Label_FaturaNo = New Label()
        Me.Label_IrsaliyeNo = New Label()
        Me.C_STOKID = New DataGridViewTextBoxColumn()
        Me.C_KODU = New DataGridViewTextBoxColumn()
        Me.C_STOKADI = New DataGridViewTextBoxColumn()
        Me.C_MIKTAR = New DataGridViewTextBoxColumn()
        Me.C_BIRIM = New DataGridViewTextBoxColumn()
        Me.C_BIRIMFIYAT = New DataGridViewTextBoxColumn()
        Me.C_INDIRIM = New DataGridViewTextBoxColumn()
        Me.C_KDV = New DataGridViewTextBoxColumn()
        Me.C_TUTAR = New DataGridViewTextBoxColumn()
        Me.GroupBox5 = New GroupBox()
        Me.Label_GenelToplamTutar = New Label()
        Me.Label_ToplamTutar = New Label()
        Me.Label6 = New Label()
        Me.Label2 = New Label()
        Me.Label10 = New Label()
        Me.Label3 = New Label()
        Me.Label7 = New Label()
        Me.Label_KdvTutari = New Label()
        Me.Label_IskontoTutari = New Label()
        Me.Label_AraTutar = New Label()
        Me.DURUM_RENK = New Label()
        Me.DURUM = New Label()
        Me.CARI_KOD = New Label()
        Me.GUN = New Label()
        Me.KASA_BANKA_S = New Label()
        Me.SATIS_INDIRIM_YUZDE_TOPLAM = New Label()
        Me.ALIS_TOPLAM = New Label()
        Me.ALIS_GENEL_TOPLAM = New Label()
        Me.DGV_FATURA.Columns.AddRange(New DataGridViewColumn() {Me.C_STOKID, Me.C_KODU, Me.C_STOKADI, Me.C_MIKTAR, Me.C_BIRIM, Me.C_BIRIMFIYAT, Me.C_INDIRIM, Me.C_KDV, Me.C_TUTAR})
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.LABEL_ISLEMBILGI.Name = "LABEL_ISLEMBILGI"
        Me.LABEL_ISLEMBILGI.Text = "ISLEMBILGI"
        Me.LABEL_ISLEMBILGI.AutoSize = True
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Text = "FORMBILGI"
        Me.LABEL_FORMBILGI.AutoSize = True
        Me.DGV_FATURA.Name = "DGV_FATURA"
        Me.DGV_FATURA.AllowUserToAddRows = False
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "Group Box1"
        Me.Label_SatisTuru.Name = "Label_SatisTuru"
        Me.Label_SatisTuru.Text = "Satis Turu"
        Me.Label_SatisTuru.AutoSize = True
        Me.Label_KKartiTutar.Name = "Label_KKartiTutar"
        Me.Label_KKartiTutar.Text = "KKarti Tutar"
        Me.Label_KKartiTutar.AutoSize = True
        Me.Label_VeresiyeTutar.Name = "Label_VeresiyeTutar"
        Me.Label_VeresiyeTutar.Text = "Veresiye Tutar"
        Me.Label_VeresiyeTutar.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Label_NakitTutar.Name = "Label_NakitTutar"
        Me.Label_NakitTutar.Text = "Nakit Tutar"
        Me.Label_NakitTutar.AutoSize = True
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = True
        Me.Label_Cari.Name = "Label_Cari"
        Me.Label_Cari.Text = "Cari"
        Me.Label_Cari.AutoSize = True
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "Group Box2"
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        Me.Label14.AutoSize = True
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Label15.AutoSize = True
        Me.Label_FaturaNo.Name = "Label_FaturaNo"
        Me.Label_FaturaNo.Text = "Fatura No"
        Me.Label_FaturaNo.AutoSize = True
        Me.Label_IrsaliyeNo.Name = "Label_IrsaliyeNo"
        Me.Label_IrsaliyeNo.Text = "Irsaliye No"
        Me.Label_IrsaliyeNo.AutoSize = True
        Me.C_STOKID.Name = "C_STOKID"
        Me.C_STOKID.HeaderText = "STOKID"
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.HeaderText = "KODU"
        Me.C_STOKADI.Name = "C_STOKADI"
        Me.C_STOKADI.HeaderText = "STOKADI"
        Me.C_MIKTAR.Name = "C_MIKTAR"
        Me.C_MIKTAR.HeaderText = "MIKTAR"
        Me.C_BIRIM.Name = "C_BIRIM"
        Me.C_BIRIM.HeaderText = "BIRIM"
        Me.C_BIRIMFIYAT.Name = "C_BIRIMFIYAT"
        Me.C_BIRIMFIYAT.HeaderText = "BIRIMFIYAT"
        Me.C_INDIRIM.Name = "C_INDIRIM"
        Me.C_INDIRIM.HeaderText = "INDIRIM"
        Me.C_KDV.Name = "C_KDV"
        Me.C_KDV.HeaderText = "KDV"
        Me.C_TUTAR.Name = "C_TUTAR"
        Me.C_TUTAR.HeaderText = "TUTAR"
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Text = "Group Box5"
        Me.Label_GenelToplamTutar.Name = "Label_GenelToplamTutar"
        Me.Label_GenelToplamTutar.Text = "Genel Toplam Tutar"
        Me.Label_GenelToplamTutar.AutoSize = True
        Me.Label_ToplamTutar.Name = "Label_ToplamTutar"
        Me.Label_ToplamTutar.Text = "Toplam Tutar"
        Me.Label_ToplamTutar.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.Label_KdvTutari.Name = "Label_KdvTutari"
        Me.Label_KdvTutari.Text = "Kdv Tutari"
        Me.Label_KdvTutari.AutoSize = True
        Me.Label_IskontoTutari.Name = "Label_IskontoTutari"
        Me.Label_IskontoTutari.Text = "Iskonto Tutari"
        Me.Label_IskontoTutari.AutoSize = True
        Me.Label_AraTutar.Name = "Label_AraTutar"
        Me.Label_AraTutar.Text = "Ara Tutar"
        Me.Label_AraTutar.AutoSize = True
        Me.DURUM_RENK.Name = "DURUM_RENK"
        Me.DURUM_RENK.Text = "DURUM RENK"
        Me.DURUM_RENK.AutoSize = True
        Me.DURUM.Name = "DURUM"
        Me.DURUM.Text = "DURUM"
        Me.DURUM.AutoSize = True
        Me.CARI_KOD.Name = "CARI_KOD"
        Me.CARI_KOD.Text = "CARI KOD"
        Me.CARI_KOD.AutoSize = True
        Me.GUN.Name = "GUN"
        Me.GUN.Text = "GUN"
        Me.GUN.AutoSize = True
        Me.KASA_BANKA_S.Name = "KASA_BANKA_S"
        Me.KASA_BANKA_S.Text = "KASA BANKA S"
        Me.KASA_BANKA_S.AutoSize = True
        Me.SATIS_INDIRIM_YUZDE_TOPLAM.Name = "SATIS_INDIRIM_YUZDE_TOPLAM"
        Me.SATIS_INDIRIM_YUZDE_TOPLAM.Text = "SATIS INDIRIM YUZDE TOPLAM"
        Me.SATIS_INDIRIM_YUZDE_TOPLAM.AutoSize = True
        Me.ALIS_TOPLAM.Name = "ALIS_TOPLAM"
        Me.ALIS_TOPLAM.Text = "ALIS TOPLAM"
        Me.ALIS_TOPLAM.AutoSize = True
        Me.ALIS_GENEL_TOPLAM.Name = "ALIS_GENEL_TOPLAM"
        Me.ALIS_GENEL_TOPLAM.Text = "ALIS GENEL TOPLAM"
        Me.ALIS_GENEL_TOPLAM.AutoSize = True
        Me.PANEL_TANIMLAR_BAR.Size = New Size(1000, 150)
        Me.PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        Me.DGV_FATURA.Dock = DockStyle.Fill
        Me.Controls.Add(Me.DGV_FATURA)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.LABEL_ISLEMBILGI.Location = New Point(8, 8)
        Me.LABEL_ISLEMBILGI.Size = New Size(110, 20)
        Me.LABEL_FORMBILGI.Location = New Point(124, 8)
        Me.LABEL_FORMBILGI.Size = New Size(110, 20)
        Me.Label1.Location = New Point(240, 8)
        Me.Label1.Size = New Size(110, 20)
        Me.GroupBox1.Location = New Point(356, 8)
        Me.GroupBox1.Size = New Size(110, 20)
        Me.Label_SatisTuru.Location = New Point(472, 8)
        Me.Label_SatisTuru.Size = New Size(110, 20)
        Me.Label_KKartiTutar.Location = New Point(588, 8)
        Me.Label_KKartiTutar.Size = New Size(110, 20)
        Me.Label_VeresiyeTutar.Location = New Point(704, 8)
        Me.Label_VeresiyeTutar.Size = New Size(110, 20)
        Me.Label4.Location = New Point(820, 8)
        Me.Label4.Size = New Size(110, 20)
        Me.Label5.Location = New Point(8, 34)
        Me.Label5.Size = New Size(110, 20)
        Me.Label8.Location = New Point(124, 34)
        Me.Label8.Size = New Size(110, 20)
        Me.Label_NakitTutar.Location = New Point(240, 34)
        Me.Label_NakitTutar.Size = New Size(110, 20)
        Me.Label12.Location = New Point(356, 34)
        Me.Label12.Size = New Size(110, 20)
        Me.Label_Cari.Location = New Point(472, 34)
        Me.Label_Cari.Size = New Size(110, 20)
        Me.GroupBox2.Location = New Point(588, 34)
        Me.GroupBox2.Size = New Size(110, 20)
        Me.Label14.Location = New Point(704, 34)
        Me.Label14.Size = New Size(110, 20)
        Me.Label15.Location = New Point(820, 34)
        Me.Label15.Size = New Size(110, 20)
        Me.Label_FaturaNo.Location = New Point(8, 60)
        Me.Label_FaturaNo.Size = New Size(110, 20)
        Me.Label_IrsaliyeNo.Location = New Point(124, 60)
        Me.Label_IrsaliyeNo.Size = New Size(110, 20)
        Me.GroupBox5.Location = New Point(240, 60)
        Me.GroupBox5.Size = New Size(110, 20)
        Me.Label_GenelToplamTutar.Location = New Point(356, 60)
        Me.Label_GenelToplamTutar.Size = New Size(110, 20)
        Me.Label_ToplamTutar.Location = New Point(472, 60)
        Me.Label_ToplamTutar.Size = New Size(110, 20)
        Me.Label6.Location = New Point(588, 60)
        Me.Label6.Size = New Size(110, 20)
        Me.Label2.Location = New Point(704, 60)
        Me.Label2.Size = New Size(110, 20)
        Me.Label10.Location = New Point(820, 60)
        Me.Label10.Size = New Size(110, 20)
        Me.Label3.Location = New Point(8, 86)
        Me.Label3.Size = New Size(110, 20)
        Me.Label7.Location = New Point(124, 86)
        Me.Label7.Size = New Size(110, 20)
        Me.Label_KdvTutari.Location = New Point(240, 86)
        Me.Label_KdvTutari.Size = New Size(110, 20)
        Me.Label_IskontoTutari.Location = New Point(356, 86)
        Me.Label_IskontoTutari.Size = New Size(110, 20)
        Me.Label_AraTutar.Location = New Point(472, 86)
        Me.Label_AraTutar.Size = New Size(110, 20)
        Me.DURUM_RENK.Location = New Point(588, 86)
        Me.DURUM_RENK.Size = New Size(110, 20)
        Me.DURUM.Location = New Point(704, 86)
        Me.DURUM.Size = New Size(110, 20)
        Me.CARI_KOD.Location = New Point(820, 86)
        Me.CARI_KOD.Size = New Size(110, 20)
        Me.GUN.Location = New Point(8, 112)
        Me.GUN.Size = New Size(110, 20)
        Me.KASA_BANKA_S.Location = New Point(124, 112)
        Me.KASA_BANKA_S.Size = New Size(110, 20)
        Me.SATIS_INDIRIM_YUZDE_TOPLAM.Location = New Point(240, 112)
        Me.SATIS_INDIRIM_YUZDE_TOPLAM.Size = New Size(110, 20)
        Me.ALIS_TOPLAM.Location = New Point(356, 112)
        Me.ALIS_TOPLAM.Size = New Size(110, 20)
        Me.ALIS_GENEL_TOPLAM.Location = New Point(472, 112)
        Me.ALIS_GENEL_TOPLAM.Size = New Size(110, 20)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_ISLEMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.GroupBox1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_SatisTuru)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_KKartiTutar)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_VeresiyeTutar)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label4)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label5)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label8)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_NakitTutar)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label12)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_Cari)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.GroupBox2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label14)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label15)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_FaturaNo)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_IrsaliyeNo)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.GroupBox5)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_GenelToplamTutar)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_ToplamTutar)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label6)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label10)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label3)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label7)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_KdvTutari)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_IskontoTutari)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Label_AraTutar)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.DURUM_RENK)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.DURUM)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.CARI_KOD)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.GUN)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.KASA_BANKA_S)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.SATIS_INDIRIM_YUZDE_TOPLAM)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.ALIS_TOPLAM)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.ALIS_GENEL_TOPLAM)
        Me.Name = "SATIS_RAPOR_DETAY"
        Me.Text = "Satış Detayı"
        Me.KeyPreview = True
    End Sub
End Class
End Namespace
