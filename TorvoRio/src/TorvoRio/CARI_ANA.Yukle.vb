' Fills the form's account grid from the first table of a query result, writing each cell through
' one helper that also gets a per-column constant, and handles loading, closing and the F10 key.
' On load, permissions and totals are set up, the sort is set to ascending account code, the
' search is cleared and the grid is reloaded from the DS field. On closing, the search, selection
' and sort state held in dpi is reset and the search is cleared again.
Imports ElleFen
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class CARI_ANA
    Inherits System.Windows.Forms.Form

    Dim GUNCELLE As Class1
    Dim DS As DataSet

    ''' <summary>
    ''' These counters are reset to zero on every load; only the record count is given a value
    ''' afterwards.
    ''' </summary>
    Dim ARA_CARI_BAS As Decimal
    Dim ARA_CARI_BIT As Decimal
    Dim ARA_CARI_KAYIT_ADEDI As Decimal

    ''' <summary>
    ''' Keeps the data set in the form's field so the load handler can pass it back in, then
    ''' rebuilds the grid row by row, e.g. 3 data rows give 3 grid rows of 8 cells and a record
    ''' count of 3.
    ''' </summary>
    Sub CARI_SORGU_LISTESI_YUKLE(ByVal DS As DataSet)
        Me.DS = DS
        DGV_CARI.Rows.Clear()

        ARA_CARI_BAS = 0
        ARA_CARI_BIT = 0
        ARA_CARI_KAYIT_ADEDI = 0

        ' An empty result calls CARI_YETKI_0 and leaves the grid empty and the count at zero.
        If DS.Tables(0).Rows.Count = 0 Then
            CARI_YETKI_0()
            DGV_CARI.Rows.Clear()
            Exit Sub

        End If

        For SAY2 As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ' The grid was cleared first, so the new grid row's index equals SAY2, the index
            ' handed to the helper.
            DGV_CARI.Rows.Add(1)

            ' Columns are found by name, so the grid's column order does not matter, but each
            ' named column must exist.
            Dim columnIndex As Integer = DGV_CARI.Columns("C_ID").Index
            Dim CELLTEXT As String = DS.Tables(0).Rows(SAY2).Item("C_ID").ToString
            Call CARI_LISTESI_SATIR_DATAGRIDVIEW_HUCRE_YAZDIR(SAY2, columnIndex, CELLTEXT, SIFRE_KURMAY)

            columnIndex = DGV_CARI.Columns("C_KODU").Index
            CELLTEXT = DS.Tables(0).Rows(SAY2).Item("C_KODU").ToString
            Call CARI_LISTESI_SATIR_DATAGRIDVIEW_HUCRE_YAZDIR(SAY2, columnIndex, CELLTEXT, SIFRE_METIN)

            columnIndex = DGV_CARI.Columns("C_UNVANI").Index
            CELLTEXT = DS.Tables(0).Rows(SAY2).Item("C_UNVANI").ToString
            Call CARI_LISTESI_SATIR_DATAGRIDVIEW_HUCRE_YAZDIR(SAY2, columnIndex, CELLTEXT, SIFRE_METIN)

            columnIndex = DGV_CARI.Columns("C_YETKILI").Index
            CELLTEXT = DS.Tables(0).Rows(SAY2).Item("C_YETKILI").ToString
            Call CARI_LISTESI_SATIR_DATAGRIDVIEW_HUCRE_YAZDIR(SAY2, columnIndex, CELLTEXT, SIFRE_METIN)

            columnIndex = DGV_CARI.Columns("C_GRUP").Index
            CELLTEXT = DS.Tables(0).Rows(SAY2).Item("C_GRUP").ToString
            Call CARI_LISTESI_SATIR_DATAGRIDVIEW_HUCRE_YAZDIR(SAY2, columnIndex, CELLTEXT, SIFRE_METIN)

            columnIndex = DGV_CARI.Columns("C_TELEFON").Index
            CELLTEXT = DS.Tables(0).Rows(SAY2).Item("C_TELEFON").ToString
            Call CARI_LISTESI_SATIR_DATAGRIDVIEW_HUCRE_YAZDIR(SAY2, columnIndex, CELLTEXT, SIFRE_TELEFON)

            columnIndex = DGV_CARI.Columns("C_EPOSTA").Index
            CELLTEXT = DS.Tables(0).Rows(SAY2).Item("C_EPOSTA").ToString
            Call CARI_LISTESI_SATIR_DATAGRIDVIEW_HUCRE_YAZDIR(SAY2, columnIndex, CELLTEXT, SIFRE_EPOSTA)

            columnIndex = DGV_CARI.Columns("C_BAKIYEDURUM").Index
            CELLTEXT = DS.Tables(0).Rows(SAY2).Item("C_BAKIYEDURUM").ToString
            Call CARI_LISTESI_SATIR_DATAGRIDVIEW_HUCRE_YAZDIR(SAY2, columnIndex, CELLTEXT, SIFRE_METIN)
        Next
        ' Set only after every row has been written.
        ARA_CARI_KAYIT_ADEDI = DS.Tables(0).Rows.Count
    End Sub

    Private Sub CARI_BASE_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.F10
                DUZENLE()
        End Select
    End Sub

    Private Sub CARI_ANA_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Call CARI_EKSTRA_INFO(Me, DGV_CARI)
        dpi.CARI_KARTLAR_LISTESI_ARAMA___DEGER.Clear()
        dpi.CARI_SECILEN_CARI_ID = 0
        dpi.CARI_KARTLAR_LISTESI_ARAMA___SORGU.Clear()
        dpi.CARI_KARTLAR_LISTESI_SIRALAMA = ""

        Call ARAMA_TEMIZLE(sender, e)
    End Sub

    Private Sub CARI_ANA_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Call YETKI_YUKLE(Me, True)
        ' The update permission is used once: after the panel is enabled the flag is cleared.
        If CARI_ANA_GUNCELLE_IZIN = True Then
            YETKI_PANEL_ENABLE(Panel1, True)
            CARI_ANA_GUNCELLE_IZIN = False
        End If

        Call TOPLAM_CARI_MEBLAG(Me)
        Call CARI_LISTESI_KONTROL_DURUM(DGV_CARI)

        ' The sort must be set before ARAMA_TEMIZLE and the reload so the list uses it.
        dpb.CARI___CARI_KARTI_SECILEN_SIRALAMA = Class_Query.CARI_KARTI_SIRALAMA.CARI_HESAP_KODU_KODU_ARTAN_LISTE
        Call ARAMA_TEMIZLE(sender, e)
        Call CARI_SORGU_LISTESI_YUKLE(DS)

    End Sub
End Class
End Namespace
