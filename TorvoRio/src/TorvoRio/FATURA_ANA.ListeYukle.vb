' Drives an invoice list form: it fills the invoice grid from a query result, runs the search,
' opens the new-invoice dialog for a chosen invoice type, and maps function keys to the form's
' buttons. On load the form sets the date range from one month ago to today. FATURA_ARA passes
' that range to dPB.FATURA_LISTESI_QUERY and hands the result to Formlari_Gez_Sorgu.
' FATURA_SORGU_LISTESI_YUKLE copies a DataSet's first table into Grid_FATURA_ANA by matching
' column names. Choosing a grid row stores its ID in FATURA_BILGI.FATURA_ID, and closing the form
' clears the shared search state in FATURA_AYAR.
Namespace TorvoRio
Partial Public Class FATURA_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared helper instance, used here to format cell values and to fill menu controls.
    ''' </summary>
    Dim TL As New Class1
    ''' <summary>
    ''' Holds the DataSet most recently loaded into the grid; each call to
    ''' FATURA_SORGU_LISTESI_YUKLE replaces it.
    ''' </summary>
    Dim FATURA_ANA_DS As DataSet
    ''' <summary>
    ''' Lower and upper bounds of the search date range, kept as text; FATURA_ANA_Load sets them and
    ''' FATURA_ARA reads them.
    ''' </summary>
    Dim TARIH_ALT As String
    Dim TARIH_UST As String

    ''' <summary>
    ''' Rebuilds the grid from the first table of DS. Each grid column takes its value from the
    ''' table column with the same name, so every grid column name must exist in that table or the
    ''' Item lookup throws.
    ''' </summary>
    Public Sub FATURA_SORGU_LISTESI_YUKLE(ByVal DS As DataSet)
        FATURA_ANA_DS = DS
        ' Rows are cleared first, so repeated loads replace the grid contents instead of appending
        ' to them.
        Grid_FATURA_ANA.Rows.Clear()
        Dim DOVIZ_SIM As String = Nothing
        ToolStripStatusLabel_Durum.Text = ""
        For I As Integer = 0 To FATURA_ANA_DS.Tables(0).Rows.Count - 1
            With Grid_FATURA_ANA
                ' Rows.Add returns the new row's index, which the inner loop uses to address its
                ' cells.
                Dim SATIR As Integer = .Rows.Add()
                For K As Integer = 0 To Grid_FATURA_ANA.Columns.Count - 1
                    Dim DEGER As String = Nothing
                    ' A database null has empty text, so it is written as empty text instead of
                    ' reaching CStr, which cannot convert DBNull.
                    If FATURA_ANA_DS.Tables(0).Rows(I).Item(Grid_FATURA_ANA.Columns(K).Name).ToString = Nothing Then
                        DEGER = ""
                    Else
                        DEGER = CStr(FATURA_ANA_DS.Tables(0).Rows(I).Item(Grid_FATURA_ANA.Columns(K).Name))
                    End If
                    .Rows(SATIR).Cells(K).Value = DEGER
                    ' Each check below, when its name test matches, replaces the raw text with a
                    ' formatted value and sets the whole column's alignment; because all checks
                    ' run, a later match overwrites an earlier one.
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.MIKTAR)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.YILAYGUN)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.YUZDE)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.SAYI)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.MIKTAR)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.YILAYGUN)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End If
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.YUZDE)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If Grid_FATURA_ANA.Columns(K).Name = "" Then
                        .Rows(SATIR).Cells(K).Value = TL.FORMATLA(DEGER, Class1.FORMATLAMATIPI.SAYI)
                        .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                Next
            End With
        Next
        ' The status label shows how many rows were loaded.
        ToolStripStatusLabel_Durum.Text = "" & FATURA_ANA_DS.Tables(0).Rows.Count
        ' Runs only after every row is filled, so it sees the complete grid.
        DovizTuruKolonEkle(Grid_FATURA_ANA)
    End Sub

    Public Sub FATURA_ARA()
        Dim DOVIZ_TURU As String = DOVIZ_SIMBOL(Me.ToolStripMenu_DOVIZ_ISLEMLERI.Text)
        ' SifirlaRapor is called both before and after the query and display.
        SifirlaRapor(Me, False)
        Dim DS As DataSet = FATURA_ARAMA_SORGU()
        DS = dPB.FATURA_LISTESI_QUERY( _
                            TARIH_ALT, _
                            TARIH_UST, _
                            Me.ToolStripMenu_DOVIZ_ISLEMLERI.Text, _
                            Me.ToolStripMenu_DOVIZ_ISLEMLERI.Text, _
                            Me.ToolStripMenu_DOVIZ_ISLEMLERI.Text, _
                            Me.ToolStripMenu_DOVIZ_ISLEMLERI.Text, _
                            Me.ToolStripMenu_DOVIZ_ISLEMLERI.Text)
        ' The query result goes to Formlari_Gez_Sorgu for display instead of being loaded into
        ' this grid directly.
        Formlari_Gez_Sorgu(Me, DS)
        SifirlaRapor(Me, False)
    End Sub

    ''' <summary>
    ''' Saves the grid and form layout, then resets the shared search state (values, query, sort,
    ''' selected ID set to 0) so the next opening starts empty.
    ''' </summary>
    Private Sub FATURA_ANA_FormClosing(sender As Object, e As FormClosingEventArgs)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, Grid_FATURA_ANA)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
        FATURA_AYAR.FATURA_LISTESI_ARAMA___DEGER.Clear()
        FATURA_AYAR.FATURA_SECILEN_FATURA_ID = 0
        FATURA_AYAR.FATURA_LISTESI_ARAMA___SORGU.Clear()
        FATURA_AYAR.FATURA_LISTESI_SIRALAMA = Nothing
        ' Settings are saved only when the close reason is None or ApplicationExitCall; a user
        ' close or a Windows shutdown skips AYARLARI_KAYDET here.
        Select Case e.CloseReason
            Case CloseReason.None
                AYARLARI_KAYDET(True)
            Case CloseReason.ApplicationExitCall
                AYARLARI_KAYDET(True)
        End Select
    End Sub

    ''' <summary>
    ''' Each key is tested on its own, not as an Else chain. F1 and F2 both trigger the update
    ''' button, and Ctrl+P requires the Control modifier together with P.
    ''' </summary>
    Private Sub FATURA_ANA_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Escape Then AYARLARI_KAYDET(True)
        If e.KeyCode = Keys.F1 Or e.KeyCode = Keys.F2 Then MenuButton_FaturaGuncelle.PerformClick()
        If e.KeyCode = Keys.Delete Then MenuButton_FaturaSil.PerformClick()
        If e.Control = True And e.KeyCode = Keys.P Then Button_Yazdir.PerformClick()
        If e.KeyCode = Keys.F3 Then Button_Islemler.PerformClick()
        If e.KeyCode = Keys.F4 Then Button_YeniFatura.PerformClick()
        If e.KeyCode = Keys.F5 Then Button_Ara.PerformClick()
        If e.KeyCode = Keys.F6 Then Button_Rapor.PerformClick()
        If e.KeyCode = Keys.F10 Then Button_Kapat.PerformClick()
    End Sub

    ''' <summary>
    ''' Order matters: saved form settings and grid setup run before the pending update from
    ''' FATURA_ANA_GUNCELLE_IZIN is applied, and that flag is then cleared so the update is applied
    ''' once.
    ''' </summary>
    Private Sub FATURA_ANA_Load(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN_AYARLAR(Me)
        IZIN_VER_CARI_FATURA_SILME(Me, False)
        ElleFen.SelectionLoader.dor.GRID_AYARLA(Grid_FATURA_ANA)
        If FATURA_ANA_GUNCELLE_IZIN = True Then
            IcerikForm_FATURA_ANA_EKLE_GUNCELLE(Grid_FATURA_ANA, Nothing)
            FATURA_ANA_GUNCELLE_IZIN = False
        End If
        With Me
            ' AddMonths keeps the day of the month where it can; a day past the end of the
            ' previous month becomes that month's last day. CStr formats the date using the
            ' current culture.
            .TARIH_ALT = CStr(Today.AddMonths(-1))
        End With
        TARIH_UST = CStr(Today)

        TL.KONTROL_DOLDUR(Me.ToolStripMenu_FATURA_HAREKETLERI, "")
        ' The selected sort for invoice movements is reset to NULL on every load.
        dPB.FATURA___FATURA_HAREKET_SECILEN_SIRALAMA = Class_Query.FATURA_HAREKETLER_SIRALAMA.NULL
        TL.KONTROL_DOLDUR(Me.ToolStripMenu_FATURA_GUNCELLE_ODEME_SEKILLERI, "")
        KUR_KULLANIM_ZORUNLU()
    End Sub

    ''' <summary>
    ''' KUR_KULLANIM_ZORUNLU runs before the selected currency is applied to the form.
    ''' </summary>
    Private Sub DovizMenusuAyarla(sender As Object, e As EventArgs)
        KUR_KULLANIM_ZORUNLU()
        Dim DOVIZ_SECILI As Boolean = Me.ToolStripMenu_DOVIZ_ISLEMLERI.Checked
        IcerikForm_SECILI_DOVIZ_BIRIMI_AYARLA(Me.ToolStripMenu_DOVIZ_ISLEMLERI)
    End Sub

    ''' <summary>
    ''' Nothing happens on an empty grid or an empty selection. Otherwise the first selected cell's
    ''' value becomes the current invoice ID, and CInt throws if that text is not numeric.
    ''' </summary>
    Private Sub Grid_FATURA_ANA_SecimDegisti(sender As Object, e As EventArgs)
        If Grid_FATURA_ANA.Rows.Count = 0 Then
        Else
            If Grid_FATURA_ANA.SelectedCells.Count = 0 Then Exit Sub
            If Grid_FATURA_ANA.SelectedCells(0).Value = Nothing Then Exit Sub
            FATURA_BILGI.FATURA_ID = CInt(Grid_FATURA_ANA.SelectedCells(0).Value)
        End If
    End Sub

    Private Sub Button_Islemler_Click(sender As Object, e As EventArgs)
        ' X = button width minus menu width lines up the right edges; for a 120-pixel button and a
        ' 200-pixel menu, X = -80, and the menu opens just below the button.
        ContextMenu_Islemler.Show(Button_Islemler, New Point(Button_Islemler.Width - ContextMenu_Islemler.Width, Button_Islemler.Height))
    End Sub

    Private Sub Button_YeniFatura_Click(sender As Object, e As EventArgs)
        ' While the add form is already visible, only a warning is shown and no second invoice can
        ' be started.
        If FATURA_EKLE_FORM.Visible = True Then
            Dim CEVAP As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
        Else
            ' Y = buttonHeight − menuHeight − buttonHeight reduces to −menuHeight; for a 30-pixel
            ' button and a 150-pixel menu, Y = 30 − 150 − 30 = −150, so the menu sits directly
            ' above the button.
            ContextMenu_YeniFatura.Show(Button_YeniFatura, New Point(0, Button_YeniFatura.Height - ContextMenu_YeniFatura.Height - Button_YeniFatura.Height))
            ' The flag is set right after the menu is shown, before any item is picked, so the add
            ' form can tell it was opened from this menu.
            FATURA_EKLE.MENUDEN_ACILDI = True
        End If
    End Sub

    ''' <summary>
    ''' Each menu handler sets FATURA_TIPI before ShowDialog so the modal add form opens with that
    ''' invoice type; the dialog result is not used.
    ''' </summary>
    Private Sub Menu_SatisFaturasi_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.SATIS
        Dim SONUC As DialogResult = FATURA_EKLE.ShowDialog()
    End Sub

    Private Sub Menu_AlisFaturasi_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.ALIS
        Dim SONUC As DialogResult = FATURA_EKLE.ShowDialog()
    End Sub

    Private Sub Menu_SatisIadeFaturasi_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.SATIS_IADE
        Dim SONUC As DialogResult = FATURA_EKLE.ShowDialog()
    End Sub

    Private Sub Menu_AlisIadeFaturasi_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.ALIS_IADE
        Dim SONUC As DialogResult = FATURA_EKLE.ShowDialog()
    End Sub

    Private Sub Menu_FarkliAmbardanSatis_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.FARKLI_AMBARDAN_SATIS
        Dim SONUC As DialogResult = FATURA_EKLE.ShowDialog()
    End Sub

    Private Sub Menu_FarkliAmbaraAlis_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.FARKLI_AMBARA_ALIS
        Dim SONUC As DialogResult = FATURA_EKLE.ShowDialog()
    End Sub

    Private Sub Menu_OzellestirilmisFatura_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.OZELLESTIRILMIS
        Dim SONUC As DialogResult = FATURA_EKLE.ShowDialog()
    End Sub

    Private Sub Menu_NakliyeFaturasi_Click(sender As Object, e As EventArgs)
        FATURA_EKLE.FATURA_TIPI = Cls_Fatura.Fatura_Tipi.NAKLIYE
        Dim SONUC As DialogResult = FATURA_EKLE.ShowDialog()
    End Sub

End Class
End Namespace
