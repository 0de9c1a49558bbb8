' Prepares and opens the invoice line-item dialog for one invoice, and supplies two price helpers
' for line amounts. FATURA_HAREKET_GORUNTULE reads the invoice header row, rejects a missing or
' AKTARIM invoice, and maps the header's TABLO_ADI value plus the requested operation onto the
' shared FATURA_GENEL selection and the form's status label, deriving the line table name from
' FATURA_KODU. It then fills the form's header fields, stores the insert mode and invoice id in
' FATURA_GENEL, calls KarisikListele, sets GUNCELLE_MODU from the remaining-amount box and shows
' the form modally. TOTAL_FATURA_TOPLAM_BUL and FATURA_ISKONTOSONRASIFIYAT_BUL do not touch that
' flow; both round their Decimal result to two places through a string round-trip.
Namespace TorvoRio
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' One formatter per Cls_Fatura instance, reused for the three TOPLAM_TUTAR displays in
    ''' FATURA_HAREKET_GORUNTULE.
    ''' </summary>
    Private _FORMATLAMA As New Cls_Formatlama

    ''' <summary>
    ''' ISLEM_TIPI picks only the status label text, while the header's TABLO_ADI picks the line
    ''' type and table suffix. Hareket_EklemeTuru arrives as a Long and is cast to
    ''' FATURA_GENEL.HAREKET_EKLEME_TURU, and ID (0 when omitted) is passed straight on to
    ''' KarisikListele.
    ''' </summary>
    Public Sub FATURA_HAREKET_GORUNTULE(FATURA_ID As Long,
                                        ISLEM_TIPI As FATURA_HAREKET_ISLEM_TIPI, Hareket_EklemeTuru As Long,
                                        Optional ID As Long = 0)

        Dim _BASLIK_BILGI As New DataSet
        ' Only row 0 of the first table is read from here on, so the id is expected to match at
        ' most one header.
        _BASLIK_BILGI = ElleFen.SorguDataSet("SELECT * FROM FATURA_BASLIK WHERE ID = " & FATURA_ID & "")

        ' With no header row the method shows a message and returns, leaving FATURA_GENEL and the
        ' form exactly as they were.
        If _BASLIK_BILGI.Tables(0).Rows.Count = 0 Then
            MsgBox(
                   "Fatura bilgisi bulunamadı.",
                   MsgBoxStyle.Exclamation, ""
                   )
        ElseIf _BASLIK_BILGI.Tables(0).Rows(0)("FATURA_TURU") = "AKTARIM" Then
            ' A header whose FATURA_TURU column is "AKTARIM" is refused here, before any shared
            ' selection or form field is written.
            MsgBox(
                   "Aktarım faturasına hareket eklenemez.",
                   MsgBoxStyle.Exclamation, ""
                   )
        Else

            Dim _TABLO_ADI As String = ""
            ' Despite its name, this variable holds the TABLO_ADI column, and the Select below
            ' branches on that value, not on FATURA_TURU.
            Dim _FATURA_TURU As String = CStr(_BASLIK_BILGI.Tables(0).Rows(0)("TABLO_ADI"))

            ' Each known value runs four independent If checks on ISLEM_TIPI. If ISLEM_TIPI
            ' matches none of EKLE, DETAY, DUZENLE or SIL, SECILI_HAREKET_TIPI and the label keep
            ' whatever an earlier call left there, but the table name is still built.
            Select Case _FATURA_TURU

                Case "MAL_ALIM"

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_EKLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Mal_Alim_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.YENIKAYIT.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DETAY Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Mal_Alim_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DETAY.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DUZENLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Mal_Alim_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DUZENLE.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_SIL Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Mal_Alim_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.SIL.ToString
                    End If

                    ' Example: FATURA_KODU "F001" gives the line table name "F001_HAREKET".
                    _TABLO_ADI = CStr(_BASLIK_BILGI.Tables(0).Rows(0)("FATURA_KODU") & "_HAREKET")

                Case "ALIM_IADE"

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_EKLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Alim_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.YENIKAYIT.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DETAY Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Alim_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DETAY.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DUZENLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Alim_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DUZENLE.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_SIL Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Alim_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.SIL.ToString
                    End If

                    ' ALIM_IADE, SATIS_IADE and MAL_IADE all build "<FATURA_KODU>_IADE_HAREKET",
                    ' so "F001" becomes "F001_IADE_HAREKET" for each of them.
                    _TABLO_ADI = CStr(_BASLIK_BILGI.Tables(0).Rows(0)("FATURA_KODU") & "_IADE_HAREKET")

                Case "SATIS_IADE"

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_EKLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Satis_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.YENIKAYIT.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DETAY Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Satis_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DETAY.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DUZENLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Satis_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DUZENLE.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_SIL Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Satis_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.SIL.ToString
                    End If

                    _TABLO_ADI = CStr(_BASLIK_BILGI.Tables(0).Rows(0)("FATURA_KODU") & "_IADE_HAREKET")

                Case "MAL_IADE"

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_EKLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Mal_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.YENIKAYIT.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DETAY Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Mal_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DETAY.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DUZENLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Mal_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DUZENLE.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_SIL Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Mal_Iade_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.SIL.ToString
                    End If

                    _TABLO_ADI = CStr(_BASLIK_BILGI.Tables(0).Rows(0)("FATURA_KODU") & "_IADE_HAREKET")

                Case "ALIM_FATURA"

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_EKLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Alim_Fatura_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.YENIKAYIT.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DETAY Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Alim_Fatura_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DETAY.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DUZENLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Alim_Fatura_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DUZENLE.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_SIL Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Alim_Fatura_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.SIL.ToString
                    End If

                    ' ALIM_FATURA, SATIS_FATURA and MAL_ALIM all share the plain "_HAREKET"
                    ' suffix.
                    _TABLO_ADI = CStr(_BASLIK_BILGI.Tables(0).Rows(0)("FATURA_KODU") & "_HAREKET")

                Case "SATIS_FATURA"

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_EKLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Satis_Fatura_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.YENIKAYIT.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DETAY Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Satis_Fatura_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DETAY.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_DUZENLE Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Satis_Fatura_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.DUZENLE.ToString
                    End If

                    If ISLEM_TIPI = FATURA_HAREKET_ISLEM_TIPI.FATURA_HAREKET_SIL Then

                        FATURA_GENEL.SECILI_HAREKET_TIPI = Fatura_Hareket_Tipi.Satis_Fatura_Hareket

                        My.Forms.FATURA_HAREKET.lblISLEM_BILGI.Text = Class_KayitGoster.ISLEM_BILGI_ID.SIL.ToString
                    End If

                    _TABLO_ADI = CStr(_BASLIK_BILGI.Tables(0).Rows(0)("FATURA_KODU") & "_HAREKET")

                Case Else

                    ' An unrecognised TABLO_ADI value ends the method here, so no form field,
                    ' FATURA_GENEL id or insert mode is set and the dialog is not shown.
                    MsgBox(
                           "Sistemsel Bir Hata Oluştu.",
                           MsgBoxStyle.Exclamation, ""
                           )
                    Exit Sub

            End Select

            ' My.Forms.FATURA_HAREKET is the default form instance. This local is only a shorter
            ' alias for the field assignments below.
            Dim _FATURA_HAREKET As FATURA_HAREKET = My.Forms.FATURA_HAREKET

            _FATURA_HAREKET.txtFATURA_KODU.Text = CStr(_BASLIK_BILGI.Tables(0).Rows(0)("FATURA_KODU"))
            _FATURA_HAREKET.txtCARI_ADI.Text = CStr(_BASLIK_BILGI.Tables(0).Rows(0)("CARI_ADI"))
            ' The same TOPLAM_TUTAR value is written three times, each through a different
            ' FORMATLAMATIPI (PARA, SAYI, ONDALIK). The remaining-amount box starts out equal to
            ' the full total.
            _FATURA_HAREKET.txtFATURA_TUTARI.Text = CStr(_FORMATLAMA.FORMATLA(CStr(_BASLIK_BILGI.Tables(0).Rows(0)("TOPLAM_TUTAR")),
                                                                              Cls_Formatlama.FORMATLAMATIPI.PARA))
            _FATURA_HAREKET.lblFATURA_TUTARI.Text = CStr(_FORMATLAMA.FORMATLA(CStr(_BASLIK_BILGI.Tables(0).Rows(0)("TOPLAM_TUTAR")),
                                                                              Cls_Formatlama.FORMATLAMATIPI.SAYI))
            _FATURA_HAREKET.lblTABLO_ADI.Text = _TABLO_ADI
            _FATURA_HAREKET.txtKALAN_TUTAR.Text = CStr(_FORMATLAMA.FORMATLA(CStr(_BASLIK_BILGI.Tables(0).Rows(0)("TOPLAM_TUTAR")),
                                                                            Cls_Formatlama.FORMATLAMATIPI.ONDALIK))

            ' Clearing the alias drops only this local reference; the default instance keeps the
            ' values just written and is the one shown later.
            _FATURA_HAREKET = Nothing

            ' Both shared selections are set before KarisikListele and ShowDialog, so they already
            ' hold this invoice's values when those calls run.
            FATURA_GENEL.SECILI_EKLEME_TURU = CType(Hareket_EklemeTuru, FATURA_GENEL.HAREKET_EKLEME_TURU)
            FATURA_GENEL.SECILI_FATURA_ID = FATURA_ID

            ' The raw TOPLAM_TUTAR text is passed, not one of the formatted strings shown in the
            ' form.
            KarisikListele(FATURA_GENEL.SECILI_FATURA_ID,
                                   CStr(_BASLIK_BILGI.Tables(0).Rows(0)("TOPLAM_TUTAR")),
                                   My.Forms.FATURA_HAREKET,
                                   ID)

            ' The box is read after KarisikListele returns, so GUNCELLE_MODU depends on whatever
            ' text it holds at that point. CDbl parses that text with the current culture and
            ' throws if the text is not numeric. Zero or a negative amount turns update mode off.
            If CDbl(My.Forms.FATURA_HAREKET.txtKALAN_TUTAR.Text) > 0 Then
                My.Forms.FATURA_HAREKET.GUNCELLE_MODU = True
            Else
                My.Forms.FATURA_HAREKET.GUNCELLE_MODU = False
            End If

            ' ShowDialog blocks until the form closes, so this method returns only after the user
            ' has finished with the dialog.
            Dim _SONUC As DialogResult = My.Forms.FATURA_HAREKET.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' FIYAT times MIKTAR gives the net amount. Under KDV_Dahil the product is treated as
    ''' tax-inclusive and the tax is removed, and the result is rounded to two decimals.
    ''' </summary>
    Public Function TOTAL_FATURA_TOPLAM_BUL _
        (ByVal FIYAT As Decimal,
         ByVal MIKTAR As Decimal,
         ByVal KDVDURUM As KDVDURUMU,
         ByVal KDVORAN As Integer) _
        As Decimal

        Dim _RETURN_TOPLAM As Decimal
        Dim _TOPLAM As Decimal = 0

        If KDVDURUM = KDVDURUMU.KDV_Haric Then
            ' Example: 3 × 12.3456 = 37.0368, which the next step turns into 37.04.
            _TOPLAM = MIKTAR * FIYAT

            ' Rounding comes from formatting with "0.00" and parsing back with CDec. Both steps
            ' use the current culture, so the decimal separator survives the round-trip.
            _RETURN_TOPLAM = CDec(_TOPLAM.ToString("0.00"))
        ElseIf KDVDURUM = KDVDURUMU.KDV_Dahil Then
            _TOPLAM = MIKTAR * FIYAT
            ' KDVORAN / 100 uses VB's "/" operator, which gives a Double, so a rate of 18 becomes
            ' 0.18 and not 0. For example, a gross 118 at 18% gives 118 / 1.18 = 100.00. A rate of
            ' -100 makes the divisor zero, and the division throws.
            _TOPLAM = _TOPLAM / CDec(1 + KDVORAN / 100)

            _RETURN_TOPLAM = CDec(_TOPLAM.ToString("0.00"))
        End If

        ' A KDVDURUM that is neither KDV_Haric nor KDV_Dahil skips both branches and returns
        ' Decimal's default, 0.
        Return _RETURN_TOPLAM

    End Function

    ''' <summary>
    ''' Returns the unit price after one discount, either a fixed amount or a percentage, rounded to
    ''' two decimals. The result is not clamped, so a discount larger than the price gives a
    ''' negative value.
    ''' </summary>
    Public Function FATURA_ISKONTOSONRASIFIYAT_BUL _
        (ByVal FIYAT As Decimal,
         ByVal ISKONTODURUM As ISKONTODURUMU,
         ByVal ISKONTOTUTAR As Decimal) _
        As Decimal

        Dim _RETURN_TOPLAM As Decimal
        Dim _TOPLAM As Decimal = 0

        If ISKONTODURUM = ISKONTODURUMU.Tutar Then
            ' Example: price 100 with a Tutar discount of 15 gives 85.00.
            _TOPLAM = FIYAT - ISKONTOTUTAR

            _RETURN_TOPLAM = CDec(_TOPLAM.ToString("0.00"))
        ElseIf ISKONTODURUM = ISKONTODURUMU.Yuzde Then
            ' The expression evaluates left to right as (FIYAT / 100) × ISKONTOTUTAR, all in
            ' Decimal. For example, price 80 with 12.5 percent gives 80 − 0.8 × 12.5 = 70.00.
            _TOPLAM = FIYAT - FIYAT / 100 * ISKONTOTUTAR

            _RETURN_TOPLAM = CDec(_TOPLAM.ToString("0.00"))
        End If

        ' Any ISKONTODURUM other than Tutar or Yuzde returns 0, not the undiscounted price.
        Return _RETURN_TOPLAM

    End Function

End Class
End Namespace
