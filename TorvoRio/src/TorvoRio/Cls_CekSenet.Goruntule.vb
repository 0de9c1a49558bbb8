' Reads records from the CEK_SENET tables through Select_Islemleri and shows one record in a
' CEK_SENET_EKLE form. Two small queries map an operation ID to its CEK_SENET_ID and test whether
' any CEK_SENET_HAREKETLERI rows reference a given ID. CEK_SENET_GORUNTULE loads the first
' CEK_SENET_ISLEMLERI row for an ID, passes its columns to the form through its *_Baslat methods
' and then shows the form modally. It also writes the class field M_kasa_banka_transfer_id and
' reads the shared reader SR_SQL, so it depends on state held by the rest of the class.
Namespace TorvoRio
Partial Public Class Cls_CekSenet

    ''' <summary>
    ''' Looks up the parent CEK_SENET_ID of one operation row. An ID with no matching row returns
    ''' NULL rather than throwing; when several rows match, only the first row's value is returned.
    ''' </summary>
    Function CEK_SENET_ISLEM___CEK_SENET_ID_AL(ByVal CEK_SENET_ISLEM_ID As Long) As Long
        Dim Dt_Tutarlar As New DataSet
        Dt_Tutarlar = Select_Islemleri(" SELECT CEK_SENET_ID FROM CEK_SENET_ISLEMLERI WHERE CEK_SENET_ISLEM_ID = " & CEK_SENET_ISLEM_ID)

        If Dt_Tutarlar.Tables(0).Rows.Count = SIFIR Then
            Return NULL
        Else
            Return Dt_Tutarlar.Tables(0).Rows(SIFIR).Item("CEK_SENET_ID")
        End If
    End Function

    ''' <summary>
    ''' The GROUP BY makes the query return no rows at all when nothing matches, instead of a single
    ''' row whose count is 0. Counting rows is therefore enough: ID 42 with three movements gives
    ''' one row holding 3, so the result is DOGRU; an ID with none gives zero rows, so the result is
    ''' HATALI.
    ''' </summary>
    Function CEK_SENET_ISLEM_HAREKET_VARMI(ByVal CEK_SENET_ID As Long) As Boolean
        Dim Dt_Tutarlar As New DataSet
        Dt_Tutarlar = Select_Islemleri(" SELECT COUNT(*) AS TOPLAM_KAYIT FROM CEK_SENET_HAREKETLERI WHERE CARI_CEK_SENET_ID = " & CEK_SENET_ID &
            " GROUP BY CARI_CEK_SENET_ID")
        If Dt_Tutarlar.Tables(SIFIR).Rows.Count > SIFIR Then
            Return DOGRU
        Else
            Return HATALI
        End If
    End Function

    ''' <summary>
    ''' Expects at least one CEK_SENET_ISLEMLERI row for the ID, because every later step reads row
    ''' 0 without checking the count. The ID is also stored in M_kasa_banka_transfer_id, so other
    ''' class members see which record is on display.
    ''' </summary>
    Sub CEK_SENET_GORUNTULE(ByVal CEK_SENET_ID As Long, ByVal CEK_SENET_TIPI As Cek_Senet_Ekleme_Tipi)

        M_kasa_banka_transfer_id = CEK_SENET_ID
        Dim Dt_Tutarlar As New DataSet
        Dt_Tutarlar = Select_Islemleri(" SELECT * FROM CEK_SENET_ISLEMLERI WHERE CEK_SENET_ID = " & CEK_SENET_ID)
        Dim MyFrm_CEK_SENET_EKLE As New CEK_SENET_EKLE
        ' The appended & "" in the calls below turns DBNull name and text columns into empty
        ' strings before they reach the form. Columns passed without it must not be null.
        MyFrm_CEK_SENET_EKLE.Chk_ALıNAN_CEK_KULLANILDI.Checked = Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("KULLANILDI_MI")
        ' Only the first four Cek_Senet_Ekleme_Tipi values get this set of three calls, each
        ' passing the matching CEK_SENET_ISLEMLERI value to Islem_Baslat. RESMI_SENET through
        ' CARI_HESAP skip them and only reach the optional fields below.
        If CEK_SENET_TIPI = Cek_Senet_Ekleme_Tipi.Alinan_Cek Then
            MyFrm_CEK_SENET_EKLE.Text_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_TIPI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_NO"),
                                             Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("VADE_TARIHI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("DOVIZ_TUTAR___"))


            MyFrm_CEK_SENET_EKLE.Combo_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_TIPI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("B_ADI_SOYADI") & "",
                                              Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("C_ADI_SOYADI") & "", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("D_ADI_SOYADI") & "",
                            Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ALINDIGI_YER") & "")

            MyFrm_CEK_SENET_EKLE.Islem_Baslat(CEK_SENET_ISLEMLERI.Alinan_Cek, Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ILGILI_KISI") & "",
                 Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ACIKLAMA") & "", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("PARA_BIRIMI"),
                 Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("DOVIZ_TUTARI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ALINAN_ODENEN_BANKA_MI"))

        ElseIf CEK_SENET_TIPI = Cek_Senet_Ekleme_Tipi.Alinan_Senet Then
            MyFrm_CEK_SENET_EKLE.Text_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_TIPI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_NO"),
                                             Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("VADE_TARIHI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("DOVIZ_TUTAR___"))


            MyFrm_CEK_SENET_EKLE.Combo_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_TIPI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("B_ADI_SOYADI") & "",
                                          Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("C_ADI_SOYADI") & "", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("D_ADI_SOYADI") & "",
                          Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ALINDIGI_YER") & "")

            MyFrm_CEK_SENET_EKLE.Islem_Baslat(CEK_SENET_ISLEMLERI.Alinan_Senet, Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ILGILI_KISI") & "",
                                          Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ACIKLAMA") & "", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("PARA_BIRIMI"),
                                          Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("DOVIZ_TUTARI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ALINAN_ODENEN_BANKA_MI"))

        ElseIf CEK_SENET_TIPI = Cek_Senet_Ekleme_Tipi.Verilen_Cek Then
            MyFrm_CEK_SENET_EKLE.Text_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_TIPI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_NO"),
                                             Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("VADE_TARIHI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("DOVIZ_TUTAR___"))

            MyFrm_CEK_SENET_EKLE.Combo_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_TIPI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("B_ADI_SOYADI") & "",
                                        Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("C_ADI_SOYADI") & "", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("D_ADI_SOYADI") & "",
                        Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ALINDIGI_YER") & "")

            MyFrm_CEK_SENET_EKLE.Islem_Baslat(CEK_SENET_ISLEMLERI.Verilen_Cek, Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ILGILI_KISI") & "",
                 Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ACIKLAMA") & "", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("PARA_BIRIMI"),
               Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("DOVIZ_TUTARI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ALINAN_ODENEN_BANKA_MI"))

        ElseIf CEK_SENET_TIPI = Cek_Senet_Ekleme_Tipi.Verilen_Senet Then
            MyFrm_CEK_SENET_EKLE.Text_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_TIPI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_NO"),
                                             Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("VADE_TARIHI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("DOVIZ_TUTAR___"))

            MyFrm_CEK_SENET_EKLE.Combo_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("EVRAK_TIPI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("B_ADI_SOYADI") & "",
                        Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("C_ADI_SOYADI") & "", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("D_ADI_SOYADI") & "",
                        Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ALINDIGI_YER") & "")

            MyFrm_CEK_SENET_EKLE.Islem_Baslat(CEK_SENET_ISLEMLERI.Verilen_Senet, Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ILGILI_KISI") & "",
                                          Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ACIKLAMA") & "", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("PARA_BIRIMI"),
                                          Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("DOVIZ_TUTARI"), Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ALINAN_ODENEN_BANKA_MI"))

        End If

        ' Each optional field follows the same pattern: a non-empty value is checked with
        ' Secim_Formu_Getir_Sayi, and the form field is filled only when the result equals BIR.
        ' The third argument (3 here, then 8, 12, 13 and 14) differs per field. The lookup runs a
        ' second time to supply the value passed on, which is BIR whenever that call is reached.
        If Kontrol(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("PROJE_ADI") & "") Then
            If Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("PROJE_ADI"), 3) = BIR Then
                MyFrm_CEK_SENET_EKLE.Proje_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("PROJE_ADI") & "", Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("PROJE_ADI"), 3))
            End If
        End If
        If Kontrol(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("KAYNAK") & "") Then
            If Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("KAYNAK"), 8) = BIR Then
                MyFrm_CEK_SENET_EKLE.Kaynak_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("KAYNAK") & "", Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("KAYNAK"), 8))
            End If
        End If
        If Kontrol(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("KREDI_KARTI_BILGISI") & "") Then
            If Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("KREDI_KARTI_BILGISI"), 12) = BIR Then
                MyFrm_CEK_SENET_EKLE.Kredi_Karti_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("KREDI_KARTI_BILGISI") & "", Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("KREDI_KARTI_BILGISI"), 12))
            End If
        End If

        ' SR_SQL is not opened in this method, so its current result set must already supply the
        ' CARI_CEK_SENET_ID and ADI_SOYADI columns. Only one row is read from it.
        If SR_SQL.Read Then
            If Kontrol(IIf(Val(SR_SQL("CARI_CEK_SENET_ID") & "") > SIFIR, "DOGRU", "HATALI")) Then
                ' Val returns a Double, and VB converts it to Boolean, so any non-zero ID such as
                ' 42 enables and shows the button, while 0 or an empty value hides it.
                MyFrm_CEK_SENET_EKLE.BTN_IADE.Enabled = Val(SR_SQL("CARI_CEK_SENET_ID") & "")
                MyFrm_CEK_SENET_EKLE.BTN_IADE.Visible = Val(SR_SQL("CARI_CEK_SENET_ID") & "")

                ' The ID is kept only when it is positive. The label text combines the ID and the
                ' name with a space between them, and Trim removes the trailing space when the
                ' name is empty.
                If Val(SR_SQL("CARI_CEK_SENET_ID") & "") > SIFIR Then
                    MyFrm_CEK_SENET_EKLE.M_Cari_Cek_Senet_ID = Val(SR_SQL("CARI_CEK_SENET_ID") & "")
                    MyFrm_CEK_SENET_EKLE.Lbl_Cari_Cek_Senet.Text = Trim(SR_SQL("CARI_CEK_SENET_ID") & "" + " " + SR_SQL("ADI_SOYADI") & "")
                End If

            End If
        End If


        If Kontrol(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ILK_TESLIM_ALAN_KISI") & "") Then
            If Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ILK_TESLIM_ALAN_KISI"), 13) = BIR Then
                MyFrm_CEK_SENET_EKLE.Ilk_Teslim_Alan_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ILK_TESLIM_ALAN_KISI") & "", Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("ILK_TESLIM_ALAN_KISI"), 13))
            End If
        End If

        If Kontrol(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("SORUMLU_KISI") & "") Then
            If Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("SORUMLU_KISI"), 14) = BIR Then
                MyFrm_CEK_SENET_EKLE.Sorumlu_Kisi_Baslat(Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("SORUMLU_KISI") & "", Secim_Formu_Getir_Sayi("", Dt_Tutarlar.Tables(SIFIR).Rows(SIFIR).Item("SORUMLU_KISI"), 14))
            End If
        End If


        ' Every needed value has been copied into the form by this point, so the DataSet reference
        ' is released before the blocking dialog.
        Dt_Tutarlar = Nothing
        ' ShowDialog runs the form modally, so this method returns only after the user closes it.
        ' Both dialog results end the method the same way.
        If MyFrm_CEK_SENET_EKLE.ShowDialog <> Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    ''' <summary>
    ''' Members are numbered 0 to 7 explicitly. CEK_SENET_GORUNTULE branches only on the first four
    ''' of them.
    ''' </summary>
    Public Enum Cek_Senet_Ekleme_Tipi As Integer
        Alinan_Cek = 0
        Verilen_Cek = 1
        Alinan_Senet = 2
        Verilen_Senet = 3
        RESMI_SENET = 4
        GONER_SENET = 5
        ARABA_SATIS = 6
        CARI_HESAP = 7
    End Enum

    ''' <summary>
    ''' Codes 0 to 20 are set explicitly, so appending a member keeps every existing number, while
    ''' renumbering would change what any stored or compared integer means.
    ''' </summary>
    Public Enum Cek_Senet_Hareket_Tipi As Integer
        Cek_Kasadan_Tahsilat = 0
        Cek_Kasadan_Odeme = 1
        Cek_Bankadan_Tahsilat = 2
        Cek_Bankadan_Odeme = 3
        Cek_Cariye_Ciro = 4
        Senet_Kasadan_Tahsilat = 5
        Senet_Kasadan_Odeme = 6
        Senet_Bankadan_Tahsilat = 7
        Senet_Bankadan_Odeme = 8
        Senet_Cariye_Ciro = 9
        ALINAN_CEK = 10
        ALINAN_SENET = 11
        VERILEN_CEK = 12
        VERILEN_SENET = 13
        GidenCek = 14
        GelenCek = 15
        Cirolu_Alınan_Çek = 16
        Cirolu_Verilen_Çek = 17
        Alınan_Senet = 18
        Garanti_Bankasi_Kıymetleri = 19
        Bordro_Alınan_Senet = 20
    End Enum

End Class
End Namespace
