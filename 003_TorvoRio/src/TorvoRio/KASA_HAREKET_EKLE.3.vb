Imports TorvoRio.GenelIslemler
Imports TorvoRio.FaturaIslemleri
Imports ElleFen.MySetProp
Imports ElleFen.MySetFunc

Namespace TorvoRio
Partial Public Class KASA_HAREKET_EKLE
    Inherits Form

    ''' <summary>
    ''' Validates the entry and then saves it according to the movement type. IslemTuru 1 leads to
    ''' the Kaydet methods and 2 leads to the Guncelle methods. A failed check shows a message,
    ''' moves focus and leaves before anything is saved or printed. An IslemTuru other than 1 or 2
    ''' saves nothing, yet it still reaches the print, prompt and reset steps below.
    ''' </summary>
    Private Sub btnKaydet_Click(sender As Object, e As EventArgs)

        Try

#Region "Certain Validations"

            ' Every case checks in the same order: the document, then the type's own field, then
            ' the cash account, then the linked-document lookup. The save call is reached only
            ' when all of these pass.
            If KasaIslemBilgi.IslemTuru = 1 Then

                Select Case KasaIslemBilgi.HareketTipi

                    ' General income and general expense need only a document and a cash account.
                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gelir

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            ' Focus returns False when the control cannot take focus. The result
                            ' is not used, and the exit happens either way.
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        End If

                        ' Val reads only leading digits. An empty box, "0" and "abc" all give 0
                        ' and count as no cash account, while "12abc" passes as 12. Or evaluates
                        ' both sides, and neither side throws.
                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        ' This is stored before the lookup. It keeps this number even when the
                        ' lookup rejects it and the method leaves.
                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        ' Each case passes its own ISLEM_BILGI_ID. A new movement type needs its
                        ' own ID both here and in the update block.
                        If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.GENEL_GELIR) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = txtBelgeNo.Focus()
                            Exit Sub

                        Else
                            kasaHareket.GenelGelirKaydet()
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gider

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.GENEL_GIDER) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = txtBelgeNo.Focus()
                            Exit Sub

                        Else
                            kasaHareket.GenelGiderKaydet()
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Cari_Nakit_Tahsilat

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbEslesenBelge.Text = "" Then
                            ' Customer receipts and payments also need a matched document, which
                            ' is picked with the document-select button.
                            Dim cevap As MsgBoxResult = MsgBox("Belge seç butonu ile belge eşleştirin....!.",
MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbEslesenBelge.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.CARI_TAHSILAT) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = txtBelgeNo.Focus()
                            Exit Sub

                        Else
                            kasaHareket.CariTahsilatKaydet()
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Cari_Nakit_Odeme

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbEslesenBelge.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seç butonu ile belge eşleştirin....!.",
MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbEslesenBelge.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.CARI_ODEME) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = txtBelgeNo.Focus()
                            Exit Sub

                        Else
                            kasaHareket.CariOdemeKaydet()
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Bankadan_Cekilen

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbKaynak.Text = "" Then
                            ' Bank withdrawals and deposits also need a source selection before
                            ' the cash account is checked.
                            Dim cevap As MsgBoxResult = MsgBox("Bankadan Çekilen Kaynak Bilgisi Seçilmelidir",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbKaynak.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.BANKADAN_CEKILEN) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = txtBelgeNo.Focus()
                            Exit Sub

                        Else
                            kasaHareket.BankadanCekilenKaydet()
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Bankaya_Yatirilan

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbKaynak.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Bankadan Çekilen Kaynak Bilgisi Seçilmelidir",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbKaynak.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.BANKAYA_YATIRILAN) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = txtBelgeNo.Focus()
                            Exit Sub

                        Else
                            kasaHareket.BankayaYatirilanKaydet()
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_Virman_Giris

                        ' Cash transfers in and out also need the other cash account chosen in
                        ' cmbVirmanKasa.
                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbVirmanKasa.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbVirmanKasa.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        If cmbBelge.SelectedValue = cmbVirmanKasa.SelectedValue Then

                            Dim cevap As MsgBoxResult = MsgBox("Virman yapılacak kasa ile aynı kasa seçilemez.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbVirmanKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA_VIRMAN_GIRIS) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = txtBelgeNo.Focus()
                            Exit Sub

                        Else
                            kasaHareket.VirmanGirisKaydet()
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_virman_Cikis

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbVirmanKasa.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbVirmanKasa.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        If cmbBelge.SelectedValue = cmbVirmanKasa.SelectedValue Then

                            Dim cevap As MsgBoxResult = MsgBox("Virman yapılacak kasa ile aynı kasa seçilemez.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbVirmanKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA_VIRMAN_CIKIS) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = txtBelgeNo.Focus()
                            Exit Sub

                        Else
                            kasaHareket.VirmanCikisKaydet()
                        End If

                End Select

#End Region

#Region "Second Phase Validation"

            ElseIf KasaIslemBilgi.IslemTuru = 2 Then

                ' The update path repeats the same field checks. It adds the link lookup only for
                ' a changed number, and an invoice check before each Guncelle call.
                Select Case KasaIslemBilgi.HareketTipi

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gelir

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        ' Only a changed document number is checked for an existing link. Keeping
                        ' the record's stored number skips the lookup.
                        If txtBelgeNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.GENEL_GELIR) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                     MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = txtBelgeNo.Focus()
                                Exit Sub

                            End If
                        End If

                        ' FaturaKaydiVarMi must find no invoice record for this movement ID before
                        ' the Guncelle call runs. Each VeriSetiGetir call runs the query behind
                        ' Sorgu and Baglanti again. If the query returns no row, Rows(0) throws
                        ' and the Catch below leaves without saving, printing or resetting.
                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)

                        Else
                            ' CInt rounds to the nearest even integer and throws above
                            ' 2,147,483,647. A decimal ID of 12.5 would become 12. An overflow
                            ' would end in the silent Catch exit.
                            kasaHareket.GenelGelirGuncelle(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")))
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gider


                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If txtBelgeNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.GENEL_GIDER) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                      MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = txtBelgeNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)

                        Else
                            kasaHareket.GenelGiderGuncelle(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")))
                        End If


                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Cari_Nakit_Tahsilat

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbEslesenBelge.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seç butonu ile belge eşleştirin....!.",
MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbEslesenBelge.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If txtBelgeNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.CARI_TAHSILAT) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                        MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = txtBelgeNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)

                        Else
                            ' Each argument runs the query again. The movement ID and CARI_ID
                            ' therefore come from two separate reads, and both take the first row.
                            kasaHareket.CariTahsilatGuncelle(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")), CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("CARI_ID")))
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Cari_Nakit_Odeme


                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbEslesenBelge.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seç butonu ile belge eşleştirin....!.",
MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbEslesenBelge.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If txtBelgeNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.CARI_ODEME) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                     MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = txtBelgeNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)

                        Else
                            kasaHareket.CariOdemeGuncelle(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")), CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("CARI_ID")))
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Bankadan_Cekilen

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbKaynak.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Bankadan Çekilen Kaynak Bilgisi Seçilmelidir",
                                                                  MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbKaynak.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If txtBelgeNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.BANKADAN_CEKILEN) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                         MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = txtBelgeNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)

                        Else
                            ' The movement ID and BANKA_ID come from two separate runs of the same
                            ' query, each reading its first row.
                            kasaHareket.BankadanCekilenGuncelle(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")),
                                       CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("BANKA_ID")))

                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Bankaya_Yatirilan

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbKaynak.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Bankadan Çekilen Kaynak Bilgisi Seçilmelidir",
                                                                  MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbKaynak.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If txtBelgeNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.BANKAYA_YATIRILAN) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                          MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = txtBelgeNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)

                        Else
                            kasaHareket.BankayaYatirilanGuncelle(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")),
                                         CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("BANKA_ID")))
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_Virman_Giris

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbVirmanKasa.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbVirmanKasa.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If txtBelgeNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA_VIRMAN_GIRIS) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                       MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = txtBelgeNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)

                        Else
                            kasaHareket.VirmanGirisGuncelle(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")),
                                         CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")))
                        End If

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_virman_Cikis

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf cmbVirmanKasa.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbVirmanKasa.Focus()
                            Exit Sub
                        End If

                        If Val(txtKasa.Text) = 0 Or txtKasa.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = txtKasa.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = txtBelgeNo.Text
                        If txtBelgeNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(txtBelgeNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA_VIRMAN_CIKIS) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                       MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = txtBelgeNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)

                        Else
                            kasaHareket.VirmanCikisGuncelle(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")),
                                         CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")))
                        End If

                End Select

            End If

#End Region

        Catch ex As Exception
            ' Any exception raised above ends here. The user sees no message, and the print,
            ' prompt, refresh and reset steps after the Try are all skipped.
            Exit Sub
        End Try

        ' This point is reached only when the Try finished without an exception and no check left
        ' early.
        If chkYazdir.Checked Then
            KasaFisiYazdir(kasaHareket, 1, KasaIslemBilgi.HareketTipi)
        End If
        Dim sonuc As MsgBoxResult = MsgBox(TSDiler.gstrBuBsGuncellemekIst, MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
        ' KasaHarGetir runs after every completed save or update, before the form is reset or
        ' closed.
        Class_KayitGoster.KasaHarGetir()
        ' When chkYeniKayit is checked, the form stays open and is cleared for another entry.
        ' Otherwise it closes.
        If chkYeniKayit.Checked Then
            dtpTarih.Value = Now.Date
            ' VB turns a Date with a midnight time into date-only text. This line therefore joins
            ' today's date with the long time string and parses the result back using the current
            ' culture.
            dtpSaat.Value = CDate(Now.Date & " " & Now.ToLongTimeString)
            txtAciklama.Text = ""
            ' A value of "0" fails the Val check above, so the next entry must pick a cash account
            ' again.
            txtKasa.Text = CStr(0)
            ' The document returns to the default rather than being cleared, so the next entry
            ' starts with it selected.
            cmbBelge.SelectedValue = KasaIslemBilgi.VarsayilanBelge
            cmbEslesenBelge.Text = ""
            cmbKaynak.Text = ""
            cmbVirmanKasa.Text = ""
        Else
            ' Close does not end this method, so the list refresh on the next line still runs
            ' after the form closes.
            Me.Close()
            KASA_HAREKET_LISTE.KasaHareketleriniYenile()
        End If
    End Sub
End Class
End Namespace
