Imports System.Windows.Forms
Imports evtevik_class

Namespace TorvoRio
Partial Public Class GIDERLER_ANA
    Inherits System.Windows.Forms.Form

    Dim FORMATSINIFI As Class1
    Dim SORGU_LISTESI As DataSet
    Dim SORGU As String
    Dim GIDER_HAREKET_SORGU As String

    ''' <summary>
    ''' Fills the grid from the first table of DS and keeps DS for the totals. Cells are copied one
    ''' by one, so the grid is not data-bound.
    ''' </summary>
    Sub GIDER_SORGU_LISTESI_YUKLE(ByVal DS As DataSet)
        SORGU_LISTESI = DS

        Dim GELENDEGER As String = ""
        Dim ARRY As New ArrayList

        ' The count and zero totals are written first, so an empty result never shows the totals
        ' of the previous search.
        LBL_KAYIT_SAYISI.Text = "" & SORGU_LISTESI.Tables(0).Rows.Count
        LBL_GIDER_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)
        LBL_ODENEN_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)

        ' Clearing before the loop stops rows from earlier searches from piling up.
        ANAGRID(Me).Rows.Clear()
        If SORGU_LISTESI.Tables(0).Rows.Count = 0 Then
        Else
            For Sayac1 As Integer = 0 To SORGU_LISTESI.Tables(0).Rows.Count - 1 Step 1
                Dim KONTROLFARE As DataGridView = ANAGRID(Me)
                ' Rows.Add returns the index of the new row, and every cell of that row is written
                ' through this index.
                Dim barkodu As Integer = KONTROLFARE.Rows.Add()
                Dim sütun As Integer = ANAGRID(Me).Columns.Count - 1

                ' Grid columns are matched to table columns by DataPropertyName. Every grid column
                ' must name a column in the table, or Item throws.
                For Sayac2 As Integer = 0 To sütun Step 1
                    Dim DEGER As String = ""
                    ' A DBNull value gives an empty ToString, and in VB an empty string equals
                    ' Nothing, so database nulls become "".
                    If SORGU_LISTESI.Tables(0).Rows(Sayac1).Item(ANAGRID(Me).Columns(Sayac2).DataPropertyName).ToString = Nothing Then
                        DEGER = ""
                    Else
                        DEGER = SORGU_LISTESI.Tables(0).Rows(Sayac1).Item(ANAGRID(Me).Columns(Sayac2).DataPropertyName)
                    End If
                    KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = DEGER

                    If ANAGRID(Me).Columns(Sayac2).DataPropertyName = "" Then
                        KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = FORMATSINIFI.FORMATLA(DEGER, Class1.FORMATLAMATIPI.TARIH)
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                    If ANAGRID(Me).Columns(Sayac2).DataPropertyName = "" Then
                        KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = FORMATSINIFI.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If ANAGRID(Me).Columns(Sayac2).DataPropertyName = "" Then
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                    If ANAGRID(Me).Columns(Sayac2).DataPropertyName = "" Then
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                    If ANAGRID(Me).Columns(Sayac2).DataPropertyName = "" Then
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                Next
                KONTROLFARE = Nothing
            Next

            ' These totals replace the zeros set above.
            If SORGU_LISTESI.Tables(0).Rows.Count > 0 Then
                Dim TOPLAMLAR As New DataSet
                LBL_GIDER_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(SUTUNTOPLA(SORGU_LISTESI, "", ""), Class1.FORMATLAMATIPI.PARA)
                LBL_ODENEN_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(SUTUNTOPLA(SORGU_LISTESI, "", ""), Class1.FORMATLAMATIPI.PARA)
                LBL_KAYIT_SAYISI.Text = "" & SORGU_LISTESI.Tables(0).Rows.Count
            End If
            ANAGRID(Me).Refresh()
        End If
    End Sub

    Sub GIDERLER_ARA()
        ' The trimmed text is also written back to the box, so the user sees exactly what was
        ' searched.
        TXT_ARAMA.Text = Trim(TXT_ARAMA.Text)
        Dim GIDER_HAREKET_SORGU_LISTESI As New DataSet
        ' This call and the one with False must stay paired around the search. If the search
        ' throws, the False call is not reached.
        BUTONGORUNTULERINIKAPAT(Me, True)

        ' The same text goes to all five search fields, so one entry searches every field.
        GIDER_HAREKET_SORGU_LISTESI = ÜCRETLERDEARA(BAGLANTI, SORGU, GIDER_HAREKET_SORGU, TXT_ARAMA.Text, TXT_ARAMA.Text, TXT_ARAMA.Text, TXT_ARAMA.Text, TXT_ARAMA.Text)
        SORGULARIYAZDIR(Me, GIDER_HAREKET_SORGU_LISTESI)
        BUTONGORUNTULERINIKAPAT(Me, False)

    End Sub

    Private Sub BTN_ARA_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        GIDERLER_ARA()
        TXT_ARAMA.Focus()
        ' Selecting the text lets the next search be typed straight over the old one.
        METNISEC(TXT_ARAMA)
    End Sub

    Private Sub BTN_YENI_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Y works out to minus the menu height, so the menu opens above the button. For example, a
        ' 120-pixel menu gives Y = -120.
        CMS_YENI.Show(BTN_YENI, New System.Drawing.Point(0, BTN_YENI.Height - CMS_YENI.Height - BTN_YENI.Height))
    End Sub

    Private Sub GIDERLER_ANA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' The settings and grid layout are saved before the sorting and the selected ID are
        ' cleared.
        PARAMETRELERIKAYDET(PARAMETRE_BAGLANTISI, Me)
        PARAMETRELIDATAGRIDWIEWOLUSTUR(PARAMETRE_BAGLANTISI, Me, ANAGRID(Me))
        KULANICPARAMETRESIKAYDET(KULLANICI_PARAMETRELERI.GIDER_HAREKET_ARAMA_TARIH_BETWEEN)
        KULANICPARAMETRESIKAYDET(KULLANICI_PARAMETRELERI.GIDER_HAREKET_LISTESI_ARAMA___DEGER)
        KULANICPARAMETRESIKAYDET(KULLANICI_PARAMETRELERI.GIDER_HAREKET_LISTESI_ARAMA___SORGU)
        ' Cleared so the next opening starts with no earlier sort or selection.
        KULLANICI_PARAMETRELERI.GIDER_HAREKET_LISTESI_SIRALAMA = ""
        KULLANICI_PARAMETRELERI.GIDER_HAREKET_SECILEN_GIDER_ID = 0
        DATARAPORYUKLE(Me, False)
    End Sub

    Private Sub GIDERLER_ANA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' KeyData must equal the exact combination, so Ctrl+Shift+N does not match.
        If e.KeyData = (Keys.Control Or Keys.N) Then BTN_YENI.PerformClick()
        If e.KeyData = (Keys.Control Or Keys.E) Then BTN_DUZENLE.PerformClick()
        If e.KeyData = (Keys.Control Or Keys.D) Then BTN_SIL.PerformClick()
        If e.KeyData = (Keys.Control Or Keys.P) Then BTN_YAZDIR.PerformClick()
        ' Ctrl+S passes True, while closing passes False.
        If e.KeyData = (Keys.Control Or Keys.S) Then DATARAPORYUKLE(Me, True)
    End Sub

End Class
End Namespace
