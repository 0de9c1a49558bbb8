' Fills the expense movement grid from a query DataSet and keeps its count and total labels in
' step with it. A search is the main path: the click handler calls GIDERLER_ARA, which trims the
' search box, locks the form, runs the query and passes the result to GIDER_SORGU_LISTESI_YUKLE.
' That method rebuilds every grid row cell by cell, looked up by column DataPropertyName. On
' closing, the form hands its settings and search state to shared helpers and resets the stored
' sort order and selected expense id.
Imports System.Windows.Forms
Imports evtevik_class

Namespace TorvoRio
Partial Public Class GIDERLER_ANA
    Inherits System.Windows.Forms.Form

    Dim FORMATSINIFI As New Class1
    ''' <summary>
    ''' Holds the last DataSet given to the loader, so it stays available after the grid has been
    ''' filled.
    ''' </summary>
    Dim SORGU_LISTESI As DataSet
    Dim SORGU As String
    Dim GIDER_HAREKET_SORGU As String

    Sub GIDER_SORGU_LISTESI_YUKLE(ByVal DS As DataSet)
        SORGU_LISTESI = DS

        Dim GELENDEGER As String = ""
        Dim ARRY As New ArrayList

        ' Labels first show the row count and zero money amounts, so an empty result still shows
        ' correct values.
        LBL_HAREKETSAYISI.Text = "" & SORGU_LISTESI.Tables(0).Rows.Count
        LBL_GIDER_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)
        LBL_HAREKET_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)

        ' Clearing the grid first makes each search replace the earlier rows instead of adding to
        ' them.
        DGV_GIDER.Rows.Clear()
        If SORGU_LISTESI.Tables(0).Rows.Count = 0 Then
        Else
            For Sayac1 As Integer = 0 To SORGU_LISTESI.Tables(0).Rows.Count - 1 Step 1
                Dim KONTROLFARE As DataGridView = DGV_GIDER
                ' Rows.Add returns the index of the new row, and each cell of this row is then set
                ' through that index.
                Dim barkodu As Integer = KONTROLFARE.Rows.Add()
                Dim sütun As Integer = DGV_GIDER.Columns.Count - 1

                For Sayac2 As Integer = 0 To sütun Step 1
                    Dim DEGER As String = ""
                    ' In VB, comparing a string to Nothing with = treats Nothing as an empty
                    ' string, so a DBNull field (whose ToString is "") or an empty field both give
                    ' DEGER = "".
                    If SORGU_LISTESI.Tables(0).Rows(Sayac1).Item(DGV_GIDER.Columns(Sayac2).DataPropertyName).ToString = Nothing Then
                        DEGER = ""
                    Else
                        DEGER = SORGU_LISTESI.Tables(0).Rows(Sayac1).Item(DGV_GIDER.Columns(Sayac2).DataPropertyName)
                    End If
                    KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = DEGER

                    ' These checks run in order, so a later matching block overwrites the value
                    ' and alignment set by an earlier one. A column with an empty DataPropertyName
                    ' ends with money formatting, is blanked when DEGER trims to empty, and is
                    ' centered.
                    If DGV_GIDER.Columns(Sayac2).DataPropertyName = "" Then
                        KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = FORMATSINIFI.FORMATLA(DEGER, Class1.FORMATLAMATIPI.HICBIRSEY)
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                    If DGV_GIDER.Columns(Sayac2).DataPropertyName = "" Then
                        KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = FORMATSINIFI.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If DGV_GIDER.Columns(Sayac2).DataPropertyName = "" Then
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                    If DGV_GIDER.Columns(Sayac2).DataPropertyName = "" Then
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                    If DGV_GIDER.Columns(Sayac2).DataPropertyName = "" Then
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        If Trim(DEGER) = "" Then KONTROLFARE.Rows(barkodu).Cells(Sayac2).Value = ""
                        KONTROLFARE.Columns(Sayac2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                Next
                KONTROLFARE = Nothing
            Next

            If SORGU_LISTESI.Tables(0).Rows.Count > 0 Then
                Dim TOPLAMLAR As New DataSet
                ' Totals are computed over the whole stored DataSet by KOLON_TOPLAMI and then
                ' formatted as money, replacing the zero placeholders.
                LBL_GIDER_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(KOLON_TOPLAMI(SORGU_LISTESI, "", ""), Class1.FORMATLAMATIPI.PARA)
                LBL_HAREKET_TUTARI.Text = "" & FORMATSINIFI.FORMATLA(KOLON_TOPLAMI(SORGU_LISTESI, "", ""), Class1.FORMATLAMATIPI.PARA)
                LBL_HAREKETSAYISI.Text = "" & SORGU_LISTESI.Tables(0).Rows.Count
            End If
            DGV_GIDER.Refresh()
        End If
    End Sub

    Sub GIDERLER_ARA()
        TEXT1.Text = Trim(TEXT1.Text)
        Dim GIDER_HAREKET_SORGU_LISTESI As New DataSet
        ' The form is locked before the query and unlocked only after the grid has been refilled,
        ' so the user cannot trigger a second search while one is loading.
        ElleFen.SelectionLoader.FormKilitle(Me, True)

        ' The same trimmed search text is passed for five parameters, together with TMPM and TMPB.
        GIDER_HAREKET_SORGU_LISTESI = ElleFen.SelectionLoader.dpb.GIDER_HAREKETLER_LISTESI_QUERY(TMPM, TMPB, TEXT1.Text, TEXT1.Text, TEXT1.Text, TEXT1.Text, TEXT1.Text)
        GIDER_SORGU_LISTESI_YUKLE(GIDER_HAREKET_SORGU_LISTESI)
        ElleFen.SelectionLoader.FormKilitle(Me, False)

    End Sub

    Private Sub BTN_ARA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_SORGULA.Click
        GIDERLER_ARA()
        ' Returning focus with the text selected lets the next search be typed straight over the
        ' old one.
        TEXT1.Focus()
        TEXT1.SelectAll()
    End Sub

    Private Sub BTN_EKLE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_EKLE.Click
        ' The Y offset is Height minus menu height minus Height, which is simply minus the menu
        ' height. For a 30 px button and a 100 px menu, Y = 30 - 100 - 30 = -100, so the menu
        ' opens directly above the button, aligned to its left edge.
        ContextMenuStrip3.Show(BTN_EKLE, New System.Drawing.Point(0, BTN_EKLE.Height - ContextMenuStrip3.Height - BTN_EKLE.Height))
    End Sub

    Private Sub GIDERLER_ANA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Form settings and grid layout are saved before the search values are passed on and the
        ' sort order and selected id are cleared.
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, DGV_GIDER)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.GIDER_HAREKET_ARAMA_TARIH_BETWEEN)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.GIDER_HAREKET_LISTESI_ARAMA___DEGER)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.GIDER_HAREKET_LISTESI_ARAMA___SORGU)
        ElleFen.SelectionLoader.dpi.GIDER_HAREKET_LISTESI_SIRALAMA = ""
        ElleFen.SelectionLoader.dpi.GIDER_HAREKET_SECILEN_GIDER_ID = 0
        DATARAPORYUKLE(Me, False)
    End Sub

    Private Sub GIDERLER_ANA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = (Keys.Control Or Keys.N) Then BTN_EKLE.PerformClick()
        If e.KeyData = (Keys.Control Or Keys.E) Then BTN_GOSTER.PerformClick()
        If e.KeyData = (Keys.Control Or Keys.D) Then BTN_SIL.PerformClick()
        If e.KeyData = (Keys.Control Or Keys.P) Then BTN_YAZDIR.PerformClick()
        ' Ctrl+S calls DATARAPORYUKLE with True, whereas closing the form calls it with False.
        If e.KeyData = (Keys.Control Or Keys.S) Then DATARAPORYUKLE(Me, True)
    End Sub

End Class
End Namespace
