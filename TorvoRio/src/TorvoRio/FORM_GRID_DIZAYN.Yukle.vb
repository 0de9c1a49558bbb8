' Sets up a grid-design dialog for one of many list and report grids. On load it picks the target
' grid by matching ElleFen.ConditionScope.nextVersion against DiskTable constants. It then applies
' that grid's layout to the preview grid DGV_VIEW, raises the owning form's update flag, and loads
' the grid's saved columns and theme from My.Settings. The add button copies the current row of
' DGV_DATA into DGV_VIEW and refuses a row whose first cell is already present. The closing
' handler passes this form and AYAR_DOSYASI to FORM_AYAR_KAYDET.
Imports System.ComponentModel
Imports ElleFen

Namespace TorvoRio
Partial Public Class FORM_GRID_DIZAYN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every case follows the same order: apply the stored layout to DGV_VIEW, raise that
    ''' type's update flag, then load its saved columns and theme. A new grid type needs all four
    ''' steps, and each one must use that type's own settings keys.
    ''' </summary>
    Private Sub FORM_GRID_DIZAYN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Select Case runs only the first Case whose DiskTable constant equals nextVersion. There
        ' is no Case Else, so a value that matches none of them leaves DGV_VIEW, every update flag
        ' and the column and theme calls untouched.
        Select Case ElleFen.ConditionScope.nextVersion
            Case ElleFen.ConditionScope.DiskTable.nextVersion
                ' Every layout call gets DGV_VIEW and True. Each case ties one layout routine to
                ' one form and to one columns key and one theme key sharing a prefix; here the
                ' FATURA keys go with STOK_ANA.DGV_STOK.
                GRID_AYARLARI.FATURA_DIZAYN_UYGULA(DGV_VIEW, True)
                ' Reading My.Forms.STOK_ANA returns that form's default instance and creates it if
                ' none exists yet, so the flag is set on the default instance and not on any other
                ' open copy of the form.
                My.Forms.STOK_ANA.GRID_GUNCELLE_IZIN = True
                ' The grid passed with the columns setting is the owning form's grid, not
                ' DGV_VIEW, so each case must name the grid of the same form whose flag it raised.
                GRID_KOLON_AYARI(My.Settings.FATURA_KOLONLAR, My.Forms.STOK_ANA.DGV_STOK)
                GRID_TEMA_UYGULA(My.Settings.FATURA_TEMA)
            Case ElleFen.ConditionScope.DiskTable.firstCaption
                GRID_AYARLARI.STOK_HAREKET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.STOK_HAREKETLER.STOK_HAREKET_GRID_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.STOK_HAREKET_KOLONLAR, My.Forms.STOK_HAREKETLER.DGV_STOK)
                GRID_TEMA_UYGULA(My.Settings.STOK_HAREKET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.queryList
                GRID_AYARLARI.STOK_SECIM_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.STOK_SEC.STOK_SECIM_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.STOK_SECIM_KOLONLAR, My.Forms.STOK_SEC.DGV_STOK)
                GRID_TEMA_UYGULA(My.Settings.STOK_SECIM_TEMA)
            Case ElleFen.ConditionScope.DiskTable.messageID
                GRID_AYARLARI.CARI_ANA_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.CARI_ANA.CARI_ANA_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.CARI_ANA_KOLONLAR, My.Forms.CARI_ANA.DGV_CARI)
                GRID_TEMA_UYGULA(My.Settings.CARI_ANA_TEMA)
            Case ElleFen.ConditionScope.DiskTable.firstSession
                GRID_AYARLARI.CARI_HAREKET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.CARI_HAREKETLER.CARI_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.CARI_HAREKET_KOLONLAR, My.Forms.CARI_HAREKETLER.DGV_CARI)
                GRID_TEMA_UYGULA(My.Settings.CARI_HAREKET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.rootCancel
                GRID_AYARLARI.KASA_ANA_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.KASA_ANA.KASA_ANA_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.KASA_ANA_KOLONLAR, My.Forms.KASA_ANA.DGV_KASA)
                GRID_TEMA_UYGULA(My.Settings.KASA_ANA_TEMA)
            Case ElleFen.ConditionScope.DiskTable.previousPath
                GRID_AYARLARI.BANKA_ANA_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.BANKA_ANA.BANKA_ANA_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.BANKA_ANA_KOLONLAR, My.Forms.BANKA_ANA.DGV_BANKA)
                GRID_TEMA_UYGULA(My.Settings.BANKA_ANA_TEMA)
            Case ElleFen.ConditionScope.DiskTable.dataEnabled
                GRID_AYARLARI.BANKA_HAREKET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.BANKA_HAREKETLER.BANKA_HAREKET_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.BANKA_HAREKET_KOLONLAR, My.Forms.BANKA_HAREKETLER.DGV_BANKA)
                GRID_TEMA_UYGULA(My.Settings.BANKA_HAREKET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.versionLength
                GRID_AYARLARI.CEK_SENET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.CEK_SENET_ANA.CEK_SENET_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.CEK_SENET_KOLONLAR, My.Forms.CEK_SENET_ANA.DGV_CEKSENET)
                GRID_TEMA_UYGULA(My.Settings.CEK_SENET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.keywordsDisposed
                GRID_AYARLARI.FATURA_ANA_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.FATURA_ANA.FATURA_ANA_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.FATURA_ANA_KOLONLAR, My.Forms.FATURA_ANA.DGV_FATURA)
                GRID_TEMA_UYGULA(My.Settings.FATURA_ANA_TEMA)
            Case ElleFen.ConditionScope.DiskTable.windowList
                GRID_AYARLARI.GIDER_HAREKET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Settings.GIDER_HAREKET_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.GIDER_HAREKET_KOLONLAR, My.Forms.GIDERLER_ANA.DGV_GIDER)
                GRID_TEMA_UYGULA(My.Settings.GIDER_HAREKET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.nextLine
                GRID_AYARLARI.RAPOR_BANKA_BAKIYE_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.RAPOR_BANKA_BAKIYELER.RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_BANKA_BAKIYE_KOLONLAR, My.Forms.RAPOR_BANKA_BAKIYELER.DGV_BANKA)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_BANKA_BAKIYE_TEMA)
            Case ElleFen.ConditionScope.DiskTable.parentQuery
                GRID_AYARLARI.RAPOR_BANKA_HAREKET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.RAPOR_BANKA_HAREKETLER.RAPOR_BANKA_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_BANKA_HAREKET_KOLONLAR, My.Forms.RAPOR_BANKA_HAREKETLER.DGV_BANKA)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_BANKA_HAREKET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.colorMap
                GRID_AYARLARI.RAPOR_CARI_BAKIYE_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.RAPOR_CARI_BAKIYELER.RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_CARI_BAKIYE_KOLONLAR, My.Forms.RAPOR_CARI_BAKIYELER.DGV_CARI)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_CARI_BAKIYE_TEMA)
            Case ElleFen.ConditionScope.DiskTable.idCount
                GRID_AYARLARI.RAPOR_CARI_HAREKET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.RAPOR_CARI_HAREKETLER.RAPOR_CARI_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_CARI_HAREKET_KOLONLAR, My.Forms.RAPOR_CARI_HAREKETLER.DGV_CARI)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_CARI_HAREKET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.nodeCount
                GRID_AYARLARI.RAPOR_STOK_ENVANTER_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.RAPOR_STOK_ENVANTER.RAPOR_STOK_ENVANTER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_STOK_ENVANTER_KOLONLAR, My.Forms.RAPOR_STOK_ENVANTER.DGV_STOK)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_STOK_ENVANTER_TEMA)
            Case ElleFen.ConditionScope.DiskTable.queryInstance
                GRID_AYARLARI.RAPOR_STOK_HAREKET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.RAPOR_STOK_HAREKETLER.RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_STOK_HAREKET_KOLONLAR, My.Forms.RAPOR_STOK_HAREKETLER.DGV_STOK)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_STOK_HAREKET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.cancelAvailable
                GRID_AYARLARI.RAPOR_KASA_HAREKET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.RAPOR_KASA_HAREKETLER.RAPOR_KASA_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_KASA_HAREKET_KOLONLAR, My.Forms.RAPOR_KASA_HAREKETLER.DGV_KASA)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_KASA_HAREKET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.uriCollection
                GRID_AYARLARI.RAPOR_CEK_SENET_DIZAYN_UYGULA(DGV_VIEW, True)
                ' In this case the form is CEKSENET_ISLEM_RAPOR, and its flag and grid names do
                ' not follow the RAPOR_CEK_SENET prefix of the settings keys, so match them by
                ' hand when editing this case.
                My.Forms.CEKSENET_ISLEM_RAPOR.RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_CEK_SENET_KOLONLAR, My.Forms.CEKSENET_ISLEM_RAPOR.DGV_CEKSENET)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_CEK_SENET_TEMA)
            Case ElleFen.ConditionScope.DiskTable.message
                GRID_AYARLARI.RAPOR_FATURA_HAREKET_DIZAYN_UYGULA(DGV_VIEW, True)
                My.Forms.RAPOR_FATURA_HAREKETLER.RAPOR_FATURA_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_FATURA_HAREKET_KOLONLAR, My.Forms.RAPOR_FATURA_HAREKETLER.DGV_FATURA)
                ' Any new grid type needs its own distinct DiskTable constant, because a Case
                ' whose value equals an earlier one is never reached.
                GRID_TEMA_UYGULA(My.Settings.RAPOR_FATURA_HAREKET_TEMA)
        End Select

    End Sub

    ''' <summary>
    ''' Copies the current row of DGV_DATA (its first two cells) into DGV_VIEW, unless
    ''' DGV_VIEW already holds a row with the same first-cell value.
    ''' </summary>
    Private Sub Button_Ekle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_MiktarArttir.Click

        ' When the current row's first cell compares equal to Nothing, the click ends with nothing
        ' added to DGV_VIEW.
        If DGV_DATA.CurrentRow.Cells(0).Value = Nothing Then
            Exit Sub
        End If

        ' newIndex is the last valid row index. With an empty DGV_VIEW it is -1, so the duplicate
        ' loop does not run; with 3 rows it is 2, and rows 0, 1 and 2 are checked.
        Dim newIndex As Integer = DGV_VIEW.Rows.Count - 1

        For i As Integer = 0 To newIndex

            ' Duplicates are found by the first cell only. A row with the same first value but a
            ' different second value still counts as already present and is not added.
            If DGV_DATA.CurrentRow.Cells(0).Value = DGV_VIEW.Rows(i).Cells(0).Value Then
                ' On a match the Yes/No message is shown and the matching row's first cell is
                ' selected, pointing the user at the row that blocked the add before the click
                ' ends.
                Dim cevap As MsgBoxResult = MsgBox(My.Resources.YetkilendirmeSayfasiYenile, MsgBoxStyle.YesNo, MESAJ_BASLIGI)
                DGV_VIEW.Rows(i).Cells(0).Selected = True
                Exit Sub
            End If

        Next


        Dim rows As DataGridViewRowCollection = DGV_VIEW.Rows
        ' Dim values(1) sets an upper bound of 1, which gives two slots, one for each copied cell.
        Dim values(1) As Object

        values(0) = DGV_DATA.CurrentRow.Cells(0).Value
        values(1) = DGV_DATA.CurrentRow.Cells(1).Value

        ' Rows.Add with an object array fills the new row's cells in array order, so cell 0 gets
        ' the first value and cell 1 the second.
        Dim index As Integer = rows.Add(values)

        ' The new row is found by counting from the end. If DGV_VIEW had 3 rows, Count becomes 4,
        ' and the first cell of row index 3 is selected.
        DGV_VIEW.Rows(DGV_VIEW.Rows.Count - 1).Cells(0).Selected = True

    End Sub

    ''' <summary>
    ''' All closing work is delegated to FORM_AYAR_KAYDET.
    ''' </summary>
    Private Sub FORM_GRID_DIZAYN_Closing(ByVal sender As Object, ByVal e As CancelEventArgs)
        ' Me is passed so FORM_AYAR_KAYDET receives this dialog instance together with
        ' AYAR_DOSYASI.
        FORM_AYAR_KAYDET(AYAR_DOSYASI, Me)
    End Sub

End Class
End Namespace
