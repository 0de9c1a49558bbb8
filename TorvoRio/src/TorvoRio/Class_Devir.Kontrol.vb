Namespace TorvoRio
Partial Public Class Class_Devir
    Function KONTROL_ET(ByVal DEVIRYIL As String, ByVal YENI_YIL As String) As Boolean
        StokYeniYilListesi.Clear()
        StokDevirListesi.Clear()
        CariYeniYilListesi.Clear()
        CariDevirListesi.Clear()
        KasaYeniYilListesi.Clear()
        KasaDevirListesi.Clear()
        BankaYeniYilListesi.Clear()
        BankaDevirListesi.Clear()
        GiderYeniYilListesi.Clear()
        GiderDevirListesi.Clear()
        CekSenetYeniYilListesi.Clear()
        CekSenetDevirListesi.Clear()
        FaturaYeniYilListesi.Clear()
        FaturaDevirListesi.Clear()
        Dim eski_yil As String = String.Empty
        Try
            If STOK___TUM_KARTLARI_SIL = True Then
                Dim ds, dh As DataSet
                ds = BosDataSetiGetir()
                dh = BosDataSetiGetir()
                dh = ElleFen.Baglanti.SorguDataSet(STOK_YENIYIL_SORGU_1 & YENI_YIL & STOK_YENIYIL_SORGU_2 & YENI_YIL & STOK_YENIYIL_SORGU_3)
                Frm_Devir.DGV_STOK_YENI.DataSource = Nothing
                Frm_Devir.DGV_STOK_YENI.Columns.Clear()
                If dh.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh.Tables(0).Rows.Count - 1
                        StokYeniYilListesi.Add(dh.Tables(0).Rows(i).Item(STOK_KOLON))
                    Next
                    Frm_Devir.DGV_STOK_YENI.DataSource = dh.Tables(0)
                    Frm_Devir.DGV_STOK_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(StokYeniYilListesi, STOK_AYRAC)
                    ds = ElleFen.Baglanti.SorguDataSet(STOK_DEVIR_HARIC_SORGU & eski_yil)
                Else
                    ds = ElleFen.Baglanti.SorguDataSet(STOK_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_STOK_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_STOK_DEVIR.Columns.Clear()
                If ds.Tables.Count > 0 Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                            StokDevirListesi.Add(ds.Tables(0).Rows(i).Item(STOK_KOLON))
                        Next
                        Frm_Devir.DGV_STOK_DEVIR.DataSource = ds.Tables(0)
                        Frm_Devir.DGV_STOK_DEVIR.Columns(0).Visible = False
                    End If
                End If
            End If
            Frm_Devir.LBL_STOK_YENI.Text = STOK_BASLIK_1
            Frm_Devir.LBL_STOK_DEVIR.Text = STOK_BASLIK_2
            If STOK___TUMKARTLARI_AKTAR = True Then
                Dim ds1, dh1 As DataSet
                ds1 = BosDataSetiGetir()
                dh1 = BosDataSetiGetir()
                Dim DosyaSayisi As String = String.Empty
                If STOK___PASIF_OLANLAR_SIL = True Then DosyaSayisi = PASIF_OLAN_STOKLARI_SIL
                If STOK___MIKTAR_SIFIR_OLAN_SIL = True Then DosyaSayisi = MIKTARI_SIFIR_OLAN_STOKLARI_SIL
                dh1 = ElleFen.Baglanti.SorguDataSet(STOK_AKTAR_SORGU_1 & YENI_YIL & STOK_AKTAR_SORGU_2 & YENI_YIL & STOK_AKTAR_SORGU_3 & DosyaSayisi)
                Frm_Devir.DGV_STOK_YENI.DataSource = Nothing
                Frm_Devir.DGV_STOK_YENI.Columns.Clear()
                If dh1.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh1.Tables(0).Rows.Count - 1
                        StokYeniYilListesi.Add(dh1.Tables(0).Rows(i).Item(STOK_KOLON))
                    Next
                    Frm_Devir.DGV_STOK_YENI.DataSource = dh1.Tables(0)
                    Frm_Devir.DGV_STOK_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(StokYeniYilListesi, STOK_AYRAC)
                    ds1 = ElleFen.Baglanti.SorguDataSet(STOK_AKTAR_HARIC_SORGU & eski_yil)
                Else
                    ds1 = ElleFen.Baglanti.SorguDataSet(STOK_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_STOK_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_STOK_DEVIR.Columns.Clear()
                If ds1.Tables.Count > 0 Then
                    If ds1.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                            StokDevirListesi.Add(ds1.Tables(0).Rows(i).Item(STOK_KOLON))
                        Next
                        Frm_Devir.DGV_STOK_DEVIR.DataSource = ds1.Tables(0)
                        Frm_Devir.DGV_STOK_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_STOK_YENI.Text = STOK_BASLIK_1
                Frm_Devir.LBL_STOK_DEVIR.Text = STOK_BASLIK_2
            End If
            If CARI___TUM_KARTLARI_SIL = True Then
                Dim ds2, dh2 As DataSet
                ds2 = BosDataSetiGetir()
                dh2 = BosDataSetiGetir()
                dh2 = ElleFen.Baglanti.SorguDataSet(CARI_YENIYIL_SORGU_1 & YENI_YIL & CARI_YENIYIL_SORGU_2 & YENI_YIL & CARI_YENIYIL_SORGU_3)
                Frm_Devir.DGV_CARI_YENI.DataSource = Nothing
                Frm_Devir.DGV_CARI_YENI.Columns.Clear()
                If dh2.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh2.Tables(0).Rows.Count - 1
                        CariYeniYilListesi.Add(dh2.Tables(0).Rows(i).Item(CARI_KOLON))
                    Next
                    Frm_Devir.DGV_CARI_YENI.DataSource = dh2.Tables(0)
                    Frm_Devir.DGV_CARI_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(CariYeniYilListesi, CARI_AYRAC)
                    ds2 = ElleFen.Baglanti.SorguDataSet(CARI_DEVIR_HARIC_SORGU & eski_yil)
                Else
                    ds2 = ElleFen.Baglanti.SorguDataSet(CARI_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_CARI_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_CARI_DEVIR.Columns.Clear()
                If ds2.Tables.Count > 0 Then
                    If ds2.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds2.Tables(0).Rows.Count - 1
                            CariDevirListesi.Add(ds2.Tables(0).Rows(i).Item(CARI_KOLON))
                        Next
                        Frm_Devir.DGV_CARI_DEVIR.DataSource = ds2.Tables(0)
                        Frm_Devir.DGV_CARI_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_CARI_YENI.Text = CARI_BASLIK_1
                Frm_Devir.LBL_CARI_DEVIR.Text = CARI_BASLIK_2
            End If
            If CARI___TUMKARTLARI_AKTAR = True Then
                Dim ds2, dh2 As DataSet
                ds2 = BosDataSetiGetir()
                dh2 = BosDataSetiGetir()
                Dim CariKapatmaSorgula As String = String.Empty
                If CARI___PASIF_OLANLAR_SIL = True Then CariKapatmaSorgula = PASIF_OLAN_CARI_HESAPLARI_SIL
                If CARI___BAKIYESI_OLMAYANLARI_SIL = True Then CariKapatmaSorgula = BAKIYESI_OLMAYAN_CARI_HESAPLARI_SIL
                dh2 = ElleFen.Baglanti.SorguDataSet(CARI_YENIYIL_SORGU_1 & YENI_YIL & CARI_AKTAR_SORGU_2 & YENI_YIL & CARI_AKTAR_SORGU_3 & CariKapatmaSorgula)
                Frm_Devir.DGV_CARI_YENI.DataSource = Nothing
                Frm_Devir.DGV_CARI_YENI.Columns.Clear()
                If dh2.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh2.Tables(0).Rows.Count - 1
                        CariYeniYilListesi.Add(dh2.Tables(0).Rows(i).Item(CARI_KOLON))
                    Next
                    eski_yil = ListeyiBirlestir(CariYeniYilListesi, CARI_AKTAR_AYRAC)
                    ds2 = ElleFen.Baglanti.SorguDataSet(CARI_DEVIR_HARIC_SORGU & eski_yil)
                    Frm_Devir.DGV_CARI_YENI.DataSource = dh2.Tables(0)
                    Frm_Devir.DGV_CARI_YENI.Columns(0).Visible = False
                Else
                    ds2 = ElleFen.Baglanti.SorguDataSet(CARI_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_CARI_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_CARI_DEVIR.Columns.Clear()
                If ds2.Tables.Count > 0 Then
                    If ds2.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds2.Tables(0).Rows.Count - 1
                            CariDevirListesi.Add(ds2.Tables(0).Rows(i).Item(CARI_KOLON))
                        Next
                    End If
                    Frm_Devir.DGV_CARI_DEVIR.DataSource = ds2.Tables(0)
                    Frm_Devir.DGV_CARI_DEVIR.Columns(0).Visible = False
                End If
                Frm_Devir.LBL_CARI_YENI.Text = CARI_BASLIK_1
                Frm_Devir.LBL_CARI_DEVIR.Text = CARI_BASLIK_2
            End If
            If KASA___TUM_KARTLARI_SIL = True Then
                Dim ds3, dh3 As DataSet
                ds3 = BosDataSetiGetir()
                dh3 = BosDataSetiGetir()
                dh3 = ElleFen.Baglanti.SorguDataSet(KASA_YENIYIL_SORGU_1 & YENI_YIL & KASA_YENIYIL_SORGU_2 & YENI_YIL & KASA_YENIYIL_SORGU_3)
                Frm_Devir.DGV_KASA_YENI.DataSource = Nothing
                Frm_Devir.DGV_KASA_YENI.Columns.Clear()
                If dh3.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh3.Tables(0).Rows.Count - 1
                        KasaYeniYilListesi.Add(dh3.Tables(0).Rows(i).Item(KASA_KOLON))
                    Next
                    Frm_Devir.DGV_KASA_YENI.DataSource = dh3.Tables(0)
                    Frm_Devir.DGV_KASA_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(KasaYeniYilListesi, KASA_AYRAC)
                    ds3 = ElleFen.Baglanti.SorguDataSet(KASA_DEVIR_HARIC_SORGU & eski_yil)
                Else
                    ds3 = ElleFen.Baglanti.SorguDataSet(KASA_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_KASA_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_KASA_DEVIR.Columns.Clear()
                If ds3.Tables.Count > 0 Then
                    If ds3.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds3.Tables(0).Rows.Count - 1
                            KasaDevirListesi.Add(ds3.Tables(0).Rows(i).Item(KASA_KOLON))
                        Next
                        Frm_Devir.DGV_KASA_DEVIR.DataSource = ds3.Tables(0)
                        Frm_Devir.DGV_KASA_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_KASA_YENI.Text = KASA_BASLIK_1
                Frm_Devir.LBL_KASA_DEVIR.Text = KASA_BASLIK_2
            End If

            If KASA___TUMKARTLARI_AKTAR = True Then
                Dim ds3, dh3 As DataSet
                ds3 = BosDataSetiGetir()
                dh3 = BosDataSetiGetir()
                Dim KasaKapatmaSorgula As String = String.Empty
                If KASA___PASIF_OLANLAR_SIL = True Then KasaKapatmaSorgula = PASIF_OLAN_KASALARI_SIL
                If KASA___TOPLAMI_SIFIR_OLAN_SIL = True Then KasaKapatmaSorgula = TOPLAMI_SIFIR_OLAN_KASALARI_SIL
                dh3 = ElleFen.Baglanti.SorguDataSet(KASA_YENIYIL_SORGU_1 & YENI_YIL & KASA_AKTAR_SORGU_2 & YENI_YIL & KASA_AKTAR_SORGU_3 & KasaKapatmaSorgula)
                Frm_Devir.DGV_KASA_YENI.DataSource = Nothing
                Frm_Devir.DGV_KASA_YENI.Columns.Clear()
                If dh3.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh3.Tables(0).Rows.Count - 1
                        KasaYeniYilListesi.Add(dh3.Tables(0).Rows(i).Item(KASA_KOLON))
                    Next
                    Frm_Devir.DGV_KASA_YENI.DataSource = dh3.Tables(0)
                    Frm_Devir.DGV_KASA_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(KasaYeniYilListesi, KASA_AYRAC)
                    ds3 = ElleFen.Baglanti.SorguDataSet(KASA_DEVIR_HARIC_SORGU & eski_yil)
                Else
                    ds3 = ElleFen.Baglanti.SorguDataSet(KASA_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_KASA_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_KASA_DEVIR.Columns.Clear()
                If ds3.Tables.Count > 0 Then
                    If ds3.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds3.Tables(0).Rows.Count - 1
                            KasaDevirListesi.Add(ds3.Tables(0).Rows(i).Item(KASA_KOLON))
                        Next
                        Frm_Devir.DGV_KASA_DEVIR.DataSource = ds3.Tables(0)
                        Frm_Devir.DGV_KASA_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_KASA_YENI.Text = KASA_BASLIK_1
                Frm_Devir.LBL_KASA_DEVIR.Text = KASA_BASLIK_2
            End If

            If BANKA___TUM_KARTLARI_SIL = True Then
                Dim ds4, dh4 As DataSet
                ds4 = BosDataSetiGetir()
                dh4 = BosDataSetiGetir()
                dh4 = ElleFen.Baglanti.SorguDataSet(BANKA_YENIYIL_SORGU_1 & YENI_YIL & BANKA_YENIYIL_SORGU_2 & YENI_YIL & BANKA_YENIYIL_SORGU_3)
                Frm_Devir.DGV_BANKA_YENI.DataSource = Nothing
                Frm_Devir.DGV_BANKA_YENI.Columns.Clear()
                If dh4.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh4.Tables(0).Rows.Count - 1
                        BankaYeniYilListesi.Add(dh4.Tables(0).Rows(i).Item(BANKA_KOLON))
                    Next
                    Frm_Devir.DGV_BANKA_YENI.DataSource = dh4.Tables(0)
                    Frm_Devir.DGV_BANKA_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(BankaYeniYilListesi, BANKA_AYRAC)
                    ds4 = ElleFen.Baglanti.SorguDataSet(BANKA_DEVIR_HARIC_SORGU & eski_yil)
                Else
                    ds4 = ElleFen.Baglanti.SorguDataSet(BANKA_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_BANKA_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_BANKA_DEVIR.Columns.Clear()
                If ds4.Tables.Count > 0 Then
                    If ds4.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds4.Tables(0).Rows.Count - 1
                            BankaDevirListesi.Add(ds4.Tables(0).Rows(i).Item(BANKA_KOLON))
                        Next
                        Frm_Devir.DGV_BANKA_DEVIR.DataSource = ds4.Tables(0)
                        Frm_Devir.DGV_BANKA_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_BANKA_YENI.Text = BANKA_BASLIK_1
                Frm_Devir.LBL_BANKA_DEVIR.Text = BANKA_BASLIK_2
            End If

            If BANKA___TUMKARTLARI_AKTAR = True Then
                Dim ds4, dh4 As DataSet
                ds4 = BosDataSetiGetir()
                dh4 = BosDataSetiGetir()
                Dim BankaKapatmaSorgula As String = String.Empty
                If BANKA___PASIF_OLANLAR_SIL = True Then BankaKapatmaSorgula = PASIF_OLAN_BANKALARI_SIL
                If BANKA___TOPLAMI_SIFIR_OLAN_SIL = True Then BankaKapatmaSorgula = TOPLAMI_SIFIR_OLAN_BANKALARI_SIL
                dh4 = ElleFen.Baglanti.SorguDataSet(BANKA_YENIYIL_SORGU_1 & YENI_YIL & BANKA_AKTAR_SORGU_2 & YENI_YIL & BANKA_AKTAR_SORGU_3 & BankaKapatmaSorgula)
                Frm_Devir.DGV_BANKA_YENI.DataSource = Nothing
                Frm_Devir.DGV_BANKA_YENI.Columns.Clear()
                If dh4.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh4.Tables(0).Rows.Count - 1
                        BankaYeniYilListesi.Add(dh4.Tables(0).Rows(i).Item(BANKA_KOLON))
                    Next
                    eski_yil = ListeyiBirlestir(BankaYeniYilListesi, BANKA_AKTAR_AYRAC)
                    ds4 = ElleFen.Baglanti.SorguDataSet(BANKA_DEVIR_HARIC_SORGU & eski_yil)
                    Frm_Devir.DGV_BANKA_YENI.DataSource = dh4.Tables(0)
                    Frm_Devir.DGV_BANKA_YENI.Columns(0).Visible = False
                Else
                    ds4 = ElleFen.Baglanti.SorguDataSet(BANKA_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_BANKA_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_BANKA_DEVIR.Columns.Clear()
                If ds4.Tables.Count > 0 Then
                    If ds4.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds4.Tables(0).Rows.Count - 1
                            BankaDevirListesi.Add(ds4.Tables(0).Rows(i).Item(BANKA_KOLON))
                        Next
                        Frm_Devir.DGV_BANKA_DEVIR.DataSource = ds4.Tables(0)
                        Frm_Devir.DGV_BANKA_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_BANKA_YENI.Text = BANKA_BASLIK_1
                Frm_Devir.LBL_BANKA_DEVIR.Text = BANKA_BASLIK_2
            End If

            If GIDER___TUM_KARTLARI_SIL = True Then
                Dim ds5, dh5 As DataSet
                ds5 = BosDataSetiGetir()
                dh5 = BosDataSetiGetir()
                dh5 = ElleFen.Baglanti.SorguDataSet(GIDER_YENIYIL_SORGU_1 & YENI_YIL & GIDER_YENIYIL_SORGU_2 & YENI_YIL & GIDER_YENIYIL_SORGU_3)
                Frm_Devir.DGV_GIDER_YENI.DataSource = Nothing
                Frm_Devir.DGV_GIDER_YENI.Columns.Clear()
                Frm_Devir.DGV_GIDER_YENI.DataSource = dh5.Tables(0)
                Frm_Devir.DGV_GIDER_YENI.Columns(0).Visible = False
                If dh5.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh5.Tables(0).Rows.Count - 1
                        GiderYeniYilListesi.Add(dh5.Tables(0).Rows(i).Item(GIDER_KOLON))
                    Next
                    eski_yil = ListeyiBirlestir(GiderYeniYilListesi, GIDER_AYRAC)
                    ds5 = ElleFen.Baglanti.SorguDataSet(GIDER_DEVIR_HARIC_SORGU & eski_yil)
                Else
                    ds5 = ElleFen.Baglanti.SorguDataSet(GIDER_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_GIDER_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_GIDER_DEVIR.Columns.Clear()
                If ds5.Tables.Count > 0 Then
                    If ds5.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds5.Tables(0).Rows.Count - 1
                            GiderDevirListesi.Add(ds5.Tables(0).Rows(i).Item(GIDER_KOLON))
                        Next
                        Frm_Devir.DGV_GIDER_DEVIR.DataSource = ds5.Tables(0)
                        Frm_Devir.DGV_GIDER_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_GIDER_YENI.Text = GIDER_BASLIK_1
                Frm_Devir.LBL_GIDER_DEVIR.Text = GIDER_BASLIK_2
            End If

            If GIDER___TUMKARTLARI_AKTAR = True Then
                Dim ds5, dh5 As DataSet
                ds5 = BosDataSetiGetir()
                dh5 = BosDataSetiGetir()
                Dim GiderKapatmaSorgula As String = String.Empty
                If GIDER___PASIF_OLANLAR_SIL = True Then GiderKapatmaSorgula = PASIF_OLAN_GIDER_TURLERINI_SIL
                dh5 = ElleFen.Baglanti.SorguDataSet(GIDER_AKTAR_SORGU_1 & YENI_YIL & GIDER_AKTAR_SORGU_2 & YENI_YIL & GIDER_AKTAR_SORGU_3 & GiderKapatmaSorgula)
                Frm_Devir.DGV_GIDER_YENI.DataSource = Nothing
                Frm_Devir.DGV_GIDER_YENI.Columns.Clear()
                If dh5.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh5.Tables(0).Rows.Count - 1
                        GiderYeniYilListesi.Add(dh5.Tables(0).Rows(i).Item(GIDER_KOLON))
                    Next
                    Frm_Devir.DGV_GIDER_YENI.DataSource = dh5.Tables(0)
                    Frm_Devir.DGV_GIDER_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(GiderYeniYilListesi, GIDER_AYRAC)
                    ds5 = ElleFen.Baglanti.SorguDataSet(GIDER_DEVIR_HARIC_SORGU & eski_yil)
                Else
                    ds5 = ElleFen.Baglanti.SorguDataSet(GIDER_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_GIDER_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_GIDER_DEVIR.Columns.Clear()
                If ds5.Tables.Count > 0 Then
                    If ds5.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds5.Tables(0).Rows.Count - 1
                            GiderDevirListesi.Add(ds5.Tables(0).Rows(i).Item(GIDER_KOLON))
                        Next
                        Frm_Devir.DGV_GIDER_DEVIR.DataSource = ds5.Tables(0)
                        Frm_Devir.DGV_GIDER_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_GIDER_YENI.Text = GIDER_BASLIK_1
                Frm_Devir.LBL_GIDER_DEVIR.Text = GIDER_BASLIK_2
            End If

            If CEKSENET___TUMUNU_SIL = True Then
                Dim ds6, dh6 As DataSet
                ds6 = BosDataSetiGetir()
                dh6 = BosDataSetiGetir()
                If CEKSENET___BEKLEMEDE_OLAN_SIL = True Then
                    dh6 = ElleFen.Baglanti.SorguDataSet(CEKSENET_BEKLEMEDE_SORGU & YENI_YIL & CEKSENET_SORGU_SONU)
                Else
                    dh6 = ElleFen.Baglanti.SorguDataSet(CEKSENET_YENIYIL_SORGU_1 & DEVIRYIL & CEKSENET_YENIYIL_SORGU_2 & YENI_YIL & CEKSENET_SORGU_SONU)
                End If
                Frm_Devir.DGV_CEKSENET_YENI.DataSource = Nothing
                Frm_Devir.DGV_CEKSENET_YENI.Columns.Clear()
                If dh6.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh6.Tables(0).Rows.Count - 1
                        CekSenetYeniYilListesi.Add(dh6.Tables(0).Rows(i).Item(CEKSENET_KOLON))
                    Next
                    Frm_Devir.DGV_CEKSENET_YENI.DataSource = dh6.Tables(0)
                    Frm_Devir.DGV_CEKSENET_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(CekSenetYeniYilListesi, CEKSENET_AYRAC)
                    ds6 = ElleFen.Baglanti.SorguDataSet(CEKSENET_DEVIR_HARIC_SORGU & eski_yil)
                Else
                    ds6 = ElleFen.Baglanti.SorguDataSet(CEKSENET_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_CEKSENET_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_CEKSENET_DEVIR.Columns.Clear()
                If ds6.Tables.Count > 0 Then
                    If ds6.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds6.Tables(0).Rows.Count - 1
                            CekSenetDevirListesi.Add(ds6.Tables(0).Rows(i).Item(CEKSENET_KOLON))
                        Next
                        Frm_Devir.DGV_CEKSENET_DEVIR.DataSource = ds6.Tables(0)
                        Frm_Devir.DGV_CEKSENET_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_CEKSENET_YENI.Text = CEKSENET_BASLIK_1
                Frm_Devir.LBL_CEKSENET_DEVIR.Text = CEKSENET_BASLIK_2
            End If

            If CEKSENET___TUMUNU_AKTAR = True Then
                Dim ds6, dh6 As DataSet
                ds6 = BosDataSetiGetir()
                dh6 = BosDataSetiGetir()
                dh6 = ElleFen.Baglanti.SorguDataSet(CEKSENET_AKTAR_SORGU & YENI_YIL & CEKSENET_SORGU_SONU)
                Frm_Devir.DGV_CEKSENET_YENI.DataSource = Nothing
                Frm_Devir.DGV_CEKSENET_YENI.Columns.Clear()
                If dh6.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh6.Tables(0).Rows.Count - 1
                        CekSenetYeniYilListesi.Add(dh6.Tables(0).Rows(i).Item(CEKSENET_KOLON))
                    Next
                    eski_yil = ListeyiBirlestir(CekSenetYeniYilListesi, CEKSENET_AKTAR_AYRAC)
                    Frm_Devir.DGV_CEKSENET_YENI.DataSource = dh6.Tables(0)
                    Frm_Devir.DGV_CEKSENET_YENI.Columns(0).Visible = False
                    ds6 = ElleFen.Baglanti.SorguDataSet(CEKSENET_AKTAR_HARIC_SORGU & eski_yil)
                Else
                    ds6 = ElleFen.Baglanti.SorguDataSet(CEKSENET_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_CEKSENET_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_CEKSENET_DEVIR.Columns.Clear()
                If ds6.Tables.Count > 0 Then
                    If ds6.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds6.Tables(0).Rows.Count - 1
                            CekSenetDevirListesi.Add(ds6.Tables(0).Rows(i).Item(CEKSENET_KOLON))
                        Next
                        Frm_Devir.DGV_CEKSENET_DEVIR.DataSource = ds6.Tables(0)
                        Frm_Devir.DGV_CEKSENET_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_CEKSENET_YENI.Text = CEKSENET_BASLIK_1
                Frm_Devir.LBL_CEKSENET_DEVIR.Text = CEKSENET_BASLIK_2
            End If

            If FATURA___TUMUNU_SIL = True Then
                Dim ds7, dh7 As DataSet
                ds7 = BosDataSetiGetir()
                dh7 = BosDataSetiGetir()
                If FATURA___BEKLEMEDE_OLAN_SIL = True Then
                    dh7 = ElleFen.Baglanti.SorguDataSet(FATURA_BEKLEMEDE_SORGU & YENI_YIL & FATURA_SORGU_SONU)
                Else
                    dh7 = ElleFen.Baglanti.SorguDataSet(FATURA_YENIYIL_SORGU_1 & DEVIRYIL & FATURA_YENIYIL_SORGU_2 & YENI_YIL & FATURA_SORGU_SONU)
                End If
                Frm_Devir.DGV_FATURA_YENI.DataSource = Nothing
                Frm_Devir.DGV_FATURA_YENI.Columns.Clear()
                If dh7.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh7.Tables(0).Rows.Count - 1
                        FaturaYeniYilListesi.Add(dh7.Tables(0).Rows(i).Item(FATURA_KOLON))
                    Next
                    Frm_Devir.DGV_FATURA_YENI.DataSource = dh7.Tables(0)
                    Frm_Devir.DGV_FATURA_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(FaturaYeniYilListesi, FATURA_AYRAC)
                    ds7 = ElleFen.Baglanti.SorguDataSet(FATURA_DEVIR_HARIC_SORGU & eski_yil)
                Else
                    ds7 = ElleFen.Baglanti.SorguDataSet(FATURA_DEVIR_SORGU & DEVIRYIL & DEVIR_SORGU_SONU)
                End If
                Frm_Devir.DGV_FATURA_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_FATURA_DEVIR.Columns.Clear()
                If ds7.Tables.Count > 0 Then
                    If ds7.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds7.Tables(0).Rows.Count - 1
                            FaturaDevirListesi.Add(ds7.Tables(0).Rows(i).Item(FATURA_KOLON))
                        Next
                        Frm_Devir.DGV_FATURA_DEVIR.DataSource = ds7.Tables(0)
                        Frm_Devir.DGV_FATURA_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_FATURA_YENI.Text = FATURA_BASLIK_1
                Frm_Devir.LBL_FATURA_DEVIR.Text = FATURA_BASLIK_2
            End If

            If FATURA___TUMUNU_AKTAR = True Then
                Dim ds7, dh7 As DataSet
                ds7 = BosDataSetiGetir()
                dh7 = BosDataSetiGetir()
                dh7 = ElleFen.Baglanti.SorguDataSet(FATURA_AKTAR_SORGU & YENI_YIL & FATURA_SORGU_SONU)
                Frm_Devir.DGV_FATURA_YENI.DataSource = Nothing
                Frm_Devir.DGV_FATURA_YENI.Columns.Clear()
                If dh7.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dh7.Tables(0).Rows.Count - 1
                        FaturaYeniYilListesi.Add(dh7.Tables(0).Rows(i).Item(FATURA_KOLON))
                    Next
                    Frm_Devir.DGV_FATURA_YENI.DataSource = dh7.Tables(0)
                    Frm_Devir.DGV_FATURA_YENI.Columns(0).Visible = False
                    eski_yil = ListeyiBirlestir(FaturaYeniYilListesi, FATURA_AYRAC)
                    ds7 = ElleFen.Baglanti.SorguDataSet(FATURA_DEVIR_HARIC_SORGU & eski_yil)
                End If
                Frm_Devir.DGV_FATURA_DEVIR.DataSource = Nothing
                Frm_Devir.DGV_FATURA_DEVIR.Columns.Clear()
                If ds7.Tables.Count > 0 Then
                    If ds7.Tables(0).Rows.Count > 0 Then
                        For i As Integer = 0 To ds7.Tables(0).Rows.Count - 1
                            FaturaDevirListesi.Add(ds7.Tables(0).Rows(i).Item(FATURA_KOLON))
                        Next
                        Frm_Devir.DGV_FATURA_DEVIR.DataSource = ds7.Tables(0)
                        Frm_Devir.DGV_FATURA_DEVIR.Columns(0).Visible = False
                    End If
                End If
                Frm_Devir.LBL_FATURA_YENI.Text = FATURA_BASLIK_1
                Frm_Devir.LBL_FATURA_DEVIR.Text = FATURA_BASLIK_2
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
End Namespace
