Imports System.ComponentModel
Imports ElleFen

Namespace TorvoRio
Partial Public Class FORM_GRID_DIZAYN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every case follows the same order: apply the stored layout to DataGridView1, raise that
    ''' type's update flag, then load its saved columns and theme. A new grid type needs all four
    ''' steps, and each one must use that type's own settings keys.
    ''' </summary>
    Private Sub FORM_GRID_DIZAYN_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        ' A GRID_TURU value with no case here applies nothing, and the grid keeps its designer
        ' settings.
        Select Case GRID_TURU
            Case GRID_TURLERI.FATURA
                GRID_AYARLARI.FATURA_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.GRID_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.FATURA_KOLONLAR, FATURA_GRID)
                GRID_TEMA_UYGULA(My.Settings.FATURA_TEMA)
            Case GRID_TURLERI.STOK_HAREKET
                GRID_AYARLARI.STOK_HAREKET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.STOK_HAREKET_GRID_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.STOK_HAREKET_KOLONLAR, STOK_HAREKET_GRID)
                GRID_TEMA_UYGULA(My.Settings.STOK_HAREKET_TEMA)
            Case GRID_TURLERI.STOK_SECIM
                GRID_AYARLARI.STOK_SECIM_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.STOK_SECIM_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.STOK_SECIM_KOLONLAR, STOK_SECIM_GRID)
                GRID_TEMA_UYGULA(My.Settings.STOK_SECIM_TEMA)
            Case GRID_TURLERI.CARI_ANA
                GRID_AYARLARI.CARI_ANA_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.CARI_ANA_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.CARI_ANA_KOLONLAR, CARI_ANA_GRID)
                GRID_TEMA_UYGULA(My.Settings.CARI_ANA_TEMA)
            Case GRID_TURLERI.CARI_HAREKET
                GRID_AYARLARI.CARI_HAREKET_DIZAYN_UYGULA(DataGridView1, True)
                ' The flag names do not always match the enum member (CARI_HAREKETLER,
                ' BANKA_BAKIYELER, CEK_SENET_ISLEM), so copy the existing key name exactly rather
                ' than building it from the case name.
                My.Settings.CARI_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.CARI_HAREKET_KOLONLAR, CARI_HAREKET_GRID)
                GRID_TEMA_UYGULA(My.Settings.CARI_HAREKET_TEMA)
            Case GRID_TURLERI.KASA_ANA
                GRID_AYARLARI.KASA_ANA_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.KASA_ANA_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.KASA_ANA_KOLONLAR, KASA_ANA_GRID)
                GRID_TEMA_UYGULA(My.Settings.KASA_ANA_TEMA)
            Case GRID_TURLERI.BANKA_ANA
                GRID_AYARLARI.BANKA_ANA_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.BANKA_ANA_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.BANKA_ANA_KOLONLAR, BANKA_ANA_GRID)
                GRID_TEMA_UYGULA(My.Settings.BANKA_ANA_TEMA)
            Case GRID_TURLERI.BANKA_HAREKET
                GRID_AYARLARI.BANKA_HAREKET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.BANKA_HAREKET_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.BANKA_HAREKET_KOLONLAR, BANKA_HAREKET_GRID)
                GRID_TEMA_UYGULA(My.Settings.BANKA_HAREKET_TEMA)
            Case GRID_TURLERI.CEK_SENET
                GRID_AYARLARI.CEK_SENET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.CEK_SENET_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.CEK_SENET_KOLONLAR, CEK_SENET_GRID)
                GRID_TEMA_UYGULA(My.Settings.CEK_SENET_TEMA)
            Case GRID_TURLERI.FATURA_ANA
                GRID_AYARLARI.FATURA_ANA_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.FATURA_ANA_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.FATURA_ANA_KOLONLAR, FATURA_ANA_GRID)
                GRID_TEMA_UYGULA(My.Settings.FATURA_ANA_TEMA)
            Case GRID_TURLERI.GIDER_HAREKET
                GRID_AYARLARI.GIDER_HAREKET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.GIDER_HAREKET_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.GIDER_HAREKET_KOLONLAR, GIDER_HAREKET_GRID)
                GRID_TEMA_UYGULA(My.Settings.GIDER_HAREKET_TEMA)
            Case GRID_TURLERI.RAPOR_BANKA_BAKIYE
                GRID_AYARLARI.RAPOR_BANKA_BAKIYE_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_BANKA_BAKIYE_KOLONLAR, RAPOR_BANKA_BAKIYE_GRID)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_BANKA_BAKIYE_TEMA)
            Case GRID_TURLERI.RAPOR_BANKA_HAREKET
                GRID_AYARLARI.RAPOR_BANKA_HAREKET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.RAPOR_BANKA_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_BANKA_HAREKET_KOLONLAR, RAPOR_BANKA_HAREKET_GRID)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_BANKA_HAREKET_TEMA)
            Case GRID_TURLERI.RAPOR_CARI_BAKIYE
                GRID_AYARLARI.RAPOR_CARI_BAKIYE_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_CARI_BAKIYE_KOLONLAR, RAPOR_CARI_BAKIYE_GRID)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_CARI_BAKIYE_TEMA)
            Case GRID_TURLERI.RAPOR_CARI_HAREKET
                GRID_AYARLARI.RAPOR_CARI_HAREKET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.RAPOR_CARI_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_CARI_HAREKET_KOLONLAR, RAPOR_CARI_HAREKET_GRID)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_CARI_HAREKET_TEMA)
            Case GRID_TURLERI.RAPOR_STOK_ENVANTER
                GRID_AYARLARI.RAPOR_STOK_ENVANTER_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.RAPOR_STOK_ENVANTER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_STOK_ENVANTER_KOLONLAR, RAPOR_STOK_ENVANTER_GRID)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_STOK_ENVANTER_TEMA)
            Case GRID_TURLERI.RAPOR_STOK_HAREKET
                GRID_AYARLARI.RAPOR_STOK_HAREKET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_STOK_HAREKET_KOLONLAR, RAPOR_STOK_HAREKET_GRID)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_STOK_HAREKET_TEMA)
            Case GRID_TURLERI.RAPOR_KASA_HAREKET
                GRID_AYARLARI.RAPOR_KASA_HAREKET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.RAPOR_KASA_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_KASA_HAREKET_KOLONLAR, RAPOR_KASA_HAREKET_GRID)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_KASA_HAREKET_TEMA)
            Case GRID_TURLERI.RAPOR_CEK_SENET
                GRID_AYARLARI.RAPOR_CEK_SENET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_CEK_SENET_KOLONLAR, RAPOR_CEK_SENET_GRID)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_CEK_SENET_TEMA)
            Case GRID_TURLERI.RAPOR_FATURA_HAREKET
                GRID_AYARLARI.RAPOR_FATURA_HAREKET_DIZAYN_UYGULA(DataGridView1, True)
                My.Settings.RAPOR_FATURA_HAREKETLER_GUNCELLE_IZIN = True
                GRID_KOLON_AYARI(My.Settings.RAPOR_FATURA_HAREKET_KOLONLAR, RAPOR_FATURA_HAREKET_GRID)
                GRID_TEMA_UYGULA(My.Settings.RAPOR_FATURA_HAREKET_TEMA)
        End Select

    End Sub

    ''' <summary>
    ''' Copies the current row of DataGridView2 (its first two cells) into DataGridView1, unless
    ''' DataGridView1 already holds a row with the same first-cell value.
    ''' </summary>
    Private Sub Button_Ekle_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' A selected row with an empty first cell adds nothing.
        If DataGridView2.CurrentRow.Cells(0).Value = Nothing Then
            Exit Sub
        End If

        ' This is the last row index, not a count: with 3 rows it is 2, so the loop checks rows 0
        ' to 2. On an empty grid it is -1, and the loop does not run.
        Dim newIndex As Integer = DataGridView1.Rows.Count - 1

        For i As Integer = 0 To newIndex

            ' The first cell is the only duplicate key. On a match, the existing row is selected
            ' instead and nothing is added.
            If DataGridView2.CurrentRow.Cells(0).Value = DataGridView1.Rows(i).Cells(0).Value Then
                Dim cevap As MsgBoxResult = MsgBox(My.Resources.YetkilendirmeSayfasiYenile, MsgBoxStyle.YesNo, PROGRAM_BASLIGI)
                DataGridView1.Rows(i).Cells(0).Selected = True
                Exit Sub
            End If

        Next


        Dim rows As DataGridViewRowCollection = DataGridView1.Rows
        ' A VB array bound is the upper index, so this holds two elements (0 and 1), one for each
        ' copied cell.
        Dim values(1) As Object

        values(0) = DataGridView2.CurrentRow.Cells(0).Value
        values(1) = DataGridView2.CurrentRow.Cells(1).Value

        ' The returned index is not used afterwards, and the next line selects the new row by
        ' position instead.
        Dim index As Integer = rows.Add(values)

        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True

    End Sub

    ''' <summary>
    ''' All closing work is delegated to FORM_KAPANIS_AYARLA.
    ''' </summary>
    Private Sub FORM_GRID_DIZAYN_Closing(ByVal sender As Object, ByVal e As CancelEventArgs)
        FORM_KAPANIS_AYARLA(Me, True)
    End Sub

End Class
End Namespace
