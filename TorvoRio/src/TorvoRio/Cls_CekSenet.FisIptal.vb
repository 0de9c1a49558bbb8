' Reads a cheque or promissory-note record and the voucher it sits on, then derives payment-type
' codes from the record's type (0 or 1) and its document type (1 or 6). SplitMenu acts on these:
' it re-saves the linked cash voucher and the cheque/note voucher, then recalculates row totals,
' voucher totals and per-party totals. DisposeOptions only gathers the same values, and the only
' class fields it assigns are FisNo and CariID. Both methods share class-level state such as
' CariID, CID, CID_Old, KurBilgiSabitle and ListelemeTarihAraligi. In both, the cash voucher can
' only be found after the cheque/note voucher is read, because it is looked up by that voucher's
' SIRANO.
Namespace TorvoRio
Partial Public Class Cls_CekSenet

    ''' <summary>
    ''' Builds the same lookups SplitMenu uses (status, type, party, amounts, payment codes, cash
    ''' voucher) but saves nothing and does not use KasaFisID. FisTuru chooses the direction: 0
    ''' gives IslemTipi "C", and any other value gives "D".
    ''' </summary>
    Friend Sub DisposeOptions(ByVal FisID As Long, ByVal CekSenetID As Long, ByVal FisTuru As Long, Optional ByVal KasaFisID As Long = 0)
        Dim FRM As CEK_SENET_EKLE = My.Forms.CEK_SENET_EKLE
        ' Draws the next sequence number for this voucher type into the class field FisNo before
        ' any record is read.
        FisNo = FIS_SIRANO_AL(FISTUR_SAHsisCekSenetFisi)
        Dim CekSenetDurum As Integer = ST_CEKSENET_BUL(CekSenetID, "DURUM")
        Dim CekSenetTur As Integer = ST_CEKSENET_BUL(CekSenetID, "CEKSENETTURU")
        Dim CekSenetBelgeTur As Integer = ST_CEKSENET_BUL(CekSenetID, "CEKBELGETURID")
        CariID = CariIDBul(FisID, FISTUR_SAHsisCekSenetFisi, "CARIID")
        Dim IslemTipi As Char = If(FisTuru = 0, "C", "D")
        Dim CariAdi As String = ST_CARI_BUL(CariID, "CARIADI")
        Dim DT_CekSenet As DataSet = ST_CEKSENET_SATIR(CariID, FISTUR_SAHsisCekSenetFisi, FisID)


        ' The second argument depends on FisTuru: 1 when it is 0, otherwise 8 here and 2 on the
        ' next line. SplitMenu uses the same pair with the two calls in the opposite order.
        Dim CekCesitID As Long = ST_CEKSENET_CESIT_BUL(CariID, If(FisTuru = 0, 1, 8), CekSenetBelgeTur)
        Dim CekCesitID1 As Long = ST_CEKSENET_CESIT_BUL(CariID, If(FisTuru = 0, 1, 2), CekSenetBelgeTur)


        Dim dtAdat As DataSet = ST_ALISFIS_BILGILERI(FISTUR_Tahsilat, , FisID, , 6, FISTUR_SAHsisCekSenetFisi)
        Dim dtAdat2 As DataSet = ST_FATURA_ADAT(CariID, , FISTUR_SAHsisCekSenetFisi, FisID)
        ' The total is the TL amount plus TOPLAMTUTAR_ORJ from the first row of each maturity
        ' dataset, with an empty table adding 0. For example, 1000 + 50 with an empty second table
        ' gives 1050.
        Dim FisTutar As Double = ST_CEKSENET_TL_BUL(CariID, FISTUR_SAHsisCekSenetFisi, FisID) + If(dtAdat.Tables(0).Rows.Count > 0, dtAdat.Tables(0).Rows(0).Item("TOPLAMTUTAR_ORJ"), 0) + If(dtAdat2.Tables(0).Rows.Count > 0, dtAdat2.Tables(0).Rows(0).Item("TOPLAMTUTAR_ORJ"), 0)




        Dim ODEME_TIP_ID1 As Integer = ST_CEKSENET_BUL(CekSenetID, "CEKSENETTURU")
        ' Stays 0 (the Integer default) unless the type is 0 or 1 and the document type is 1 or 6.
        ' For example, type 0 with document type 6 gives ODEYONT_CEK_ALINANSENET, while document
        ' type 2 leaves it 0.
        Dim ODEME_TIP_ID2 As Integer
        If ODEME_TIP_ID1 = 0 And CekSenetBelgeTur = 1 Then ODEME_TIP_ID2 = ODEYONT_CEK_ALINANCEK
        If ODEME_TIP_ID1 = 0 And CekSenetBelgeTur = 6 Then ODEME_TIP_ID2 = ODEYONT_CEK_ALINANSENET
        If ODEME_TIP_ID1 = 1 And CekSenetBelgeTur = 1 Then ODEME_TIP_ID2 = ODEYONT_CEK_VERILENCEK
        If ODEME_TIP_ID1 = 1 And CekSenetBelgeTur = 6 Then ODEME_TIP_ID2 = ODEYONT_CEK_VERILENSENET


        Dim CekSenetDurum1 As Integer = ST_CEKSENET_BUL(CekSenetID, "DURUM")


        Dim DT_FIS As DataSet = ST_FIS_GENEL(, FisID,, FISTUR_SAHsisCekSenetFisi)
        ' The cash voucher is matched by the SIRANO of the cheque/note voucher. Both lookups need
        ' at least one row, or Rows(0) throws.
        Dim DT_FIS1 As DataSet = ST_FIS_GENEL(, DT_FIS.Tables(0).Rows(0).Item("SIRANO"),, FISTUR_Kasa_CekFisi, , Kasalar.nextVersion)

        ' The former payment type comes from the record linked on the cash voucher, using that
        ' voucher's own CEKBELGETURID, not the current record's.
        Dim ESKI_ODEME_TIP_ID1 As Integer = ST_CEKSENET_BUL(DT_FIS1.Tables(0).Rows(0).Item("CEKSENETID"), "CEKSENETTURU")
        Dim ESKI_ODEME_TIP_ID2 As Integer
        If ESKI_ODEME_TIP_ID1 = 0 And DT_FIS1.Tables(0).Rows(0).Item("CEKBELGETURID") = 1 Then ESKI_ODEME_TIP_ID2 = ODEYONT_CEK_ALINANCEK
        If ESKI_ODEME_TIP_ID1 = 0 And DT_FIS1.Tables(0).Rows(0).Item("CEKBELGETURID") = 6 Then ESKI_ODEME_TIP_ID2 = ODEYONT_CEK_ALINANSENET
        If ESKI_ODEME_TIP_ID1 = 1 And DT_FIS1.Tables(0).Rows(0).Item("CEKBELGETURID") = 1 Then ESKI_ODEME_TIP_ID2 = ODEYONT_CEK_VERILENCEK
        If ESKI_ODEME_TIP_ID1 = 1 And DT_FIS1.Tables(0).Rows(0).Item("CEKBELGETURID") = 6 Then ESKI_ODEME_TIP_ID2 = ODEYONT_CEK_VERILENSENET

        Dim ESKI_FisTutar1 As Double = ST_CEKSENET_TL_BUL(CariID, FISTUR_SAHsisCekSenetFisi, FisID)

    End Sub

    ''' <summary>
    ''' Rewrites the cheque/note voucher FisID and its linked cash voucher, then refreshes the
    ''' dependent totals. CekSenetID = 0 and any other value take separate paths. The payment code
    ''' computed here, before the Select, comes from the CekSenetID passed in and is not affected by
    ''' the re-lookup in Case Else.
    ''' </summary>
    Friend Sub SplitMenu(ByVal FisID As Long, ByVal CekSenetID As Long, Optional ByVal KasaFisID As Long = 0)
        If KasaFisID = CikisEfektGirisID Then KasaFisID = CikisEfektCikisID
        Dim FRM As CEK_SENET_EKLE = My.Forms.CEK_SENET_EKLE


        Dim CekSenetDurum1 As Integer = ST_CEKSENET_BUL(CekSenetID, "DURUM")
        Dim CekSenetBelgeTur As Integer = ST_CEKSENET_BUL(CekSenetID, "CEKBELGETURID")
        Dim FisTuru As Integer = ST_CEKSENET_BUL(CekSenetID, "CEKSENETTURU")
        Dim ODEME_TIP_ID2 As Integer
        If FisTuru = 0 And CekSenetBelgeTur = 1 Then ODEME_TIP_ID2 = ODEYONT_CEK_ALINANCEK
        If FisTuru = 0 And CekSenetBelgeTur = 6 Then ODEME_TIP_ID2 = ODEYONT_CEK_ALINANSENET
        If FisTuru = 1 And CekSenetBelgeTur = 1 Then ODEME_TIP_ID2 = ODEYONT_CEK_VERILENCEK
        If FisTuru = 1 And CekSenetBelgeTur = 6 Then ODEME_TIP_ID2 = ODEYONT_CEK_VERILENSENET
        ' Either DURUM value leads to the same transfer call with mode 7, so it always runs before
        ' the vouchers are read below.
        If CekSenetDurum1 = SENET_KULLANILDI Then
            BILGI_KAYIT_DOKUM_AKTAR(FISTUR_SAHsisCekSenetFisi, FisID, FisID,, 7, FRM.TabPage_Bilgileri, Class_CekSenet_Listesi.nextVersion)


        Else
            BILGI_KAYIT_DOKUM_AKTAR(FISTUR_SAHsisCekSenetFisi, FisID, FisID,, 7, FRM.TabPage_Bilgileri, Class_CekSenet_Listesi.nextVersion)
        End If
        ' Unlike DisposeOptions, this read passes Class_CekSenet_Listesi.nextVersion. The cash
        ' voucher read after it still uses Kasalar.nextVersion.
        Dim DT_FIS As DataSet = ST_FIS_GENEL(, FisID,, FISTUR_SAHsisCekSenetFisi, , Class_CekSenet_Listesi.nextVersion)
        Dim DT_FIS1 As DataSet = ST_FIS_GENEL(, DT_FIS.Tables(0).Rows(0).Item("SIRANO"),, FISTUR_Kasa_CekFisi, , Kasalar.nextVersion)
        Dim ESKI_ODEME_TIP_ID1 As Integer = ST_CEKSENET_BUL(DT_FIS1.Tables(0).Rows(0).Item("CEKSENETID"), "CEKSENETTURU")
        Dim ESKI_ODEME_TIP_ID2 As Integer
        ' Here the former code pairs the cash voucher record's type with the current record's
        ' document type, while Case Else below uses the cash voucher's own CEKBELGETURID.
        If ESKI_ODEME_TIP_ID1 = 0 And CekSenetBelgeTur = 1 Then ESKI_ODEME_TIP_ID2 = ODEYONT_CEK_ALINANCEK
        If ESKI_ODEME_TIP_ID1 = 0 And CekSenetBelgeTur = 6 Then ESKI_ODEME_TIP_ID2 = ODEYONT_CEK_ALINANSENET
        If ESKI_ODEME_TIP_ID1 = 1 And CekSenetBelgeTur = 1 Then ESKI_ODEME_TIP_ID2 = ODEYONT_CEK_VERILENCEK
        If ESKI_ODEME_TIP_ID1 = 1 And CekSenetBelgeTur = 6 Then ESKI_ODEME_TIP_ID2 = ODEYONT_CEK_VERILENSENET


        CariID = CariIDBul(FisID, FISTUR_SAHsisCekSenetFisi, "CARIID")

        Select Case CekSenetID
            Case 0
                CariID = CariIDBul(FisID, FISTUR_SAHsisCekSenetFisi, "CARIID")
                Dim IslemTipi As Char = If(ST_CEKSENET_BUL(CekSenetID, "DURUM") = 0, "C", "D")
                Dim CekSenetTur As Integer = ST_CEKSENET_BUL(CekSenetID, "DURUM")
                Dim dtAdat As DataSet = ST_ALISFIS_BILGILERI(FISTUR_Tahsilat, , FisID, , 6, FISTUR_SAHsisCekSenetFisi)
                Dim dtAdat2 As DataSet = ST_FATURA_ADAT(CariID, , FISTUR_SAHsisCekSenetFisi, FisID)
                Dim FisTutar As Double = ST_CEKSENET_TL_BUL(CariID, FISTUR_SAHsisCekSenetFisi, FisID) + If(dtAdat.Tables(0).Rows.Count > 0, dtAdat.Tables(0).Rows(0).Item("TOPLAMTUTAR_ORJ"), 0) + If(dtAdat2.Tables(0).Rows.Count > 0, dtAdat2.Tables(0).Rows(0).Item("TOPLAMTUTAR_ORJ"), 0)
                Dim FisTutar1 As Double = ST_CEKSENET_TL_BUL(CariID, FISTUR_SAHsisCekSenetFisi, FisID)
                Dim CariAdi As String = ST_CARI_BUL(CariID, "CARIADI")
                Dim CariKodu As String = ST_CARI_BUL(CariID, "CARIKOD")


                ' Exchange-rate figures are computed from the maturity datasets read just above,
                ' before either voucher is saved.
                KUR_HESAPLA_Dokum(FisTuru, "", dtAdat, dtAdat2)

                Dim FisTurID1 As Long = FISTUR_SAHsisCekSenetFisi
                Dim FisTurID As Long = FISTUR_Kasa_CekFisi
                Dim CekSenetFisTurID As Long = FISTUR_CekSenetCekFisi

                ' The cash voucher is saved first, then the cheque/note voucher under
                ' FISTUR_CekSenetCekFisi. Both saves use the form's information tab and
                ' KurBilgiSabitle.
                Kasalar.FisKaydetDokum(DT_FIS1, FisTurID, FRM.TabPage_Bilgileri, KurBilgiSabitle)
                Class_CekSenet_Listesi.FisKaydetDokum(DT_FIS, CekSenetFisTurID, FRM.TabPage_Bilgileri, KurBilgiSabitle)
                ' Re-read after saving so that DT_FIS holds the stored state, not the copy that
                ' was passed to the save.
                DT_FIS = ST_FIS_GENEL(, FisID,, FISTUR_SAHsisCekSenetFisi, , Class_CekSenet_Listesi.nextVersion)
                ListelemeTarihAraligi = 0

                SAHSIKART_KAYDET(CariID)
                SAHSIKART_KAYDET(CariID)

                ' The maturity datasets are fetched again after the saves, so the row and voucher
                ' totals are computed from the saved data.
                CariID = CariIDBul(FisID, FISTUR_SAHsisCekSenetFisi, "CARIID")
                Dim dtADAT1 As DataSet = ST_ALISFIS_BILGILERI(FISTUR_Tahsilat, , FisID, , 6, FISTUR_SAHsisCekSenetFisi)
                Dim dtAdatSon2 As DataSet = ST_FATURA_ADAT(CariID, , FISTUR_SAHsisCekSenetFisi, FisID)
                SatirToplamlariniGuncelle(FISTUR_SAHsisCekSenetFisi, FisID, "TUTAR_CEKSENET")
                FisToplamlariniGuncelle(FISTUR_SAHsisCekSenetFisi, FisID, dtADAT1, dtAdatSon2)

                ' Party totals are refreshed for both the current payment code and the former one.
                ' When the two codes are equal, the same code is refreshed twice.
                UrunSayfasiToplamlariniGuncelle(CariID, ODEME_TIP_ID2)
                UrunSayfasiToplamlariniGuncelle(CariID, ESKI_ODEME_TIP_ID2)





            Case Else
                CariID = CariIDBul(FisID, FISTUR_SAHsisCekSenetFisi, "CARIID")
                ' The record ID is replaced with the one found on the FISTUR_CekSenetCekFisi
                ' voucher, and the lookups below read that record.
                CekSenetID = CekSenetIDBul(FisID, FISTUR_CekSenetCekFisi)

                Dim IslemTipi As Char = If(ST_CEKSENET_BUL(CekSenetID, "DURUM") = 0, "C", "D")
                Dim CekSenetDurum As Integer = ST_CEKSENET_BUL(CekSenetID, "DURUM")
                Dim CekSenetTur As Integer = ST_CEKSENET_BUL(CekSenetID, "CEKSENETTURU")
                CekSenetBelgeTur = ST_CEKSENET_BUL(CekSenetID, "CEKBELGETURID")
                Dim CariAdi As String = ST_CARI_BUL(CariID, "CARIADI")
                Dim CariKodu As String = ST_CARI_BUL(CariID, "CARIKOD")
                Dim DT_CekSenet As DataSet = ST_CEKSENET_SATIR(CariID, FISTUR_CekSenetCekFisi, FisID)
                Dim DT_CekSenet1 As DataSet = ST_CEKSENET_SATIR(CariID, FISTUR_SAHsisCekSenetFisi, FisID,, 1)
                ' Passing FisID 0 with the record ID selects by record. The mode-3 row's
                ' BAGLI_FISID is read later, so this dataset must not be empty.
                Dim DT_CekSenet2 As DataSet = ST_CEKSENET_SATIR(CariID, FISTUR_SAHsisCekSenetFisi, 0, CekSenetID, 3)
                Dim CekCesitID As Long = ST_CEKSENET_CESIT_BUL(CariID, If(FisTuru = 0, 1, 2), CekSenetBelgeTur)
                Dim CekCesitID1 As Long = ST_CEKSENET_CESIT_BUL(CariID, If(FisTuru = 0, 1, 8), CekSenetBelgeTur)


                Dim dtAdat As DataSet = ST_ALISFIS_BILGILERI(FISTUR_Tahsilat, , FisID, , 6, FISTUR_SAHsisCekSenetFisi)
                Dim dtAdat2 As DataSet = ST_FATURA_ADAT(CariID, , FISTUR_SAHsisCekSenetFisi, FisID)
                Dim FisTutar As Double = ST_CEKSENET_TL_BUL(CariID, FISTUR_SAHsisCekSenetFisi, FisID) + If(dtAdat.Tables(0).Rows.Count > 0, dtAdat.Tables(0).Rows(0).Item("TOPLAMTUTAR_ORJ"), 0) + If(dtAdat2.Tables(0).Rows.Count > 0, dtAdat2.Tables(0).Rows(0).Item("TOPLAMTUTAR_ORJ"), 0)
                Dim FisTutar1 As Double = ST_CEKSENET_TL_BUL(CariID, FISTUR_SAHsisCekSenetFisi, FisID)


                ' DT_FIS1 was read before the Select, so this former code comes from the same cash
                ' voucher as ESKI_ODEME_TIP_ID2 but is paired with that voucher's own document
                ' type.
                Dim ESKI_ODEME_TIP_ID3 As Integer = ST_CEKSENET_BUL(DT_FIS1.Tables(0).Rows(0).Item("CEKSENETID"), "CEKSENETTURU")
                Dim ESKI_ODEME_TIP_ID4 As Integer
                If ESKI_ODEME_TIP_ID3 = 0 And DT_FIS1.Tables(0).Rows(0).Item("CEKBELGETURID") = 1 Then ESKI_ODEME_TIP_ID4 = ODEYONT_CEK_ALINANCEK
                If ESKI_ODEME_TIP_ID3 = 0 And DT_FIS1.Tables(0).Rows(0).Item("CEKBELGETURID") = 6 Then ESKI_ODEME_TIP_ID4 = ODEYONT_CEK_ALINANSENET
                If ESKI_ODEME_TIP_ID3 = 1 And DT_FIS1.Tables(0).Rows(0).Item("CEKBELGETURID") = 1 Then ESKI_ODEME_TIP_ID4 = ODEYONT_CEK_VERILENCEK
                If ESKI_ODEME_TIP_ID3 = 1 And DT_FIS1.Tables(0).Rows(0).Item("CEKBELGETURID") = 6 Then ESKI_ODEME_TIP_ID4 = ODEYONT_CEK_VERILENSENET


                KUR_HESAPLA_Dokum(FisTuru, "", dtAdat, dtAdat2)
                Dim FisTurID1 As Long = FISTUR_Kasa_CekFisi
                Dim FisTurID As Long = FISTUR_SAHsisCekSenetFisi

                Dim CekSenetFisTurID As Long = FISTUR_CekSenetCekFisi
                Dim DT_CekSenetFis As DataSet = ST_FIS_GENEL(FISTUR_CekSenetCekFisi, DT_CekSenet2.Tables(0).Rows(0).Item("BAGLI_FISID"),, FISTUR_CekSenetCekFisi,, 1)
                ' The save order matches Case 0 (cash voucher first), but here the cheque/note
                ' voucher is saved under FISTUR_SAHsisCekSenetFisi.
                Kasalar.FisKaydetDokum(DT_FIS1, FisTurID1, FRM.TabPage_Bilgileri, KurBilgiSabitle)
                Class_CekSenet_Listesi.FisKaydetDokum(DT_FIS, FisTurID, FRM.TabPage_Bilgileri, KurBilgiSabitle)

                CariID = CariIDBul(FisID, FISTUR_SAHsisCekSenetFisi, "CARIID")

                ListelemeTarihAraligi = 0
                Dim dtADAT1 As DataSet = ST_ALISFIS_BILGILERI(FISTUR_Tahsilat, , FisID, , 6, FISTUR_SAHsisCekSenetFisi)
                Dim dtAdatSon2 As DataSet = ST_FATURA_ADAT(CariID, , FISTUR_SAHsisCekSenetFisi, FisID)

                SatirToplamlariniGuncelle(FISTUR_SAHsisCekSenetFisi, FisID, "TUTAR_CEKSENET")
                FisToplamlariniGuncelle(FISTUR_SAHsisCekSenetFisi, FisID, dtADAT1, dtAdatSon2)
                SAHSIKART_KAYDET(CariID)
                ' Both the current party and the class field CID_Old are re-saved, so a party that
                ' was changed away from also gets its card updated.
                SAHSIKART_KAYDET(CID_Old)


                UrunSayfasiToplamlariniGuncelle(CariID, ODEME_TIP_ID2)
                UrunSayfasiToplamlariniGuncelle(CariID, ESKI_ODEME_TIP_ID4)


                ' Party movements are refreshed using the class field CID together with the
                ' current CariID, FisTurID (FISTUR_SAHsisCekSenetFisi) and FisTuru, with the final
                ' flag set to True.
                CARI_HAREKET_YENILEMEK(CariAdi, CariKodu, CID, CariID, FisTurID,, FisTuru, True)

        End Select

    End Sub


End Class
End Namespace
