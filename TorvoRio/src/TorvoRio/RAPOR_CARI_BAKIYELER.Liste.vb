' Lists account balances in a grid and shows summary counts and money totals under it. The Load
' handler restores form and grid settings and fills the group and status filter combos. The list
' button locks the form, passes the text and combo filters to a query and hands the resulting
' DataSet to CARI_BAKIYELER_LISTESI_YUKLE. That method copies each row into the grid column by
' column, then builds totals with KOLON_TOPLAMI into the PB_ string fields and writes them to the
' labels. Double-clicking the grid opens the card for the selected value, and closing the form
' saves its settings.
Namespace TorvoRio
Partial Public Class RAPOR_CARI_BAKIYELER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the last DataSet passed to the loader; only its first table is read.
    ''' </summary>
    Private DS_RAPOR As DataSet
    Private SINIF1 As Class1
    Private _Cls_Cari As Cls_Cari
#Region "DEGISKENLER"
    ''' <summary>
    ''' Totals are kept as text so they can go straight to CLS.FORMATLA and label text; every load
    ''' resets each one to "0".
    ''' </summary>
    Private PB_CariAplanan As String
    Private PB_CariAlacak As String
    Private PB_SatisAlacak As String
    Private PB_SatisToplam As String
    Private PB_SatisAplanan As String
    Private PB_ToplamAlacak As String
#End Region

    ''' <summary>
    ''' Every label and total is reset first, so an empty result shows zeros rather than the
    ''' previous list's figures.
    ''' </summary>
    Public Sub CARI_BAKIYELER_LISTESI_YUKLE(ByVal DS As DataSet)
        DS_RAPOR = DS
        DGV_CARI.Rows.Clear()
        LBL_ALACAKLICARISAYISI.Text = CStr(0)
        LBL_BORCLUCARISAYISI.Text = CStr(0)
        LBL_BAKIYESIZCARISAYISI.Text = CStr(0)
        LBL_CARIBAKIYE.Text = CStr(CLS.FORMATLA(CStr(0), Class1.FORMATLAMATIPI.Para))
        LBL_TOPLAMBORC.Text = CStr(CLS.FORMATLA(CStr(0), Class1.FORMATLAMATIPI.Para))
        LBL_TOPLAMALACAK.Text = CStr(CLS.FORMATLA(CStr(0), Class1.FORMATLAMATIPI.Para))
        LBL_LISTELENENKAYIT.Text = CStr(0)
        PB_CariAplanan = CStr(0)
        PB_CariAlacak = CStr(0)
        PB_SatisAlacak = CStr(0)
        PB_SatisToplam = CStr(0)
        PB_SatisAplanan = CStr(0)
        PB_ToplamAlacak = CStr(0)
        If DS_RAPOR.Tables(0).Rows.Count = 0 Then
        Else
            ' Grid rows are added in table order, so grid row index equals table row I; the
            ' background colour step indexes DGV_CARI.Rows(I) and relies on this.
            For I As Integer = 0 To DS_RAPOR.Tables(0).Rows.Count - 1
                Dim GRID As DataGridView = DGV_CARI
                Dim SATIR As Integer = GRID.Rows.Add()
                ' Each grid column reads the table value by the column's Name, so every grid
                ' column name must exist in the table or Item throws.
                For J As Integer = 0 To DGV_CARI.Columns.Count - 1
                    Dim VERI1 As String = ""
                    ' In VB a string compared to Nothing is true when it is empty, so empty text
                    ' is stored as "" without calling CStr, which would throw on DBNull.
                    If DS_RAPOR.Tables(0).Rows(I).Item(DGV_CARI.Columns(J).Name).ToString = Nothing Then
                        VERI1 = ""
                    Else
                        VERI1 = CStr(DS_RAPOR.Tables(0).Rows(I).Item(DGV_CARI.Columns(J).Name))
                    End If
                    GRID.Rows(SATIR).Cells(J).Value = VERI1
                    If DGV_CARI.Columns(J).Name = "" Then
                        GRID.Rows(SATIR).Cells(J).Value = CLS.FORMATLA(VERI1, Class1.FORMATLAMATIPI.Para)
                        GRID.Columns(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If DGV_CARI.Columns(J).Name = "" Then
                        GRID.Rows(SATIR).Cells(J).Value = CLS.FORMATLA(VERI1, Class1.FORMATLAMATIPI.Para)
                        GRID.Columns(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If DGV_CARI.Columns(J).Name = "" Then
                        GRID.Rows(SATIR).Cells(J).Value = CLS.FORMATLA(VERI1, Class1.FORMATLAMATIPI.Para)
                        GRID.Columns(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If DGV_CARI.Columns(J).Name = "" Then
                        ' Val on the trimmed text turns the stored code into a number, so codes 1
                        ' and 2 are replaced with display text and any other value stays as
                        ' copied.
                        If Val(Trim(VERI1)) = 1 Then GRID.Rows(SATIR).Cells(J).Value = ""
                        If Val(Trim(VERI1)) = 2 Then GRID.Rows(SATIR).Cells(J).Value = ""
                    End If
                    ' A row whose flag evaluates to 1 gets a MistyRose background; Val returns 0
                    ' for non-numeric text, so those rows keep the default colour.
                    If Val(DS_RAPOR.Tables(0).Rows(I).Item("").ToString) = 1 Then DGV_CARI.Rows(I).DefaultCellStyle.BackColor = Color.MistyRose
                Next
                GRID = Nothing
            Next
            If DS_RAPOR.Tables(0).Rows.Count <> 0 Then
                LBL_LISTELENENKAYIT.Text = CStr(DGV_CARI.Rows.Count)
                PB_SatisAlacak = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_SatisToplam = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_CariAplanan = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_CariAlacak = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_SatisAplanan = KOLON_TOPLAMI(DS_RAPOR, "", "")
                PB_ToplamAlacak = KOLON_TOPLAMI(DS_RAPOR, "", "")
                ' The alacak sum is negated, then the overall figure is aplanan minus it: aplanan
                ' 500 and a raw sum of -200 give 200, then 500 - 200 = 300. If CDbl throws, the
                ' exception is swallowed and whatever was assigned before it stays.
                Try
                    PB_CariAlacak = CStr(CDbl(PB_CariAlacak) * -1)
                    PB_ToplamAlacak = CStr(CDbl(PB_CariAplanan) - CDbl(PB_CariAlacak))
                Catch ex As Exception
                End Try
            End If
            ' Counts are shown as returned, while money values pass through FORMATLA with the Para
            ' type.
            LBL_ALACAKLICARISAYISI.Text = PB_SatisToplam
            LBL_BORCLUCARISAYISI.Text = PB_SatisAlacak
            LBL_BAKIYESIZCARISAYISI.Text = PB_SatisAplanan
            LBL_CARIBAKIYE.Text = CStr(CLS.FORMATLA(PB_CariAlacak, Class1.FORMATLAMATIPI.Para))
            LBL_TOPLAMBORC.Text = CStr(CLS.FORMATLA(PB_CariAplanan, Class1.FORMATLAMATIPI.Para))
            LBL_TOPLAMALACAK.Text = CStr(CLS.FORMATLA(PB_ToplamAlacak, Class1.FORMATLAMATIPI.Para))
            ' Leaves no row highlighted after a reload.
            DGV_CARI.ClearSelection()
        End If
    End Sub

    ''' <summary>
    ''' Hands the form and grid to the dor closing routines, matching the calls made on Load.
    ''' </summary>
    Private Sub RAPOR_CARI_BAKIYELER_FormClosing(sender As Object, e As FormClosingEventArgs)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, DGV_CARI)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
    End Sub

    Private Sub RAPOR_CARI_BAKIYELER_Load(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.FormEfekt(Me, True)
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN(Me, DGV_CARI)
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN_AYARLAR(Me)
        ElleFen.SelectionLoader.dor.GRID_AYARLA(DGV_CARI)
        ' Detaches any bound data source once and clears the flag, so it happens only when
        ' requested.
        If RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN = True Then
            DGV_CARI.DataSource = Nothing
            RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN = False
        End If
        ' One query result fills both combos. Each combo gets a leading item first, so index 0
        ' always exists for the SelectedIndex = 0 calls here and in the clear button.
        Dim DS_FILTRE As DataSet = New DataSet
        DS_FILTRE = ElleFen.SorguDataSet("")
        Combo_Grup.Items.Clear()
        Combo_Grup.Items.Add("")
        If DS_FILTRE.Tables(0).Rows.Count <> 0 Then
            CLS.COMBO_DOLDUR(Combo_Grup, DS_FILTRE, "", True, False)
        End If
        Combo_Grup.SelectedIndex = 0
        Combo_Durum.Items.Clear()
        Combo_Durum.Items.Add("")
        If DS_FILTRE.Tables(0).Rows.Count <> 0 Then
            CLS.COMBO_DOLDUR(Combo_Durum, DS_FILTRE, "", True, False)
        End If
        Combo_Durum.SelectedIndex = 0
        Combo_Filtre.SelectedIndex = 0
    End Sub

    Private Sub BTN_LISTELE_Click(sender As Object, e As EventArgs)
        Dim DS As DataSet = New DataSet
        Dim BAKIYE_SARTI As String = ""
        If Combo_Durum.Text = "" Then BAKIYE_SARTI = ""
        If Combo_Durum.Text = "" Then BAKIYE_SARTI = ""
        Dim SIRALAMA As String = ""
        ' Index 0 to 2 picks the ordering; any other index leaves SIRALAMA as initialised.
        If Combo_Filtre.SelectedIndex = 0 Then
            SIRALAMA = ""
        ElseIf Combo_Filtre.SelectedIndex = 1 Then
            SIRALAMA = ""
        ElseIf Combo_Filtre.SelectedIndex = 2 Then
            SIRALAMA = ""
        End If
        ' The form stays locked while the query runs and the grid loads, and is unlocked
        ' afterwards.
        ElleFen.SelectionLoader.FormKilitle(Me, True)
        DS = ElleFen.SelectionLoader.dpb.RAPOR___CARI_BAKIYELER_LISTESI_QUERY(CARI_KODU:=Text_Kodu.Text, CARI_UNVANI:=Text_Unvani.Text, CARI_YETKILI:=Text_Yetkili.Text, CARI_IL:=Text_Il.Text, CARI_ILCE:=Text_Ilce.Text, CARI_GRUP:=Combo_Grup.Text, CARI_DURUMU:=BAKIYE_SARTI, FILTRE:=SIRALAMA)
        CARI_BAKIYELER_LISTESI_YUKLE(DS)
        ElleFen.SelectionLoader.FormKilitle(Me, False)
    End Sub

    Private Sub GRD_BASLIK_DoubleClick(sender As Object, e As EventArgs)
        If DGV_CARI.Rows.Count = 0 Then
        Else
            ' With no selection, or an empty first selected cell, the handler exits silently.
            If DGV_CARI.SelectedCells.Count = 0 Then Exit Sub
            If DGV_CARI.SelectedCells(0).Value = Nothing Then Exit Sub
            ' Without the CARI_GORME permission, a warning is shown instead of the card.
            If ElleFen.SelectionLoader.dof.CARI_GORME = False Then
                MsgBox("", MsgBoxStyle.Exclamation)
            Else
                Dim DS_CARI As DataSet = New DataSet
                ' Single quotes are doubled so the value can be embedded in the query text. The
                ' card opens only when a row comes back, and CInt requires the first selected cell
                ' to hold an integer.
                DS_CARI = ElleFen.SorguDataSet("" & DGV_CARI.SelectedCells(0).Value.ToString.Replace("'", "''") & "")
                If DS_CARI.Tables(0).Rows.Count = 0 Then
                    MsgBox("", MsgBoxStyle.Information)
                Else
                    CLS_CARI.CARI_KART_BILGILERI_GOSTER(CInt(DGV_CARI.SelectedCells(0).Value), True, False)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each combo goes back to its first item before its text is cleared, so the filters match the
    ''' state set on Load.
    ''' </summary>
    Private Sub BTN_TEMIZLE_Click(sender As Object, e As EventArgs)
        Text_Kodu.Text = ""
        Combo_Grup.SelectedIndex = 0
        Combo_Grup.Text = ""
        Combo_Filtre.SelectedIndex = 0
        Combo_Filtre.Text = ""
        Text_Yetkili.Text = ""
        Text_Il.Text = ""
        Text_Ilce.Text = ""
        Combo_Durum.SelectedIndex = 0
        Combo_Durum.Text = ""
        Text_Unvani.Text = ""
    End Sub
End Class
End Namespace
