Imports ElleFen

Namespace TorvoRio
Partial Public Class KASA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Private Sub KASA_HAREKET_EKLE_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        FormSecenek.Ayarla(Me, SayiSabitleri.Al(184784) <> 0)
        ' Each movement type sets its own window size, panel size, field visibility and captions.
        ' A type with no Case here keeps the designer layout.
        Select Case Genel.HareketTipi
            ' The general income and expense cases change no numbered caption other than the
            ' title, so BirinciEtiket keeps its designer text.
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gelir
                FormBoyut.Ayarla(Me, New Size(SayiSabitleri.Al(184788), SayiSabitleri.Al(184792)))
                KontrolBoyut.Ayarla(AnaPanel.Getir(Me), New Size(SayiSabitleri.Al(184796), SayiSabitleri.Al(184800)))
                Gorunurluk.Ayarla(DorduncuKutu.Getir(Me), SayiSabitleri.Al(184804) <> 0)
                Gorunurluk.Ayarla(IkinciEtiket.Getir(Me), SayiSabitleri.Al(184808) <> 0)
                Gorunurluk.Ayarla(BirinciKutu.Getir(Me), SayiSabitleri.Al(184812) <> 0)
                Gorunurluk.Ayarla(IkinciKutu.Getir(Me), SayiSabitleri.Al(184816) <> 0)
                Gorunurluk.Ayarla(UcuncuKutu.Getir(Me), SayiSabitleri.Al(184820) <> 0)
                Gorunurluk.Ayarla(BirinciEtiket.Getir(Me), SayiSabitleri.Al(184824) <> 0)
                Yazi.Ayarla(BaslikEtiketi.Getir(Me), MetinSabitleri.Al(323220))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gider
                FormBoyut.Ayarla(Me, New Size(SayiSabitleri.Al(184828), SayiSabitleri.Al(184832)))
                KontrolBoyut.Ayarla(AnaPanel.Getir(Me), New Size(SayiSabitleri.Al(184836), SayiSabitleri.Al(184840)))
                Gorunurluk.Ayarla(DorduncuKutu.Getir(Me), SayiSabitleri.Al(184844) <> 0)
                Gorunurluk.Ayarla(IkinciEtiket.Getir(Me), SayiSabitleri.Al(184848) <> 0)
                Gorunurluk.Ayarla(BirinciKutu.Getir(Me), SayiSabitleri.Al(184852) <> 0)
                Gorunurluk.Ayarla(IkinciKutu.Getir(Me), SayiSabitleri.Al(184856) <> 0)
                Gorunurluk.Ayarla(UcuncuKutu.Getir(Me), SayiSabitleri.Al(184860) <> 0)
                Gorunurluk.Ayarla(BirinciEtiket.Getir(Me), SayiSabitleri.Al(184864) <> 0)
                Yazi.Ayarla(BaslikEtiketi.Getir(Me), MetinSabitleri.Al(323373))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Cari_Nakit_Tahsilat
                FormBoyut.Ayarla(Me, New Size(SayiSabitleri.Al(184868), SayiSabitleri.Al(184872)))
                KontrolBoyut.Ayarla(AnaPanel.Getir(Me), New Size(SayiSabitleri.Al(184876), SayiSabitleri.Al(184880)))
                Gorunurluk.Ayarla(DorduncuKutu.Getir(Me), SayiSabitleri.Al(184884) <> 0)
                Gorunurluk.Ayarla(IkinciEtiket.Getir(Me), SayiSabitleri.Al(184888) <> 0)
                Gorunurluk.Ayarla(BirinciKutu.Getir(Me), SayiSabitleri.Al(184892) <> 0)
                ' UcuncuEtiket is shown or hidden only for the two customer cases. Other types
                ' leave it as the designer set it.
                Gorunurluk.Ayarla(UcuncuEtiket.Getir(Me), SayiSabitleri.Al(184896) <> 0)
                Gorunurluk.Ayarla(IkinciKutu.Getir(Me), SayiSabitleri.Al(184900) <> 0)
                Gorunurluk.Ayarla(UcuncuKutu.Getir(Me), SayiSabitleri.Al(184904) <> 0)
                Gorunurluk.Ayarla(BirinciEtiket.Getir(Me), SayiSabitleri.Al(184908) <> 0)
                ' Both customer cases use the same caption for BirinciEtiket. Only the title
                ' differs.
                Yazi.Ayarla(BirinciEtiket.Getir(Me), MetinSabitleri.Al(328651))
                Yazi.Ayarla(BaslikEtiketi.Getir(Me), MetinSabitleri.Al(376527))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Cari_Nakit_Odeme
                FormBoyut.Ayarla(Me, New Size(SayiSabitleri.Al(184912), SayiSabitleri.Al(184916)))
                KontrolBoyut.Ayarla(AnaPanel.Getir(Me), New Size(SayiSabitleri.Al(184920), SayiSabitleri.Al(184924)))
                Gorunurluk.Ayarla(DorduncuKutu.Getir(Me), SayiSabitleri.Al(184928) <> 0)
                Gorunurluk.Ayarla(IkinciEtiket.Getir(Me), SayiSabitleri.Al(184932) <> 0)
                Gorunurluk.Ayarla(BirinciKutu.Getir(Me), SayiSabitleri.Al(184936) <> 0)
                Gorunurluk.Ayarla(UcuncuEtiket.Getir(Me), SayiSabitleri.Al(184940) <> 0)
                Gorunurluk.Ayarla(IkinciKutu.Getir(Me), SayiSabitleri.Al(184944) <> 0)
                Gorunurluk.Ayarla(UcuncuKutu.Getir(Me), SayiSabitleri.Al(184948) <> 0)
                Gorunurluk.Ayarla(BirinciEtiket.Getir(Me), SayiSabitleri.Al(184952) <> 0)
                Yazi.Ayarla(BirinciEtiket.Getir(Me), MetinSabitleri.Al(328651))
                Yazi.Ayarla(BaslikEtiketi.Getir(Me), MetinSabitleri.Al(376572))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Bankadan_Cekilen
                FormBoyut.Ayarla(Me, New Size(SayiSabitleri.Al(184956), SayiSabitleri.Al(184960)))
                KontrolBoyut.Ayarla(AnaPanel.Getir(Me), New Size(SayiSabitleri.Al(184964), SayiSabitleri.Al(184968)))
                Gorunurluk.Ayarla(DorduncuKutu.Getir(Me), SayiSabitleri.Al(184972) <> 0)
                Gorunurluk.Ayarla(IkinciEtiket.Getir(Me), SayiSabitleri.Al(184976) <> 0)
                Gorunurluk.Ayarla(IkinciKutu.Getir(Me), SayiSabitleri.Al(184980) <> 0)
                ' DorduncuEtiket is set only in the two bank cases.
                Gorunurluk.Ayarla(DorduncuEtiket.Getir(Me), SayiSabitleri.Al(184984) <> 0)
                Gorunurluk.Ayarla(BirinciKutu.Getir(Me), SayiSabitleri.Al(184988) <> 0)
                Gorunurluk.Ayarla(UcuncuKutu.Getir(Me), SayiSabitleri.Al(184992) <> 0)
                Gorunurluk.Ayarla(BirinciEtiket.Getir(Me), SayiSabitleri.Al(184996) <> 0)
                ' Both bank cases share the BirinciEtiket caption. Only the title differs.
                Yazi.Ayarla(BirinciEtiket.Getir(Me), MetinSabitleri.Al(223424))
                Yazi.Ayarla(BaslikEtiketi.Getir(Me), MetinSabitleri.Al(376611))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Bankaya_Yatirilan
                FormBoyut.Ayarla(Me, New Size(SayiSabitleri.Al(185000), SayiSabitleri.Al(185004)))
                KontrolBoyut.Ayarla(AnaPanel.Getir(Me), New Size(SayiSabitleri.Al(185008), SayiSabitleri.Al(185012)))
                Gorunurluk.Ayarla(DorduncuKutu.Getir(Me), SayiSabitleri.Al(185016) <> 0)
                Gorunurluk.Ayarla(IkinciEtiket.Getir(Me), SayiSabitleri.Al(185020) <> 0)
                Gorunurluk.Ayarla(IkinciKutu.Getir(Me), SayiSabitleri.Al(185024) <> 0)
                Gorunurluk.Ayarla(DorduncuEtiket.Getir(Me), SayiSabitleri.Al(185028) <> 0)
                Gorunurluk.Ayarla(BirinciKutu.Getir(Me), SayiSabitleri.Al(185032) <> 0)
                Gorunurluk.Ayarla(UcuncuKutu.Getir(Me), SayiSabitleri.Al(185036) <> 0)
                Gorunurluk.Ayarla(BirinciEtiket.Getir(Me), SayiSabitleri.Al(185040) <> 0)
                Yazi.Ayarla(BirinciEtiket.Getir(Me), MetinSabitleri.Al(223424))
                Yazi.Ayarla(BaslikEtiketi.Getir(Me), MetinSabitleri.Al(376660))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_Virman_Giris
                FormBoyut.Ayarla(Me, New Size(SayiSabitleri.Al(185044), SayiSabitleri.Al(185048)))
                KontrolBoyut.Ayarla(AnaPanel.Getir(Me), New Size(SayiSabitleri.Al(185052), SayiSabitleri.Al(185056)))
                Gorunurluk.Ayarla(DorduncuKutu.Getir(Me), SayiSabitleri.Al(185060) <> 0)
                Gorunurluk.Ayarla(IkinciEtiket.Getir(Me), SayiSabitleri.Al(185064) <> 0)
                Gorunurluk.Ayarla(UcuncuKutu.Getir(Me), SayiSabitleri.Al(185068) <> 0)
                ' BesinciEtiket is set only in the two transfer cases.
                Gorunurluk.Ayarla(BesinciEtiket.Getir(Me), SayiSabitleri.Al(185072) <> 0)
                Gorunurluk.Ayarla(BirinciKutu.Getir(Me), SayiSabitleri.Al(185076) <> 0)
                Gorunurluk.Ayarla(IkinciKutu.Getir(Me), SayiSabitleri.Al(185080) <> 0)
                Gorunurluk.Ayarla(BirinciEtiket.Getir(Me), SayiSabitleri.Al(185084) <> 0)
                ' The transfer-in and transfer-out cases swap the captions of BirinciEtiket and
                ' AltinciEtiket, so the same two boxes mean source and target in opposite order.
                ' Changing one case means changing the other to match.
                Yazi.Ayarla(BirinciEtiket.Getir(Me), MetinSabitleri.Al(376711))
                Yazi.Ayarla(AltinciEtiket.Getir(Me), MetinSabitleri.Al(376732))
                Yazi.Ayarla(BaslikEtiketi.Getir(Me), MetinSabitleri.Al(357759))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_virman_Cikis
                FormBoyut.Ayarla(Me, New Size(SayiSabitleri.Al(185088), SayiSabitleri.Al(185092)))
                KontrolBoyut.Ayarla(AnaPanel.Getir(Me), New Size(SayiSabitleri.Al(185096), SayiSabitleri.Al(185100)))
                Gorunurluk.Ayarla(DorduncuKutu.Getir(Me), SayiSabitleri.Al(185104) <> 0)
                Gorunurluk.Ayarla(IkinciEtiket.Getir(Me), SayiSabitleri.Al(185108) <> 0)
                Gorunurluk.Ayarla(UcuncuKutu.Getir(Me), SayiSabitleri.Al(185112) <> 0)
                Gorunurluk.Ayarla(BesinciEtiket.Getir(Me), SayiSabitleri.Al(185116) <> 0)
                Gorunurluk.Ayarla(BirinciKutu.Getir(Me), SayiSabitleri.Al(185120) <> 0)
                Gorunurluk.Ayarla(IkinciKutu.Getir(Me), SayiSabitleri.Al(185124) <> 0)
                Gorunurluk.Ayarla(BirinciEtiket.Getir(Me), SayiSabitleri.Al(185128) <> 0)
                Yazi.Ayarla(BirinciEtiket.Getir(Me), MetinSabitleri.Al(376732))
                Yazi.Ayarla(AltinciEtiket.Getir(Me), MetinSabitleri.Al(376711))
                Yazi.Ayarla(BaslikEtiketi.Getir(Me), MetinSabitleri.Al(357798))
        End Select
        ' The lists are filled only in this operation state. In any other state they stay unbound,
        ' even though the Select above has already made some of them visible.
        If Genel.IslemDurumu = SayiSabitleri.Al(185132) Then
            ' This empty DataSet is replaced by the query result on the next line and is never
            ' used itself.
            Dim ds1 As DataSet = VeriSeti.Olustur()
            ds1 = Veritabani.Sorgula(MetinSabitleri.Al(371952))
            VeriKaynagi.Ayarla(BirinciKutu.Getir(Me), Tablo.Getir(Tablolar.Getir(ds1), SayiSabitleri.Al(185136)))
            GosterilenAlan.Ayarla(BirinciKutu.Getir(Me), MetinSabitleri.Al(8743))
            DegerAlani.Ayarla(BirinciKutu.Getir(Me), MetinSabitleri.Al(8725))
            ' The default is chosen only when the table has more rows than the threshold, so a
            ' short or empty result leaves the box with no selection.
            If SatirSayisi.Getir(Satirlar.Getir(Tablo.Getir(Tablolar.Getir(ds1), SayiSabitleri.Al(185140)))) > SayiSabitleri.Al(185144) Then SeciliDeger.Ayarla(BirinciKutu.Getir(Me), Varsayilan.Secim)
            Dim ds2 As DataSet = VeriSeti.Olustur()
            ds2 = Veritabani.Sorgula(MetinSabitleri.Al(223435))
            VeriKaynagi.Ayarla(IkinciKutu.Getir(Me), Tablo.Getir(Tablolar.Getir(ds2), SayiSabitleri.Al(185148)))
            GosterilenAlan.Ayarla(IkinciKutu.Getir(Me), MetinSabitleri.Al(4328))
            DegerAlani.Ayarla(IkinciKutu.Getir(Me), MetinSabitleri.Al(4257))
            ' A stored default is applied only above the threshold, so an unset default never
            ' forces a selection.
            If Ayarlar.VarsayilanDeger > SayiSabitleri.Al(185152) Then SeciliNesne.Ayarla(IkinciKutu.Getir(Me), Ayarlar.VarsayilanDeger)
            Dim ds3 As DataSet = VeriSeti.Olustur()
            ' The query text is the constant followed by Genel.SeciliID as text, so this list
            ' changes with the current selection. If the join returns Nothing, an empty string is
            ' passed instead.
            ds3 = Veritabani.Sorgula(If(Metin.Birlestir(MetinSabitleri.Al(376753), MetneCevir.Cevir(Genel.SeciliID)), ""))
            VeriKaynagi.Ayarla(UcuncuKutu.Getir(Me), Tablo.Getir(Tablolar.Getir(ds3), SayiSabitleri.Al(185156)))
            GosterilenAlan.Ayarla(UcuncuKutu.Getir(Me), MetinSabitleri.Al(52233))
            DegerAlani.Ayarla(UcuncuKutu.Getir(Me), MetinSabitleri.Al(26465))
            SeciliDeger.Ayarla(UcuncuKutu.Getir(Me), Varsayilan.Secim)
            ' The third box already holds the table from the previous query, so reusing ds3 here
            ' does not change what that box shows; only the variable is reassigned.
            ds3 = VeriSeti.Olustur()
            ds3 = Veritabani.Sorgula(MetinSabitleri.Al(223309))
            VeriKaynagi.Ayarla(DorduncuKutu.Getir(Me), Tablo.Getir(Tablolar.Getir(ds3), SayiSabitleri.Al(185160)))
            GosterilenAlan.Ayarla(DorduncuKutu.Getir(Me), MetinSabitleri.Al(52233))
            DegerAlani.Ayarla(DorduncuKutu.Getir(Me), MetinSabitleri.Al(26465))
            ' The fourth box preselects the same Genel.SeciliID that filtered the third box's
            ' query, so both boxes point at one record when a selection exists.
            If Genel.SeciliID > SayiSabitleri.Al(185164) Then SeciliNesne.Ayarla(DorduncuKutu.Getir(Me), Genel.SeciliID)
        End If
    End Sub

    ''' <summary>
    ''' The button only sets the form state from a constant; no data is read or checked here.
    ''' </summary>
    Private Sub Buton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        FormDurum.Ayarla(Me, SayiSabitleri.Al(185168) <> 0)
    End Sub
End Class
End Namespace
