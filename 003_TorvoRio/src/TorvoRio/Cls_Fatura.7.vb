Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_Fatura

    Friend Sub DisposeOptions(ByVal e As Long)
        Dim Dt As New DataSet
        Dim Stok_Fisi As New DataSet
        Dim kasadetay As New DataSet
        Dim faturadetay As New DataSet
        Dim musteridetay As New DataSet
        Dim bankadetay As New DataSet
        Dim Odeme_Plani As New DataSet

        With My.Forms.FATURA_HAREKET

            faturadetay = DataSet_Getir(NodeService.SplitMenu(59180) & e & NodeService.SplitMenu(2067))
            Select Case Fatura_Hareket_Turu
                Case Cls_Fatura.Fatura_Hareket_Tipi.MALALIMIOP
                    FormMain.Display_Fatura(NodeService.SplitMenu(233061), NodeService.SplitMenu(59291), CType(IconSet.SplitMenu(79400), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(79404), FormMain.eFrmType), FormMain._cls_Fatura_Odeme_Plani, Nothing, Nothing)
                    FormMain.Cls_SQL_Fatura.Odeme_Kaydet(e, FormMain.firstCaption, Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), CDec(IconSet.SplitMenu(79408)), CLng(.cmbKasa.SelectedValue), .cmbKasa.Text, nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79412) <> 0, IconSet.SplitMenu(79416) <> 0, .txtAciklama.Text, IconSet.SplitMenu(79420))
                    Dt = DataSet_Getir(NodeService.SplitMenu(59304) & e)
                    FormMain.Cls_SQL_Fatura.Odeme_Durumu_Guncelle(e)
                    kasadetay = DataSet_Getir(NodeService.SplitMenu(59482) & .cmbKasa.SelectedValue & NodeService.SplitMenu(2067))
                    FormMain.Cls_SQL_Kasa.Bakiye_Guncelle(CLng(.cmbKasa.SelectedValue), NodeService.SplitMenu(26465), nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79424) <> 0)
                    FormMain.Cls_SQL_Kasa.Hareket_Ekle(Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), FormMain.firstCaption, NodeService.SplitMenu(60175), .txtAciklama.Text, nextVersion.ParaCevir(.txtTutar.Text), CLng(kasadetay.Tables(IconSet.SplitMenu(79428)).Rows(IconSet.SplitMenu(79432)).Item(NodeService.SplitMenu(26465))), CStr(kasadetay.Tables(IconSet.SplitMenu(79436)).Rows(IconSet.SplitMenu(79440)).Item(NodeService.SplitMenu(52214))), CStr(kasadetay.Tables(IconSet.SplitMenu(79444)).Rows(IconSet.SplitMenu(79448)).Item(NodeService.SplitMenu(52233))))
                    musteridetay = DataSet_Getir(NodeService.SplitMenu(59620) & faturadetay.Tables(IconSet.SplitMenu(79452)).Rows(IconSet.SplitMenu(79456)).Item(NodeService.SplitMenu(59733)))
                    FormMain.Cls_SQL_Cari.Bakiye_Guncelle(CLng(musteridetay.Tables(IconSet.SplitMenu(79460)).Rows(IconSet.SplitMenu(79464)).Item(NodeService.SplitMenu(8725))), NodeService.SplitMenu(8725), nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79468) <> 0)
                    FormMain.Cls_SQL_Cari.Hareket_Ekle(Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), FormMain.firstCaption, NodeService.SplitMenu(60175), .txtAciklama.Text, nextVersion.ParaCevir(.txtTutar.Text), CLng(musteridetay.Tables(IconSet.SplitMenu(79472)).Rows(IconSet.SplitMenu(79476)).Item(NodeService.SplitMenu(8725))), CStr(musteridetay.Tables(IconSet.SplitMenu(79480)).Rows(IconSet.SplitMenu(79484)).Item(NodeService.SplitMenu(8986))), CStr(musteridetay.Tables(IconSet.SplitMenu(79488)).Rows(IconSet.SplitMenu(79492)).Item(NodeService.SplitMenu(8743))))
                Case Cls_Fatura.Fatura_Hareket_Tipi.MALSATISOP
                    FormMain.Display_Fatura(NodeService.SplitMenu(233152), NodeService.SplitMenu(59291), CType(IconSet.SplitMenu(79496), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(79500), FormMain.eFrmType), FormMain._cls_Fatura_Odeme_Plani, Nothing, Nothing)
                    FormMain.Cls_SQL_Fatura.Odeme_Kaydet(e, FormMain.firstCaption, Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), CDec(IconSet.SplitMenu(79504)), CLng(.cmbBanka.SelectedValue), .cmbBanka.Text, nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79508) <> 0, IconSet.SplitMenu(79512) <> 0, .txtAciklama.Text, IconSet.SplitMenu(79516))
                    Dt = DataSet_Getir(NodeService.SplitMenu(59304) & e)
                    FormMain.Cls_SQL_Fatura.Odeme_Durumu_Guncelle(e)
                    bankadetay = DataSet_Getir(NodeService.SplitMenu(4093) & .cmbBanka.SelectedValue & NodeService.SplitMenu(2067))
                    FormMain.Cls_SQL_Banka.Bakiye_Guncelle(CLng(.cmbBanka.SelectedValue), NodeService.SplitMenu(4257), nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79520) <> 0)
                    FormMain.Cls_SQL_Banka.Hareket_Ekle(Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), FormMain.firstCaption, NodeService.SplitMenu(60204), .txtAciklama.Text, nextVersion.ParaCevir(.txtTutar.Text), CLng(bankadetay.Tables(IconSet.SplitMenu(79524)).Rows(IconSet.SplitMenu(79528)).Item(NodeService.SplitMenu(4257))), CStr(bankadetay.Tables(IconSet.SplitMenu(79532)).Rows(IconSet.SplitMenu(79536)).Item(NodeService.SplitMenu(4274))), CStr(bankadetay.Tables(IconSet.SplitMenu(79540)).Rows(IconSet.SplitMenu(79544)).Item(NodeService.SplitMenu(4328))))
                    musteridetay = DataSet_Getir(NodeService.SplitMenu(59620) & faturadetay.Tables(IconSet.SplitMenu(79548)).Rows(IconSet.SplitMenu(79552)).Item(NodeService.SplitMenu(59733)))
                    FormMain.Cls_SQL_Cari.Bakiye_Guncelle(CLng(musteridetay.Tables(IconSet.SplitMenu(79556)).Rows(IconSet.SplitMenu(79560)).Item(NodeService.SplitMenu(8725))), NodeService.SplitMenu(8725), nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79564) <> 0)
                    FormMain.Cls_SQL_Cari.Hareket_Ekle(Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), FormMain.firstCaption, NodeService.SplitMenu(60204), .txtAciklama.Text, nextVersion.ParaCevir(.txtTutar.Text), CLng(musteridetay.Tables(IconSet.SplitMenu(79568)).Rows(IconSet.SplitMenu(79572)).Item(NodeService.SplitMenu(8725))), CStr(musteridetay.Tables(IconSet.SplitMenu(79576)).Rows(IconSet.SplitMenu(79580)).Item(NodeService.SplitMenu(8986))), CStr(musteridetay.Tables(IconSet.SplitMenu(79584)).Rows(IconSet.SplitMenu(79588)).Item(NodeService.SplitMenu(8743))))
                Case Cls_Fatura.Fatura_Hareket_Tipi.SATISIADEOP
                    FormMain.Display_Fatura(NodeService.SplitMenu(233245), NodeService.SplitMenu(59291), CType(IconSet.SplitMenu(79592), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(79596), FormMain.eFrmType), FormMain._cls_Fatura_Odeme_Plani, Nothing, Nothing)
                    faturadetay = DataSet_Getir(NodeService.SplitMenu(59180) & e & NodeService.SplitMenu(2067))
                    musteridetay = DataSet_Getir(NodeService.SplitMenu(59620) & faturadetay.Tables(IconSet.SplitMenu(79600)).Rows(IconSet.SplitMenu(79604)).Item(NodeService.SplitMenu(59733)))
                    FormMain.Cls_SQL_CekSenet.Cek_Ekle(Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), FormMain.firstCaption, .txtBelgeNo.Text, Tarih_Formatla(.dtpVade.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), .txtAciklama.Text, NodeService.SplitMenu(59797), NodeService.SplitMenu(60229), CInt(.nudAdet.Value), .txtBanka.Text, nextVersion.ParaCevir(.txtTutar.Text), CLng(musteridetay.Tables(IconSet.SplitMenu(79608)).Rows(IconSet.SplitMenu(79612)).Item(NodeService.SplitMenu(8725))), CStr(musteridetay.Tables(IconSet.SplitMenu(79616)).Rows(IconSet.SplitMenu(79620)).Item(NodeService.SplitMenu(8986))), CStr(musteridetay.Tables(IconSet.SplitMenu(79624)).Rows(IconSet.SplitMenu(79628)).Item(NodeService.SplitMenu(8743))))
                    Dim Yeni_ID As Long = FormMain.Cls_SQL_CekSenet.Son_ID_Getir()
                    FormMain.Cls_SQL_CekSenet.Detay_Ekle(Yeni_ID, IconSet.SplitMenu(79632), .Deger1, .Deger2, .Deger3, .Deger4, .Deger5, .Deger6, .Deger7, .Deger8, .Deger9, .Deger10, .Deger11, .Deger12, .Deger13, .Deger14, .Deger15)
                    FormMain.Cls_SQL_CekSenet.Hareket_Ekle(Yeni_ID, Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), CDec(IconSet.SplitMenu(79636)), CInt(faturadetay.Tables(IconSet.SplitMenu(79640)).Rows(IconSet.SplitMenu(79644)).Item(NodeService.SplitMenu(59733))), CStr(faturadetay.Tables(IconSet.SplitMenu(79648)).Rows(IconSet.SplitMenu(79652)).Item(NodeService.SplitMenu(59839))), nextVersion.ParaCevir(.txtTutar.Text))
                    Odeme_Plani = DataSet_Getir(NodeService.SplitMenu(59876))
                    FormMain.Cls_SQL_Fatura.Odeme_Kaydet(e, FormMain.firstCaption, Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), CDec(IconSet.SplitMenu(79656)), CLng(Odeme_Plani.Tables(IconSet.SplitMenu(79660)).Rows(IconSet.SplitMenu(79664)).Item(IconSet.SplitMenu(79668))), CStr(Odeme_Plani.Tables(IconSet.SplitMenu(79672)).Rows(IconSet.SplitMenu(79676)).Item(IconSet.SplitMenu(79680))), nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79684) <> 0, IconSet.SplitMenu(79688) <> 0, .txtAciklama.Text, IconSet.SplitMenu(79692))
                    Dt = DataSet_Getir(NodeService.SplitMenu(59304) & e)
                    FormMain.Cls_SQL_Fatura.Odeme_Durumu_Guncelle(e)
                    musteridetay = DataSet_Getir(NodeService.SplitMenu(233334) & faturadetay.Tables(IconSet.SplitMenu(79696)).Rows(IconSet.SplitMenu(79700)).Item(NodeService.SplitMenu(59733)))
                    FormMain.Cls_SQL_Cari.Bakiye_Guncelle(CLng(musteridetay.Tables(IconSet.SplitMenu(79704)).Rows(IconSet.SplitMenu(79708)).Item(NodeService.SplitMenu(8725))), NodeService.SplitMenu(8725), nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79712) <> 0)
                    FormMain.Cls_SQL_Cari.Hareket_Ekle(Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), FormMain.firstCaption, NodeService.SplitMenu(60229), .txtAciklama.Text, nextVersion.ParaCevir(.txtTutar.Text), CLng(musteridetay.Tables(IconSet.SplitMenu(79716)).Rows(IconSet.SplitMenu(79720)).Item(NodeService.SplitMenu(8725))), CStr(musteridetay.Tables(IconSet.SplitMenu(79724)).Rows(IconSet.SplitMenu(79728)).Item(NodeService.SplitMenu(8986))), CStr(musteridetay.Tables(IconSet.SplitMenu(79732)).Rows(IconSet.SplitMenu(79736)).Item(NodeService.SplitMenu(8743))))
                Case Cls_Fatura.Fatura_Hareket_Tipi.IADESATISOP
                    FormMain.Display_Fatura(NodeService.SplitMenu(233447), NodeService.SplitMenu(59291), CType(IconSet.SplitMenu(79740), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(79744), FormMain.eFrmType), FormMain._cls_Fatura_Odeme_Plani, Nothing, Nothing)
                    faturadetay = DataSet_Getir(NodeService.SplitMenu(59180) & e & NodeService.SplitMenu(2067))
                    musteridetay = DataSet_Getir(NodeService.SplitMenu(59620) & faturadetay.Tables(IconSet.SplitMenu(79748)).Rows(IconSet.SplitMenu(79752)).Item(NodeService.SplitMenu(59733)))
                    FormMain.Cls_SQL_CekSenet.Senet_Ekle(Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), FormMain.firstCaption, .txtBelgeNo.Text, Tarih_Formatla(.dtpVade.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), .txtAciklama.Text, NodeService.SplitMenu(59797), NodeService.SplitMenu(60250), CInt(.nudAdet.Value), .txtBanka.Text, nextVersion.ParaCevir(.txtTutar.Text), CLng(musteridetay.Tables(IconSet.SplitMenu(79756)).Rows(IconSet.SplitMenu(79760)).Item(NodeService.SplitMenu(8725))), CStr(musteridetay.Tables(IconSet.SplitMenu(79764)).Rows(IconSet.SplitMenu(79768)).Item(NodeService.SplitMenu(8986))), CStr(musteridetay.Tables(IconSet.SplitMenu(79772)).Rows(IconSet.SplitMenu(79776)).Item(NodeService.SplitMenu(8743))))
                    Dim Yeni_ID As Long = FormMain.Cls_SQL_CekSenet.Son_ID_Getir()
                    FormMain.Cls_SQL_CekSenet.Detay_Ekle(Yeni_ID, IconSet.SplitMenu(79780), .Deger1, .Deger2, .Deger3, .Deger4, .Deger5, .Deger6, .Deger7, .Deger8, .Deger9, .Deger10, .Deger11, .Deger12, .Deger13, .Deger14, .Deger15)
                    FormMain.Cls_SQL_CekSenet.Hareket_Ekle(Yeni_ID, Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), CDec(IconSet.SplitMenu(79784)), CInt(faturadetay.Tables(IconSet.SplitMenu(79788)).Rows(IconSet.SplitMenu(79792)).Item(NodeService.SplitMenu(59733))), CStr(faturadetay.Tables(IconSet.SplitMenu(79796)).Rows(IconSet.SplitMenu(79800)).Item(NodeService.SplitMenu(59839))), nextVersion.ParaCevir(.txtTutar.Text))
                    Odeme_Plani = DataSet_Getir(NodeService.SplitMenu(59876))
                    FormMain.Cls_SQL_Fatura.Odeme_Kaydet(e, FormMain.firstCaption, Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), CDec(IconSet.SplitMenu(79804)), CLng(Odeme_Plani.Tables(IconSet.SplitMenu(79808)).Rows(IconSet.SplitMenu(79812)).Item(IconSet.SplitMenu(79816))), CStr(Odeme_Plani.Tables(IconSet.SplitMenu(79820)).Rows(IconSet.SplitMenu(79824)).Item(IconSet.SplitMenu(79828))), nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79832) <> 0, IconSet.SplitMenu(79836) <> 0, .txtAciklama.Text, IconSet.SplitMenu(79840))
                    Dt = DataSet_Getir(NodeService.SplitMenu(59304) & e)
                    FormMain.Cls_SQL_Fatura.Odeme_Durumu_Guncelle(e)
                    musteridetay = DataSet_Getir(NodeService.SplitMenu(59620) & faturadetay.Tables(IconSet.SplitMenu(79844)).Rows(IconSet.SplitMenu(79848)).Item(NodeService.SplitMenu(59733)))
                    FormMain.Cls_SQL_Cari.Bakiye_Guncelle(CLng(musteridetay.Tables(IconSet.SplitMenu(79852)).Rows(IconSet.SplitMenu(79856)).Item(NodeService.SplitMenu(8725))), NodeService.SplitMenu(8725), nextVersion.ParaCevir(.txtTutar.Text), IconSet.SplitMenu(79860) <> 0)
                    FormMain.Cls_SQL_Cari.Hareket_Ekle(Tarih_Formatla(.dtpTarih.Value.ToShortDateString()) & NodeService.SplitMenu(1259) & .dtpSaat.Value.ToLongTimeString(), FormMain.firstCaption, NodeService.SplitMenu(60250), .txtAciklama.Text, nextVersion.ParaCevir(.txtTutar.Text), CLng(musteridetay.Tables(IconSet.SplitMenu(79864)).Rows(IconSet.SplitMenu(79868)).Item(NodeService.SplitMenu(8725))), CStr(musteridetay.Tables(IconSet.SplitMenu(79872)).Rows(IconSet.SplitMenu(79876)).Item(NodeService.SplitMenu(8986))), CStr(musteridetay.Tables(IconSet.SplitMenu(79880)).Rows(IconSet.SplitMenu(79884)).Item(NodeService.SplitMenu(8743))))
            End Select
        End With
    End Sub

End Class
End Namespace
