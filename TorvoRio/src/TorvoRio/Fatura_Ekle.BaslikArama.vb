' Handlers for an invoice-entry form. One handler sets the heading, the Tip code and a suggested
' invoice number from FaturaTipi. Key and lookup handlers try two searches in a fixed order, move
' focus to the field that matched, and select that field's text. Another handler copies the chosen
' CARI row into the account fields and into sta. A print handler checks FonksiyonYetkisi, then
' passes values built through nested TicariFonksiyonlar calls to EFatura with one of two report
' templates.
Imports FastReport
Imports System.Net.Mime.MediaTypeNames
Imports System.Math
Imports FirebirdSql.Data.FirebirdClient


Namespace TorvoRio
Partial Public Class Fatura_Ekle
    Inherits System.Windows.Forms.Form

    Dim vb As Class1

    ''' <summary>
    ''' Set by ShowDialog: "FATURA35" for Mal Alış, Alınan Hizmet and Mal Alış İade, and "FATURA41"
    ''' for every sales, sales-return and Verilen Hizmet type.
    ''' </summary>
    Friend Tip As String

    ''' <summary>
    ''' ID of the account loaded by SaveSymbol; it keeps its previous value when the selection index
    ''' is -1 or 0.
    ''' </summary>
    Friend sta As Long
    Friend carikod, pbirimi As String
    Friend YEV As String
    Friend notlar As String

    Private Sub ShowDialog(e As Object, m As EventArgs)
        ' Each case sets the label, Tip and a number from a Numaralar generator. Verilen Hizmet
        ' takes FaturaNo like the purchase types, not SatisFaturaNo. An unmatched FaturaTipi
        ' leaves all three fields unchanged.
        Select Case FaturaTipi
            Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi
                Label11.Text = "Mal Alış Faturası"
                Tip = "FATURA35"
                SET_VALUE.Text = Numaralar.FaturaNo()
                Dim is1 As Boolean = SET_VALUE.Focus()
            Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi
                Label11.Text = "Toptan Satış Faturası"
                Tip = "FATURA41"
                SET_VALUE.Text = Numaralar.SatisFaturaNo()
                Dim is1 As Boolean = SET_VALUE.Focus()
            Case Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi
                Label11.Text = "Perakende Satış Faturası"
                Tip = "FATURA41"
                SET_VALUE.Text = Numaralar.SatisFaturaNo()
                Dim is1 As Boolean = SET_VALUE.Focus()
            Case Cls_Fatura.Fatura_Tipi.Alinan_Hizmet_Faturasi
                Label11.Text = "Alınan Hizmet Faturası"
                Tip = "FATURA35"
                SET_VALUE.Text = Numaralar.FaturaNo()
                Dim is1 As Boolean = SET_VALUE.Focus()
            Case Cls_Fatura.Fatura_Tipi.Verilen_Hizmet_Faturasi
                Label11.Text = "Verilen Hizmet Faturası"
                Tip = "FATURA41"
                SET_VALUE.Text = Numaralar.FaturaNo()
                Dim is1 As Boolean = SET_VALUE.Focus()
            Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi
                Label11.Text = "Mal Alış İade Faturası"
                Tip = "FATURA35"
                SET_VALUE.Text = Numaralar.AlisIadeFaturaNo()
                Dim is1 As Boolean = SET_VALUE.Focus()
            Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi
                Label11.Text = "Toptan Satış İade Faturası"
                Tip = "FATURA41"
                SET_VALUE.Text = Numaralar.SatisIadeFaturaNo()
                Dim is1 As Boolean = SET_VALUE.Focus()
            Case Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi
                Label11.Text = "Perakende Satış İade Faturası"
                Tip = "FATURA41"
                SET_VALUE.Text = Numaralar.SatisIadeFaturaNo()
                Dim is1 As Boolean = SET_VALUE.Focus()
        End Select
        ' Focus is requested again after the Select, so SET_VALUE gets focus even when no case
        ' matched.
        Dim is2 As Boolean = SET_VALUE.Focus()
    End Sub

    Private Sub BuildActivator(e As Object, m As KeyEventArgs)
        ' KeyCode 13 is Enter. STOKARA2 runs only when STOK_ARA returns False, so at most one
        ' search result moves focus to KLVADET.
        If m.KeyCode = 13 Then
            If STOK_ARA() = True Then
                KLVADET.Focus()
            ElseIf STOKARA2() = True Then
                KLVADET.Focus()
            End If
            ' Home followed by Shift+End selects the whole text of the focused control (KLVADET
            ' after a hit, otherwise the current field), so the next typing replaces it.
            SendKeys.Send("{HOME}")
            SendKeys.Send("+{End}")
        End If
    End Sub

    Private Sub ExtractCommand(e As Object, m As EventArgs)
        ' PERSONELKARTI is tried first, and CARI_BUL runs only when it returns False.
        If PERSONELKARTI() = True Then
            PER_KODU.Focus()
        ElseIf CARI_BUL() = True Then
            COMBO_CARIKARTI.Focus()
        End If
        SendKeys.Send("{HOME}")
        SendKeys.Send("+{End}")
    End Sub

    Private Sub SaveSymbol(e As Object, m As EventArgs)
        ' Both -1 (no selection) and 0 are skipped, so the first list item counts as no choice.
        If Cari_Secim.SelectedIndex = -1 Or Cari_Secim.SelectedIndex = 0 Then
        Else
            Dim vvkn As New DataSet
            vvkn = MusteriIslemleri("select * from CARI where ID=" & Cari_Secim.SelectedValue)
            ' Rows(0) is read directly, so the query must return at least one row for the selected
            ' ID.
            sta = CLng(vvkn.Tables(0).Rows(0)("ID"))
            COMBO_CARIKARTI.Text = CStr(vvkn.Tables(0).Rows(0)("CARIKODU"))
            Cari_Acklm.Text = CStr(vvkn.Tables(0).Rows(0)("CARIADI"))
            Cari_Vergi.Text = CStr(vvkn.Tables(0).Rows(0)("VERGIADI"))
            Cari_Adres.Text = CStr(vvkn.Tables(0).Rows(0)("ADRES"))
            Cari_Telefonu.Text = CStr(vvkn.Tables(0).Rows(0)("TEL"))
        End If
    End Sub

    Private Sub AddToolbar(e As Object, m As EventArgs)
        ' 1 passes Kalem_Sil.Tag and 0 passes Kalem_Kopyala.Tag to SetField; any other value does
        ' nothing.
        If sonislemsebeti = 1 Then
            SetField(Me, CInt(Kalem_Sil.Tag))
        ElseIf sonislemsebeti = 0 Then
            SetField(Me, CInt(Kalem_Kopyala.Tag))
        End If
    End Sub

    Private Sub DisableSolution()
        ' With FonksiyonYetkisi at 0, only the "Yetkiniz yok" warning appears and no report is
        ' built.
        If FonksiyonYetkisi = 0 Then
            MsgBox("Yetkiniz yok", MsgBoxStyle.Exclamation)
        Else
            ' ds must hold a first row, because its TAMUNVAN column is joined with Cari_Acklm.Text
            ' by "-" in both EFatura calls.
            ds = MusteriIslemleri(TicariFonksiyonlar(CInt(kartis.Tag), ComboBox1.Tag, CInt(YenileisaretV0.Tag)))
            ' MasraftaSecili chooses Masraf_Fis.frx over Rapor.frx. The date text also differs:
            ' the masraf branch joins Tarih3, the current short time and TextBox1, while the other
            ' branch joins Tarih3 with ProformaTarihFarklimiNormaLmi over ComboBox2, Tarih2 and
            ' Tarih3, each part separated by "/" and a new line.
            If MasraftaSecili = True Then
                Call EFatura(raporAdi & "Masraf_Fis.frx",
                                        TicariFonksiyonlar(CInt(DEPO_DEVIR.Tag), 0,
                                        TicariFonksiyonlar(CInt(TOPTAN_SATIS_G_F.Tag),
                                        ds.Tables(0).Rows(0)("TAMUNVAN") & "-" & Cari_Acklm.Text,
                                        ProformaTarihFarklimiNormaLmi(Tarih1.Text, Tarih2.Text, Tarih3.Text),
                                        AraToplam.Text, Tarih3.Text & "/" & vbNewLine & Now.ToShortTimeString &
                                        "/" & vbNewLine & TextBox1.Text, OptionsUser.Tables(0).Rows(0)(TicariFonksiyonlar(CInt(PERAKENDE_S_L.Tag), SirketAdi, CInt(KASA_DEVIR_ALIS_F.Tag))),
                                        TicariFonksiyonlar(CInt(ALINAN_SIPARIS_F.Tag), 0,
                                        TicariFonksiyonlar(CInt(ALISF35.Tag),
                                        TicariFonksiyonlar(CInt(YazdirToolStripMenuItem.Tag), SET_VALUE.Text, 0), 0)))))
            Else
                Call EFatura(raporAdi & "Rapor.frx",
                                                    TicariFonksiyonlar(CInt(DEPO_DEVIR.Tag), 0,
                    TicariFonksiyonlar(CInt(TOPTAN_SATIS_G_F.Tag),
                    ds.Tables(0).Rows(0)("TAMUNVAN") & "-" & Cari_Acklm.Text,
                    ProformaTarihFarklimiNormaLmi(Tarih1.Text, Tarih2.Text, Tarih3.Text),
                    AraToplam.Text, Tarih3.Text & "/" & vbNewLine & ProformaTarihFarklimiNormaLmi(ComboBox2.Text, Tarih2.Text, Tarih3.Text), OptionsUser.Tables(0).Rows(0)(TicariFonksiyonlar(CInt(PERAKENDE_S_L.Tag), SirketAdi, CInt(KASA_DEVIR_ALIS_F.Tag))),
                    TicariFonksiyonlar(CInt(ALINAN_SIPARIS_F.Tag), 0,
                    TicariFonksiyonlar(CInt(ALISF35.Tag),
                    TicariFonksiyonlar(CInt(YazdirToolStripMenuItem.Tag), SET_VALUE.Text, 0), 0)))))
            End If
        End If
    End Sub

    Private Sub TestPackage(e As Object, m As EventArgs)
        ' Same lookup order and text selection as ExtractCommand; change both together if the
        ' order changes.
        If PERSONELKARTI() = True Then
            PER_KODU.Focus()
        ElseIf CARI_BUL() = True Then
            COMBO_CARIKARTI.Focus()
        End If
        SendKeys.Send("{HOME}")
        SendKeys.Send("+{End}")
    End Sub

    Private Sub AttachSolution(e As Object, m As EventArgs)
        ' TamRaporAL is assigned before TicariFonksiyonlar runs with Label8.Tag, so that call sees
        ' the RaporOnizle value.
        TamRaporAL = ClntEngine.RaporOnizle
        Dim eyr As DialogResult = TicariFonksiyonlar(CInt(Label8.Tag), 0)
    End Sub
End Class
End Namespace
