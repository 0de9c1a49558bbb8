Namespace TorvoRio
Partial Public Class RAPOR_CARI_BAKIYELER
    Inherits System.Windows.Forms.Form

    Private DS_RAPOR As DataSet
    Private SINIF1 As Class1
    Private _Cls_Cari As Cls_Cari
#Region "DEGISKENLER"
    Private PB_CariAplanan As String
    Private PB_CariAlacak As String
    Private PB_SatisAlacak As String
    Private PB_SatisToplam As String
    Private PB_SatisAplanan As String
    Private PB_ToplamAlacak As String
#End Region

    ''' <summary>
    ''' Resets the grid, the totals and their labels before anything is read, so an empty result
    ''' leaves every label at zero. Only a non-empty result gets its selection cleared.
    ''' </summary>
    Public Sub CARI_BAKIYELER_LISTESI_YUKLE(ByVal DS As DataSet)
        DS_RAPOR = DS
        GRD_BASLIK.Rows.Clear()
        LBL_SATISTOPLAM.Text = CStr(0)
        LBL_SATISALACAK.Text = CStr(0)
        LBL_SATISAPLANAN.Text = CStr(0)
        LBL_CARIALACAK.Text = CStr(SINIF1.FORMATLA(CStr(0), Class1.FORMATLAMATIPI.PARABIRIMI))
        LBL_CARIAPLANAN.Text = CStr(SINIF1.FORMATLA(CStr(0), Class1.FORMATLAMATIPI.PARABIRIMI))
        LBL_TOPLAMALACAK.Text = CStr(SINIF1.FORMATLA(CStr(0), Class1.FORMATLAMATIPI.PARABIRIMI))
        LBL_LISTELENENKAYIT.Text = CStr(0)
        PB_CariAplanan = CStr(0)
        PB_CariAlacak = CStr(0)
        PB_SatisAlacak = CStr(0)
        PB_SatisToplam = CStr(0)
        PB_SatisAplanan = CStr(0)
        PB_ToplamAlacak = CStr(0)
        If DS_RAPOR.Tables(0).Rows.Count = 0 Then
        Else
            For I As Integer = 0 To DS_RAPOR.Tables(0).Rows.Count - 1
                Dim GRID As DataGridView = GRD_BASLIK
                Dim SATIR As Integer = GRID.Rows.Add()
                For J As Integer = 0 To GRD_BASLIK.Columns.Count - 1
                    Dim VERI1 As String = ""
                    ' DBNull.ToString gives an empty string, which VB's string = treats as equal
                    ' to Nothing. This branch keeps null cells blank, where CStr on DBNull would
                    ' throw.
                    If DS_RAPOR.Tables(0).Rows(I).Item(GRD_BASLIK.Columns(J).Name).ToString = Nothing Then
                        VERI1 = ""
                    Else
                        VERI1 = CStr(DS_RAPOR.Tables(0).Rows(I).Item(GRD_BASLIK.Columns(J).Name))
                    End If
                    GRID.Rows(SATIR).Cells(J).Value = VERI1
                    If GRD_BASLIK.Columns(J).Name = "" Then
                        GRID.Rows(SATIR).Cells(J).Value = SINIF1.FORMATLA(VERI1, Class1.FORMATLAMATIPI.PARABIRIMI)
                        GRID.Columns(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If GRD_BASLIK.Columns(J).Name = "" Then
                        GRID.Rows(SATIR).Cells(J).Value = SINIF1.FORMATLA(VERI1, Class1.FORMATLAMATIPI.PARABIRIMI)
                        GRID.Columns(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If GRD_BASLIK.Columns(J).Name = "" Then
                        GRID.Rows(SATIR).Cells(J).Value = SINIF1.FORMATLA(VERI1, Class1.FORMATLAMATIPI.PARABIRIMI)
                        GRID.Columns(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If GRD_BASLIK.Columns(J).Name = "" Then
                        If Val(Trim(VERI1)) = 1 Then GRID.Rows(SATIR).Cells(J).Value = ""
                        If Val(Trim(VERI1)) = 2 Then GRID.Rows(SATIR).Cells(J).Value = ""
                    End If
                    ' Rows(I) is the row just added only because the grid was cleared at the
                    ' start, so grid row indexes match table row indexes.
                    If Val(DS_RAPOR.Tables(0).Rows(I).Item("").ToString) = 1 Then GRD_BASLIK.Rows(I).DefaultCellStyle.BackColor = Color.MistyRose
                Next
                GRID = Nothing
            Next
            If DS_RAPOR.Tables(0).Rows.Count <> 0 Then
                LBL_LISTELENENKAYIT.Text = CStr(GRD_BASLIK.Rows.Count)
                PB_SatisAlacak = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_SatisToplam = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_CariAplanan = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_CariAlacak = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_SatisAplanan = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_ToplamAlacak = KOLON_TOPLAMI(DS_RAPOR, "", "")
                ' Any total that CDbl cannot parse is left as KOLON_TOPLAMI returned it. If the
                ' sign flip fails, the difference is not computed either.
                Try
                    ' The sign flip has to come before the subtraction. For example, a column sum
                    ' of -150 and an aplanan sum of 400 give CariAlacak 150 and ToplamAlacak 400 -
                    ' 150 = 250.
                    PB_CariAlacak = CStr(CDbl(PB_CariAlacak) * -1)
                    PB_ToplamAlacak = CStr(CDbl(PB_CariAplanan) - CDbl(PB_CariAlacak))
                Catch ex As Exception
                End Try
            End If
            LBL_SATISTOPLAM.Text = PB_SatisToplam
            LBL_SATISALACAK.Text = PB_SatisAlacak
            LBL_SATISAPLANAN.Text = PB_SatisAplanan
            LBL_CARIALACAK.Text = CStr(SINIF1.FORMATLA(PB_CariAlacak, Class1.FORMATLAMATIPI.PARABIRIMI))
            LBL_CARIAPLANAN.Text = CStr(SINIF1.FORMATLA(PB_CariAplanan, Class1.FORMATLAMATIPI.PARABIRIMI))
            LBL_TOPLAMALACAK.Text = CStr(SINIF1.FORMATLA(PB_ToplamAlacak, Class1.FORMATLAMATIPI.PARABIRIMI))
            ' With no cell preselected, a double-click exits until the user picks a row.
            GRD_BASLIK.ClearSelection()
        End If
    End Sub

    ''' <summary>
    ''' Pairs with the FORM_ACILIRKEN calls in Load, so the layout saved here is restored on the
    ''' next open.
    ''' </summary>
    Private Sub RAPOR_CARI_BAKIYELER_FormClosing(sender As Object, e As FormClosingEventArgs)
        FORM_AYAR.FORM_KAPANIRKEN(Me, GRD_BASLIK)
        FORM_AYAR.FORM_KAPANIRKEN_AYARLAR(Me)
    End Sub

    Private Sub RAPOR_CARI_BAKIYELER_Load(sender As Object, e As EventArgs)
        FORM_YUKLENIRKEN(Me, True)
        FORM_AYAR.FORM_ACILIRKEN(Me, GRD_BASLIK)
        FORM_AYAR.FORM_ACILIRKEN_AYARLAR(Me)
        FORM_AYAR.GRID_AYARLA(GRD_BASLIK)
        ' One-shot flag: it is reset after use, so the DataSource is cleared only on the first
        ' load after it is set.
        If RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN = True Then
            GRD_BASLIK.DataSource = Nothing
            RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN = False
        End If
        Dim DS_FILTRE As DataSet = New DataSet
        DS_FILTRE = VERI_OKU("")
        CBO_CARIGRUBU_FILTRESI.Items.Clear()
        ' The placeholder at index 0 makes SelectedIndex = 0 valid even when the filter query
        ' returns no rows.
        CBO_CARIGRUBU_FILTRESI.Items.Add("")
        If DS_FILTRE.Tables(0).Rows.Count <> 0 Then
            SINIF1.COMBO_DOLDUR(CBO_CARIGRUBU_FILTRESI, DS_FILTRE, "", True, False)
        End If
        CBO_CARIGRUBU_FILTRESI.SelectedIndex = 0
        CBO_BAKIYEDURUMU_FILTRESI.Items.Clear()
        CBO_BAKIYEDURUMU_FILTRESI.Items.Add("")
        If DS_FILTRE.Tables(0).Rows.Count <> 0 Then
            SINIF1.COMBO_DOLDUR(CBO_BAKIYEDURUMU_FILTRESI, DS_FILTRE, "", True, False)
        End If
        CBO_BAKIYEDURUMU_FILTRESI.SelectedIndex = 0
        CBO_SIRALAMA.SelectedIndex = 0
    End Sub

    Private Sub BTN_LISTELE_Click(sender As Object, e As EventArgs)
        Dim DS As DataSet = New DataSet
        Dim BAKIYE_SARTI As String = ""
        ' Any other balance-state text leaves the condition at its initial value.
        If CBO_BAKIYEDURUMU_FILTRESI.Text = "" Then BAKIYE_SARTI = ""
        If CBO_BAKIYEDURUMU_FILTRESI.Text = "" Then BAKIYE_SARTI = ""
        Dim SIRALAMA As String = ""
        ' A typed sort text (SelectedIndex -1) keeps the initial sort value.
        If CBO_SIRALAMA.SelectedIndex = 0 Then
            SIRALAMA = ""
        ElseIf CBO_SIRALAMA.SelectedIndex = 1 Then
            SIRALAMA = ""
        ElseIf CBO_SIRALAMA.SelectedIndex = 2 Then
            SIRALAMA = ""
        End If
        BEKLEME_MODU(Me, True)
        DS = CARI_RAPOR.CARI_BAKIYELERI_GETIR(TXT_CARIKODU_FILTRESI.Text, TXT_CARIUNVANI_FILTRESI.Text, TXT_YETKILI_FILTRESI.Text, TXT_TELEFON_FILTRESI.Text, TXT_ADRES_FILTRESI.Text, CBO_CARIGRUBU_FILTRESI.Text, BAKIYE_SARTI, SIRALAMA)
        CARI_BAKIYELER_LISTESI_YUKLE(DS)
        BEKLEME_MODU(Me, False)
    End Sub

    Private Sub GRD_BASLIK_DoubleClick(sender As Object, e As EventArgs)
        If GRD_BASLIK.Rows.Count = 0 Then
        Else
            If GRD_BASLIK.SelectedCells.Count = 0 Then Exit Sub
            ' VB treats a blank string as equal to Nothing here, so an empty cell exits too.
            If GRD_BASLIK.SelectedCells(0).Value = Nothing Then Exit Sub
            ' Permission is checked before any lookup, so unauthorised users never query the
            ' account.
            If AKTIF_KULLANICI.CARI_KART_YETKISI = False Then
                MsgBox("", MsgBoxStyle.Exclamation)
            Else
                Dim DS_CARI As DataSet = New DataSet
                ' Single quotes are doubled because the cell text is embedded in the query string.
                DS_CARI = VERI_OKU("" & GRD_BASLIK.SelectedCells(0).Value.ToString.Replace("'", "''") & "")
                If DS_CARI.Tables(0).Rows.Count = 0 Then
                    MsgBox("", MsgBoxStyle.Information)
                Else
                    ' CInt requires the first selected cell to hold whole-number text. Anything
                    ' else throws.
                    _Cls_Cari.CARI_KART_AC(CInt(GRD_BASLIK.SelectedCells(0).Value), True, False)
                End If
            End If
        End If
    End Sub

    Private Sub BTN_TEMIZLE_Click(sender As Object, e As EventArgs)
        TXT_CARIKODU_FILTRESI.Text = ""
        CBO_CARIGRUBU_FILTRESI.SelectedIndex = 0
        CBO_CARIGRUBU_FILTRESI.Text = ""
        CBO_SIRALAMA.SelectedIndex = 0
        CBO_SIRALAMA.Text = ""
        TXT_YETKILI_FILTRESI.Text = ""
        TXT_TELEFON_FILTRESI.Text = ""
        TXT_ADRES_FILTRESI.Text = ""
        CBO_BAKIYEDURUMU_FILTRESI.SelectedIndex = 0
        CBO_BAKIYEDURUMU_FILTRESI.Text = ""
        TXT_CARIUNVANI_FILTRESI.Text = ""
    End Sub
End Class
End Namespace
