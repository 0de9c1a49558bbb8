' Fills the stock list grid from a query DataSet, formats and colours its cells, and keeps the
' form's shortcut keys, open/close settings and shared search state in step. On load the form
' applies its saved layout and then presses the query button. That button's path ends in STOK_ARA,
' which locks the form, runs the stock list query with the search text and passes the result to
' STOK_SORGU_LISTESI_YUKLE. Closing saves the grid and form settings and resets the shared search
' fields, selected stock id and sort order held on ElleFen.SelectionLoader.dpi.
Namespace TorvoRio
Partial Public Class STOK_ANA
    Inherits System.Windows.Forms.Form

#Region "STOK_ANA Tanımlamaları"
    ''' <summary>
    ''' Helper instance that formats the numeric and money cells and fills the sort menu on load.
    ''' </summary>
    Private nesne As New Class1
    ''' <summary>
    ''' Holds the DataSet from the most recent load; each call replaces it.
    ''' </summary>
    Private STOK_SORGU_TABLO As DataSet

    ''' <summary>
    ''' Copies rows from table 0 into DGV_STOK, matching columns by name. Every grid column name
    ''' must exist as a column in table 0, or DataRow.Item throws.
    ''' </summary>
    Public Sub STOK_SORGU_LISTESI_YUKLE(ByVal DS As DataSet)
        STOK_SORGU_TABLO = DS

        ' The grid is emptied first, so each new row index equals the source index x. The later
        ' Rows(x) reads and styling depend on that.
        DGV_STOK.Rows.Clear()

        ' Running total of positive stock quantities, shown in the quantity label.
        Dim ENDERUN As Decimal

        ' An empty result only resets both labels to zero and skips the grid layout call.
        If STOK_SORGU_TABLO.Tables(0).Rows.Count = 0 Then
            LBL_LISTESTOK.Text = "Kayıt Sayısı : 0"
            LBL_LISTEADET.Text = "Toplam Miktar : 0"
            DGV_STOK.Rows.Clear()
        Else
            ENDERUN = 0

            ' On a disposed form the method returns before adding any rows, and the labels keep
            ' their old text.
            If Me.IsDisposed = True Then Exit Sub

            For x As Integer = 0 To STOK_SORGU_TABLO.Tables(0).Rows.Count - 1
                With DGV_STOK
                    Dim yeniSatir As Integer = .Rows.Add()

                    For y As Integer = 0 To DGV_STOK.Columns.Count - 1
                        Dim veri As String = Nothing
                        ' Either branch leaves veri holding the cell text, so every column first
                        ' gets the raw value and a few named columns are overwritten below.
                        If STOK_SORGU_TABLO.Tables(0).Rows(x).Item(DGV_STOK.Columns(y).Name).ToString = Nothing Then
                            veri = ""
                        Else
                            veri = STOK_SORGU_TABLO.Tables(0).Rows(x).Item(DGV_STOK.Columns(y).Name).ToString
                        End If
                        .Rows(yeniSatir).Cells(y).Value = veri

                        'STOK ADEDI
                        If DGV_STOK.Columns(y).Name = "STOK_ADEDI" Then
                            ' The quantity checks below read back the formatted cell value, so the
                            ' FORMATLA output must still convert with CDec.
                            .Rows(yeniSatir).Cells(y).Value = nesne.FORMATLA(veri, Class1.FORMATLAMATIPI.Numeric)

                            'STOK BITEN STOKLARI VURGULA
                            If ElleFen.SelectionLoader.dog.STOK_BITEN_STOKLARI_VURGULA And CDec(DGV_STOK.Rows(x).Cells(y).Value) = 0 Then DGV_STOK.Rows(x).Cells(y).Style.ForeColor = Color.Orange

                            'STOK EKSI STOKLARI VURGULA
                            If ElleFen.SelectionLoader.dog.STOK_EKSI_STOKLARI_VURGULA And CDec(DGV_STOK.Rows(x).Cells(y).Value) < 0 Then DGV_STOK.Rows(x).Cells(y).Style.ForeColor = Color.Red

                            ' Only positive quantities are added. For quantities 5, -2, 0 and 3
                            ' the total is 8.
                            If CDec(DGV_STOK.Rows(x).Cells(y).Value) > 0 Then ENDERUN = ENDERUN + CDec(DGV_STOK.Rows(x).Cells(y).Value)
                        End If

                        'SON GIRIS FIYATI
                        If DGV_STOK.Columns(y).Name = "SON_GIRIS_FIYATI" Then
                            .Rows(yeniSatir).Cells(y).Value = nesne.FORMATLA(veri, Class1.FORMATLAMATIPI.Para)
                            ' The alignment is set on the column style, so it right-aligns the
                            ' whole column and not just this row; the same goes for the price
                            ' columns below.
                            .Columns(y).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If

                        'SATIS FIYATI 1
                        If DGV_STOK.Columns(y).Name = "SATIS_FIYATI_1" Then
                            .Rows(yeniSatir).Cells(y).Value = nesne.FORMATLA(veri, Class1.FORMATLAMATIPI.Para)
                            .Columns(y).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If

                        'SATIS FIYATI 2
                        If DGV_STOK.Columns(y).Name = "SATIS_FIYATI_2" Then
                            .Rows(yeniSatir).Cells(y).Value = nesne.FORMATLA(veri, Class1.FORMATLAMATIPI.Para)
                            .Columns(y).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If

                        'SATIS FIYATI 3
                        If DGV_STOK.Columns(y).Name = "SATIS_FIYATI_3" Then
                            .Rows(yeniSatir).Cells(y).Value = nesne.FORMATLA(veri, Class1.FORMATLAMATIPI.Para)
                            .Columns(y).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If

                        'SATIS FIYATI 4
                        If DGV_STOK.Columns(y).Name = "SATIS_FIYATI_4" Then
                            .Rows(yeniSatir).Cells(y).Value = nesne.FORMATLA(veri, Class1.FORMATLAMATIPI.Para)
                            .Columns(y).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If

                        'SATIS FIYATI 5
                        If DGV_STOK.Columns(y).Name = "SATIS_FIYATI_5" Then
                            .Rows(yeniSatir).Cells(y).Value = nesne.FORMATLA(veri, Class1.FORMATLAMATIPI.Para)
                            .Columns(y).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If

                        'SATIS FIYATI 6
                        If DGV_STOK.Columns(y).Name = "SATIS_FIYATI_6" Then
                            .Rows(yeniSatir).Cells(y).Value = nesne.FORMATLA(veri, Class1.FORMATLAMATIPI.Para)
                            .Columns(y).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If

                        'STOK DURUMU
                        If DGV_STOK.Columns(y).Name = "DURUMU" Then
                            ' Status values other than 0 or 1 keep their raw text.
                            If Val(Trim(veri)) = 0 Then .Rows(yeniSatir).Cells(y).Value = "PASİF"
                            If Val(Trim(veri)) = 1 Then .Rows(yeniSatir).Cells(y).Value = "AKTİF"
                        End If

                        ' This runs once per column, and the whole row turns grey when DURUMU is
                        ' 0. Val also returns 0 for non-numeric text, so such rows are grey as
                        ' well.
                        If Val(STOK_SORGU_TABLO.Tables(0).Rows(x).Item("DURUMU").ToString) = 0 Then DGV_STOK.Rows(x).DefaultCellStyle.ForeColor = Color.Gray
                    Next
                End With
            Next

            LBL_LISTEADET.Text = "Toplam Miktar : " & ENDERUN
            ' The record count is read from the grid after filling, not from the DataSet.
            LBL_LISTESTOK.Text = "Kayıt Sayısı : " & DGV_STOK.Rows.Count

            ' The grid layout is reapplied after the rows are in place.
            ElleFen.SelectionLoader.dor.GRID_AYARLA(DGV_STOK)
        End If
    End Sub

    Private Sub TAM_EKRAN_AC(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FORM_KAPANDI(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    ''' <summary>
    ''' Saves form and grid settings first, then clears the shared search values and sort order and
    ''' sets the selected stock id to 0.
    ''' </summary>
    Private Sub FORM_KAPANIRKEN_KONTROL_ET(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)

        Call ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, DGV_STOK)

        ElleFen.SelectionLoader.dpi.STOK_KARTLAR_LISTESI_ARAMA___DEGER.Clear()
        ElleFen.SelectionLoader.dpi.STOK_SECILEN_STOK_ID = 0

        ElleFen.SelectionLoader.dpi.STOK_KARTLAR_LISTESI_ARAMA___SORGU.Clear()
        ElleFen.SelectionLoader.dpi.STOK_KARTLAR_LISTESI_SIRALAMA = Nothing

        Call ElleFen.SelectionLoader.FormEfekt(Me, False)
    End Sub

    ''' <summary>
    ''' F5 reruns the form effect, F6 and F7 both press the query button, and F8 to F12 press the
    ''' search, add, show, delete and print buttons. X, 5 and 0 act without a modifier. Ctrl+1 opens
    ''' the report, because = binds tighter than And.
    ''' </summary>
    Private Sub STOK_DETAY_KONTROL_ET(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then Call ElleFen.SelectionLoader.FormEfekt(Me, True)
        If e.KeyCode = Keys.F6 Or e.KeyCode = Keys.F7 Then
            BTN_SORGULA.PerformClick()
        End If
        If e.KeyCode = Keys.F8 Then
            Button_DetayliAra.PerformClick()
        End If
        If e.KeyCode = Keys.F9 Then
            BTN_EKLE.PerformClick()
        End If
        If e.KeyCode = Keys.F10 Then
            BTN_GOSTER.PerformClick()
        End If
        If e.KeyCode = Keys.F11 Then
            BTN_SIL.PerformClick()
        End If

        If e.KeyCode = Keys.F12 Then
            BTN_YAZDIR.PerformClick()
        End If

        If e.KeyCode = Keys.X Then
            BTN_BARKOD.PerformClick()
        End If

        If e.Control And e.KeyCode = Keys.D1 Then
            BTN_RAPOR.PerformClick()
        End If

        If e.KeyCode = Keys.D5 Then
            Button_IslemYap.PerformClick()
        End If
        If e.KeyCode = Keys.D0 Then
            BTN_MENU.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Order matters: the mode and effect come first, then the layout and saved settings. The sort
    ''' choice is reset and the sort menu filled, and the query click loads the first list last.
    ''' </summary>
    Private Sub FORM_YUKLENIRKEN(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ISLEM_MODU_AYARLA(True)
        Call ElleFen.SelectionLoader.FormEfekt(Me, True)

        ' The flag limits the grid layout call to one load; it is cleared right after.
        If GRID_GUNCELLE_IZIN = True Then
            Call ElleFen.SelectionLoader.dor.GRID_AYARLA(DGV_STOK)
            GRID_GUNCELLE_IZIN = False
        End If

        Call ElleFen.SelectionLoader.dor.FORM_ACILIRKEN_AYARLAR(Me)
        Call ElleFen.SelectionLoader.dor.FORM_ACILIRKEN(Me, DGV_STOK)

        ElleFen.SelectionLoader.dpb.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.SIFIRLA

        Call nesne.KONTROL_DOLDUR(MenuButton_Sirala, "STOK_KARTLARI")

        BTN_SORGULA.PerformClick()
    End Sub

    ''' <summary>
    ''' Locks the form while the query runs and the grid fills, then unlocks it.
    ''' </summary>
    Public Sub STOK_ARA()
        Dim MevcutSOZCUK As String = BOSLUklari_KALDIR(TEXT1.Text)

        Call ElleFen.SelectionLoader.FormKilitle(Me, True)

        Dim tablo As DataSet = New DataSet

        ' The same unmodified search text is passed for all six query parameters.
        tablo = ElleFen.SelectionLoader.dpb.STOK_KARTLAR_LISTESI_QUERY(TEXT1.Text, TEXT1.Text, TEXT1.Text, TEXT1.Text, TEXT1.Text, TEXT1.Text)

        Call STOK_SORGU_LISTESI_YUKLE(tablo)

        Call ElleFen.SelectionLoader.FormKilitle(Me, False)
    End Sub
#End Region

#Region "STOK_ANA STOK KARTLARI İÇİN SIFIRLA"
    ''' <summary>
    ''' Clears the form's inputs, then puts the cursor in the search box with its text selected.
    ''' </summary>
    Private Sub STOK_SORGU_TEMIZLE(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuButton_HizliAra.Click
        Call FORMU_TEMIZLE(Me)

        Dim odaklandi As Boolean = TEXT1.Focus()

        TEXT1.SelectAll()
    End Sub

    ''' <summary>
    ''' Requires a login first, then the STOK_EKRANI permission flag, and shows a message box if
    ''' either is missing.
    ''' </summary>
    Private Sub YENI_STOK_EKLE(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_EKLE.Click, MenuButton_StokEkle.Click
        If GIRIS_YAPILDI = False Then
            Dim sonuc As MsgBoxResult = MsgBox("Lütfen önce giriş yapınız.", MsgBoxStyle.Exclamation, Nothing)
        Else
            If ElleFen.SelectionLoader.dof.STOK_EKRANI = False Then
                Dim yetkiSonucu As MsgBoxResult = MsgBox("Bu işlem için yetkiniz bulunmamaktadır.", MsgBoxStyle.Critical, Nothing)
            Else
                ' The opening type is set to a new record before the modal dialog opens;
                ' ShowDialog blocks until the dialog closes.
                STOK_KARTI_ACILIS_TIPI = STOK_KARTI_ACILIS_TIPLERI.YENI_KAYIT
                Dim pencereSonucu As DialogResult = My.Forms.STOK_EKLE.ShowDialog()
            End If
        End If
    End Sub
#End Region
End Class
End Namespace
