' Validates the form's fields for the movement type held in ElleFen.ToolboxProvider.cas, then
' calls one KSHR method for that type, and afterwards runs optional receipt printing, a Yes/No
' prompt, a Class_KayitGoster refresh, and either a field reset or closing the form.
' ElleFen.ToolboxProvider.nextVersion chooses between two check paths. Value 1 calls parameterless
' KSHR methods. Value 2 also reads a stored row through Class_KayitGoster.Sorgu and Baglanti,
' refuses to go on when FaturaKaydiVarMi reports invoice records, and passes IDs from that row to
' KSHR. Both paths write the entered document number into Class_KayitGoster.SeciliBelgeNo before
' BagliBelgeVarMi checks it. A failed check shows a message, focuses the control at fault and
' leaves the handler, so no post-save step runs.
Imports TorvoRio.GenelIslemler
Imports TorvoRio.FaturaIslemleri
Imports ElleFen.MySetProp
Imports ElleFen.MySetFunc

Namespace TorvoRio
Partial Public Class KASA_HAREKET_EKLE
    Inherits Form

    ''' <summary>
    ''' Every case runs its checks in a fixed order: the document combo, then the type-specific
    ''' field, then the cash box, then the same-box test for transfers in the first path, then the
    ''' linked-document test, and last the KSHR call. Each Exit Sub inside the Try leaves the whole
    ''' handler. The print, prompt, refresh and reset steps after End Try therefore run only when no
    ''' check fails and nothing throws.
    ''' </summary>
    Private Sub btnKaydet_Click(sender As Object, e As EventArgs) Handles Button_Kaydet.Click

        ' The Try covers the data lookups and every KSHR call. A failure in any of them goes to
        ' the Catch, so the post-save steps are skipped just as they are for a failed validation.
        Try

#Region "Certain Validations"

            ' Only the values 1 and 2 are handled. For any other nextVersion, or for a cas that
            ' matches none of the Case labels below, the Try body does nothing. Execution then
            ' falls through to printing, the prompt, KasaHarGetir and the reset, with no field
            ' checked and no KSHR call made.
            If ElleFen.ToolboxProvider.nextVersion = 1 Then

                ' The cas value is matched against the Cls_KasaHareket.Kasa_Hareket_Tipi members.
                ' Each Case repeats the shared checks and adds only the field its type needs, and
                ' each ends in a different KSHR method.
                Select Case ElleFen.ToolboxProvider.cas

                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gelir

                        ' Only the combo's Text is tested, not its SelectedValue. Any non-empty
                        ' text passes this check.
                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            ' The exit that follows happens whether or not Focus succeeds. The
                            ' Boolean result only records whether focus actually moved.
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        End If

                        ' Val reads leading digits and returns 0 for empty or non-numeric text. ""
                        ' and "abc" both give 0 and are refused. "0" is also refused, and that is
                        ' the value the reset below writes. "12 Merkez" gives 12 and passes.
                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        ' SeciliBelgeNo is assigned before the linked-document test. It keeps the
                        ' entered number even when the test blocks the save.
                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        ' BagliBelgeVarMi gets the entered number and the ISLEM_BILGI_ID member
                        ' for this movement type. A True result stops the save, and focus goes
                        ' back to the document number box.
                        If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Gelir_Ekle) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = Text_EvrakNo.Focus()
                            Exit Sub

                        Else
                            ' This line is reached only after every check for this type has
                            ' passed. An exception thrown inside SplitMenu ends in the Catch, so
                            ' neither printing nor the reset runs.
                            KSHR.SplitMenu()
                        End If

                    ' This case is the same as the one above. Only the ISLEM_BILGI_ID member
                    ' passed to BagliBelgeVarMi and the final KSHR.ClearContext call differ.
                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gider

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        End If

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Gider_Ekle) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = Text_EvrakNo.Focus()
                            Exit Sub

                        Else
                            KSHR.ClearContext()
                        End If

                    ' This type also needs cmbEslesenBelge. Because of the ElseIf, that combo is
                    ' tested only once cmbBelge has text, so when both are empty only the first
                    ' message appears.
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

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Cari_Nakit_Tahsilat) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = Text_EvrakNo.Focus()
                            Exit Sub

                        Else
                            ' BuildActivator runs only after the matched-document, cash box and
                            ' linked-document checks have all passed.
                            KSHR.BuildActivator()
                        End If

                    ' The checks are the same as in the collection case. The ISLEM_BILGI_ID member
                    ' and the final KSHR.DisableSolution call differ.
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

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Cari_Nakit_Odeme) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = Text_EvrakNo.Focus()
                            Exit Sub

                        Else
                            KSHR.DisableSolution()
                        End If

                    ' In place of a matched document, this type requires cmbKaynak to have text.
                    ' That field is tested only once cmbBelge is filled.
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

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Banka_Cekilen) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = Text_EvrakNo.Focus()
                            Exit Sub

                        Else
                            ' AddPage is reached only when the document, source, cash box and
                            ' linked-document checks have all passed.
                            KSHR.AddPage()
                        End If

                    ' The checks are the same as in the previous case and use the same cmbKaynak
                    ' message. This case uses its own ISLEM_BILGI_ID member and ends in
                    ' KSHR.ResolveMenu.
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

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Banka_Yatirilan) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = Text_EvrakNo.Focus()
                            Exit Sub

                        Else
                            KSHR.ResolveMenu()
                        End If

                    ' Transfer types need a second cash box in Combo_Kasa2. That combo is tested
                    ' only once cmbBelge has text, and Combo_Kasa1 is checked after it.
                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_Virman_Giris

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf Combo_Kasa2.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa2.Focus()
                            Exit Sub
                        End If

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        ' The bound values are compared, not the displayed texts. If both combos
                        ' carry the value 3, for example, the transfer is refused and focus moves
                        ' to Combo_Kasa2.
                        If Combo_Kasa1.SelectedValue = Combo_Kasa2.SelectedValue Then

                            Dim cevap As MsgBoxResult = MsgBox("Virman yapılacak kasa ile aynı kasa seçilemez.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa2.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Kasa_Virman_Giris) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = Text_EvrakNo.Focus()
                            Exit Sub

                        Else
                            ' SplitMemory is called only once both cash boxes are chosen, they
                            ' differ, and no linked document is found.
                            KSHR.SplitMemory()
                        End If

                    ' This case mirrors the incoming transfer. It uses its own ISLEM_BILGI_ID
                    ' member and ends in KSHR.DisposeOptions.
                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_virman_Cikis

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf Combo_Kasa2.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa2.Focus()
                            Exit Sub
                        End If

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        If Combo_Kasa1.SelectedValue = Combo_Kasa2.SelectedValue Then

                            Dim cevap As MsgBoxResult = MsgBox("Virman yapılacak kasa ile aynı kasa seçilemez.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa2.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Kasa_Virman_Cikis) Then

                            Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...", MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Dim odak As Boolean = Text_EvrakNo.Focus()
                            Exit Sub

                        Else
                            KSHR.DisposeOptions()
                        End If

                End Select

#End Region

#Region "Second Phase Validation"

            ElseIf ElleFen.ToolboxProvider.nextVersion = 2 Then

                ' In this path the same field checks run first. Two further steps then follow: the
                ' linked-document test depends on EskiBelgeNo, and a stored row is read to check
                ' for invoices and to supply the IDs passed to KSHR.
                Select Case ElleFen.ToolboxProvider.cas

                    ' The field checks match the first path. The linked-document test and the KSHR
                    ' call change as described in the lines below.
                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gelir

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        End If

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        ' The linked-document test runs only when the number differs from
                        ' Class_KayitGoster.EskiBelgeNo. If EskiBelgeNo is "A-100" and the box
                        ' still says "A-100", the test is skipped. If the box says "A-101",
                        ' BagliBelgeVarMi is asked.
                        If Text_EvrakNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Gelir_Ekle) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                     MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = Text_EvrakNo.Focus()
                                Exit Sub

                            End If
                        End If

                        ' FaturaKaydiVarMi must find no invoice record for this movement ID before
                        ' the Guncelle call runs; one that it finds refuses the edit, whatever the
                        ' answer, and leaves. Each VeriSetiGetir call runs the query behind
                        ' Sorgu and Baglanti again. If the query returns no row, Rows(0) throws
                        ' and the Catch below shows it and leaves without saving, printing or resetting.
                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Exit Sub

                        Else
                            ' CInt rounds to the nearest even integer and throws above
                            ' 2,147,483,647. A decimal ID of 12.5 would become 12. An overflow
                            ' would end in the Catch, which shows it.
                            KSHR.SplitMenu(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")))
                        End If

                    ' The checks are the same as in the income case in this path. They use the
                    ' expense ISLEM_BILGI_ID member and end in KSHR.ClearContext, which gets the
                    ' movement ID.
                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gider


                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        End If

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Text_EvrakNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Gider_Ekle) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                      MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = Text_EvrakNo.Focus()
                                Exit Sub

                            End If
                        End If

                        ' The ID read here goes through CDec for FaturaKaydiVarMi, while the call
                        ' further down reads the column again and converts it with CInt.
                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Exit Sub

                        Else
                            ' Here ClearContext takes the stored movement ID, whereas the first
                            ' path calls it with no argument.
                            KSHR.ClearContext(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")))
                        End If


                    ' Beyond the shared checks, this type needs cmbEslesenBelge, the same as in
                    ' the first path. Its KSHR call takes a customer ID as well.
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

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Text_EvrakNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Cari_Nakit_Tahsilat) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                        MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = Text_EvrakNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Exit Sub

                        Else
                            ' On a successful pass this branch runs the Sorgu query three times:
                            ' once for the invoice check and once for each argument here. If
                            ' CARI_ID holds DBNull, CInt throws and the Catch shows the error
                            ' before JoinToolbox is called.
                            KSHR.JoinToolbox(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")), CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("CARI_ID")))
                        End If

                    ' The checks are the same as in the collection case in this path. Its own
                    ' ISLEM_BILGI_ID member is used, and the final call is KSHR.CleanClient.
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

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Text_EvrakNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Cari_Nakit_Odeme) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                     MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = Text_EvrakNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Exit Sub

                        Else
                            ' CleanClient receives the movement ID and the CARI_ID from the same
                            ' query. A DBNull in either column throws during conversion, before
                            ' the call is made.
                            KSHR.CleanClient(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")), CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("CARI_ID")))
                        End If

                    ' This type requires cmbKaynak in place of a matched document. Its KSHR call
                    ' also takes BANKA_ID from the stored row.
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

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Text_EvrakNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Banka_Cekilen) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                         MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = Text_EvrakNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Exit Sub

                        Else
                            ' Both arguments come from fresh runs of the same query,
                            ' KASA_HAREKET_ID and BANKA_ID. A row whose BANKA_ID is DBNull fails
                            ' in CInt and ends in the Catch.
                            KSHR.ShowDialog(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")),
                                       CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("BANKA_ID")))

                        End If

                    ' The checks are the same as in the withdrawal case in this path. Its own
                    ' ISLEM_BILGI_ID member is used, and the movement and bank IDs are passed to
                    ' KSHR.ExtractCommand.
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

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Text_EvrakNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Banka_Yatirilan) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                          MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = Text_EvrakNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Exit Sub

                        Else
                            KSHR.ExtractCommand(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")),
                                         CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("BANKA_ID")))
                        End If

                    ' In this path the transfer checks cover only Combo_Kasa2 having text and
                    ' Combo_Kasa1 being set. There is no same-cash-box comparison here, so the two
                    ' combos may hold the same value when this call is reached.
                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_Virman_Giris

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf Combo_Kasa2.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa2.Focus()
                            Exit Sub
                        End If

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Text_EvrakNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Kasa_Virman_Giris) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                       MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = Text_EvrakNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Exit Sub

                        Else
                            ' Both arguments are read from the KASA_HAREKET_ID column, so
                            ' SaveSymbol gets the same number twice.
                            KSHR.SaveSymbol(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")),
                                         CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")))
                        End If

                    ' This case mirrors the incoming transfer in this path, with no same-box
                    ' comparison. It uses its own ISLEM_BILGI_ID member, and both AddToolbar
                    ' arguments are read from KASA_HAREKET_ID.
                    Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_virman_Cikis

                        If cmbBelge.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = cmbBelge.Focus()
                            Exit Sub

                        ElseIf Combo_Kasa2.Text = "" Then
                            Dim cevap As MsgBoxResult = MsgBox("Belge seçilmelidir !.",
                                                              MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa2.Focus()
                            Exit Sub
                        End If

                        If Val(Combo_Kasa1.Text) = 0 Or Combo_Kasa1.Text = "" Then

                            Dim cevap As MsgBoxResult = MsgBox("Kasa seçimi yapmalısınız.", MsgBoxStyle.Exclamation, "DİKKAT")
                            Dim odak As Boolean = Combo_Kasa1.Focus()
                            Exit Sub

                        End If

                        Class_KayitGoster.SeciliBelgeNo = Text_EvrakNo.Text
                        If Text_EvrakNo.Text <> Class_KayitGoster.EskiBelgeNo Then
                            If Class_KayitGoster.BagliBelgeVarMi(Text_EvrakNo.Text, Class_KayitGoster.ISLEM_BILGI_ID.KASA___Kasa_Virman_Cikis) Then

                                Dim cevap As MsgBoxResult = MsgBox("Zaten Bağlı Başka Bir Belgeniz Var!...",
                                                                       MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                                Dim odak As Boolean = Text_EvrakNo.Focus()
                                Exit Sub

                            End If
                        End If

                        If FaturaKaydiVarMi(CDec(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID"))) Then

                            Dim cevap As MsgBoxResult = MsgBox("Bu Belgeye ait ilgili fatura kayıtları mevcut olduğundan değişiklik yapılamaz" & vbNewLine &
                        " Önce buraya bağlı fatura kayıtları silinmelidir." & vbNewLine &
"Devam etmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
                            Exit Sub

                        Else
                            KSHR.AddToolbar(CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")),
                                         CInt(VeriSetiGetir(Class_KayitGoster.Sorgu, Class_KayitGoster.Baglanti).Tables(0).Rows(0)("KASA_HAREKET_ID")))
                        End If

                End Select

            End If

#End Region

        Catch ex As Exception
            ' Any exception raised above ends here. The user sees its message, and the print,
            ' prompt, refresh and reset steps after the Try are all skipped.
            MsgBox(ex.Message, MsgBoxStyle.Critical, TSDiler.gstrUyari)
            Exit Sub
        End Try

        ' This line is reached only when the Try ended without an exit. The receipt call receives
        ' the same cas value that chose the validation case.
        If CheckBox_Yazdir.Checked Then
            KSHR.MAKBUZ_YAZDIR(1, ElleFen.ToolboxProvider.cas)
        End If
        ' The answer is stored in sonuc. Execution continues to the refresh and reset below
        ' whichever button is pressed.
        Dim sonuc As MsgBoxResult = MsgBox(TSDiler.gstrBuBsGuncellemekIst, MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, TSDiler.gstrUyari)
        ' The refresh runs on every path that gets this far, before the form is either reset or
        ' closed.
        Class_KayitGoster.KasaHarGetir()
        ' When the checkbox is ticked, the form stays open with its fields reset for the next
        ' entry. Otherwise it closes and the list on KASA_ANA is reloaded.
        If Check_Temizle.Checked Then
            DT_TARIH.Value = Now.Date
            ' Today's date is turned into text, joined with the long time string and parsed back
            ' by CDate. The round trip relies on the current culture formatting and parsing these
            ' values the same way.
            DT_SAAT.Value = CDate(Now.Date & " " & Now.ToLongTimeString)
            Text_Aciklama.Text = ""
            ' Writing "0" leaves Combo_Kasa1 in a state that the Val check refuses. A new cash box
            ' must be chosen before the next save.
            Combo_Kasa1.Text = CStr(0)
            ' The document combo goes back to KasaIslemBilgi.VarsayilanBelge rather than being
            ' emptied. If that default is a valid item, the next save passes the cmbBelge check.
            cmbBelge.SelectedValue = KasaIslemBilgi.VarsayilanBelge
            cmbEslesenBelge.Text = ""
            cmbKaynak.Text = ""
            Combo_Kasa2.Text = ""
        Else
            ' Close does not end this method, so KASA_HAREKET_ARA still runs after the form is
            ' closed.
            Me.Close()
            KASA_ANA.KASA_HAREKET_ARA()
        End If
    End Sub
End Class
End Namespace
