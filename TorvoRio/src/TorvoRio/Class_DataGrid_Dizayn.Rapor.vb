Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Class_DataGrid_Dizayn

    ' The layouts that the list screens read back at start-up, and whether a layout call has run.
    Public STOK_KARTLAR_DIZAYN, STOK_HAREKETLER_DIZAYN, STOK_SECIM_DIZAYN_DS, CARI_KARTLAR_DIZAYN_DS As DataSet
    Private EN_ESKI_YOL, DIZAYN_DURUM As Boolean
    Private Const DIZAYN_CALISTI As Boolean = True, HAREKET_DIZAYNI_CALISTI As Boolean = True
    Private parentQuery, colorMap As Class_DataGrid_Dizayn

    ''' <summary>The value of a field of the first row that a layout command read, "" when there is none.</summary>
    Private Function AYARLARI_OKU(ByVal DS As DataSet, ByVal ALAN As String) As String
        If DS Is Nothing OrElse DS.Tables.Count = 0 OrElse DS.Tables(0).Rows.Count = 0 OrElse Not DS.Tables(0).Columns.Contains(ALAN) Then Return ""
        Return Convert.ToString(DS.Tables(0).Rows(0)(ALAN))
    End Function

    ''' <summary>A column's description: its name and its caption.</summary>
    Private Function SUTUN_DIZAYN_BILGISI(ByVal SUTUN As DataGridViewColumn) As String()
        Return New String() {SUTUN.Name, SUTUN.HeaderText}
    End Function

    Private Function DIZAYN_BILGI_PARCASI(ByVal BILGI As String(), ByVal PARCA As Integer) As String
        Return BILGI(PARCA)
    End Function

    ''' <summary>A text written into a layout command, with its quotes doubled.</summary>
    Private Function DIZAYN_DEGERI(ByVal DEGER As String) As String
        Return Replace(DEGER, "'", "''")
    End Function

    Private Function SQLCharRefine(ByVal DEGER As String) As String
        Return "'" & Replace(DEGER, "'", "''") & "'"
    End Function

    Public Function CARI_KARTLAR_LISTESI_DIZAYN_OKU() As DataSet
        Return ElleFen.Baglanti.SorguDataSet("SELECT * FROM CARI_KARTLAR_LISTESI_DIZAYN")
    End Function

    ' The lists whose layout the design window saves through the methods below
    ' keep it in LISTE_DIZAYN_BILGILERI, as the stock lists do: F1 the list, F3 the column, F4 its caption,
    ' F5 its place (from 1), F6 its width.

    ''' <summary>
    ''' Writes the layout chosen in the design window (one row per column: name, caption), or deletes the
    ''' list's layout when SIFIRLA is set; returns the layout read back, which the list screens apply.
    ''' </summary>
    Private Function LISTE_DIZAYNI_OLUSTUR(ByVal LISTE As String, ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean) As DataSet
        LISTE_DIZAYN_KOMUTU("DELETE FROM LISTE_DIZAYN_BILGILERI WHERE F1 = @F1", LISTE)
        If SIFIRLA Then Return LISTE_DIZAYNI_OKU(LISTE)
        For SIRA As Integer = 0 To DGV.Rows.Count - 1
            If DGV.Rows(SIRA).IsNewRow Then Continue For
            LISTE_DIZAYN_KOMUTU("INSERT INTO LISTE_DIZAYN_BILGILERI (F1, F2, F3, F4, F5, F6) VALUES (@F1, '1', @F3, @F4, @F5, '100')", LISTE,
                                Convert.ToString(DGV.Rows(SIRA).Cells(0).Value), Convert.ToString(DGV.Rows(SIRA).Cells(1).Value), CStr(SIRA + 1))
        Next
        Return LISTE_DIZAYNI_OKU(LISTE)
    End Function

    ''' <summary>Keeps the caption, place and width of every column of the list as it is shown now, and returns them.</summary>
    Private Function LISTE_DIZAYNI_GUNCELLE(ByVal LISTE As String, ByVal DGV As DataGridView) As DataSet
        LISTE_DIZAYN_KOMUTU("DELETE FROM LISTE_DIZAYN_BILGILERI WHERE F1 = @F1", LISTE)
        For Each SUTUN As DataGridViewColumn In DGV.Columns
            LISTE_DIZAYN_KOMUTU("INSERT INTO LISTE_DIZAYN_BILGILERI (F1, F2, F3, F4, F5, F6) VALUES (@F1, '1', @F3, @F4, @F5, @F6)", LISTE,
                                SUTUN.Name, SUTUN.HeaderText, CStr(SUTUN.DisplayIndex + 1), CStr(SUTUN.Width))
        Next
        Return LISTE_DIZAYNI_OKU(LISTE)
    End Function

    ''' <summary>The stored layout of a list, in the order of its columns.</summary>
    Friend Function LISTE_DIZAYNI_OKU(ByVal LISTE As String) As DataSet
        Dim DS As New DataSet
        Using ADAPTOR As New FbDataAdapter("SELECT * FROM LISTE_DIZAYN_BILGILERI WHERE F1 = @F1 ORDER BY F5", ElleFen.Baglanti.SqlCon)
            ADAPTOR.SelectCommand.Parameters.AddWithValue("@F1", LISTE)
            ADAPTOR.Fill(DS)
        End Using
        Return DS
    End Function

    Private Sub LISTE_DIZAYN_KOMUTU(ByVal SORGU As String, ByVal F1 As String, Optional ByVal F3 As String = "", Optional ByVal F4 As String = "",
                                    Optional ByVal F5 As String = "", Optional ByVal F6 As String = "")
        Using KOMUT As New FbCommand(SORGU, ElleFen.Baglanti.SqlCon)
            For Each P As String() In {New String() {"@F1", F1}, New String() {"@F3", F3}, New String() {"@F4", F4}, New String() {"@F5", F5}, New String() {"@F6", F6}}
                If SORGU.Contains(P(0)) Then KOMUT.Parameters.AddWithValue(P(0), P(1))
            Next
            If ElleFen.Baglanti.SqlCon.State <> ConnectionState.Open Then ElleFen.Baglanti.SqlCon.Open()
            KOMUT.ExecuteNonQuery()
            ElleFen.Baglanti.SqlCon.Close()
        End Using
    End Sub

    Public Sub CARI_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        ElleFen.ConditionScope.firstSession = LISTE_DIZAYNI_OLUSTUR("CARI_HAREKETLER_LISTESI", DGV, SIFIRLA)
    End Sub

    Public Sub KASA_KARTLAR_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        LISTE_DIZAYNI_OLUSTUR("KASA_KARTLAR_LISTESI", DGV, SIFIRLA)
    End Sub

    Public Sub CEK_SENET_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        ElleFen.ConditionScope.versionLength = LISTE_DIZAYNI_OLUSTUR("CEK_SENET_LISTESI", DGV, SIFIRLA)
    End Sub

    Public Sub FATURA_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        LISTE_DIZAYNI_OLUSTUR("FATURA_LISTESI", DGV, SIFIRLA)
    End Sub

    Public Sub RAPOR_CARI_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        ElleFen.ConditionScope.idCount = LISTE_DIZAYNI_OLUSTUR("RAPOR_CARI_HAREKETLER_LISTESI", DGV, SIFIRLA)
    End Sub

    Public Sub RAPOR_CARI_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        ElleFen.ConditionScope.idCount = LISTE_DIZAYNI_GUNCELLE("RAPOR_CARI_HAREKETLER_LISTESI", DGV)
    End Sub

    Public Sub RAPOR_STOK_ENVANTER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        ElleFen.ConditionScope.uriCollection = LISTE_DIZAYNI_OLUSTUR("RAPOR_STOK_ENVANTER_LISTESI", DGV, SIFIRLA)
    End Sub

    Public Sub RAPOR_STOK_ENVANTER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        ElleFen.ConditionScope.uriCollection = LISTE_DIZAYNI_GUNCELLE("RAPOR_STOK_ENVANTER_LISTESI", DGV)
    End Sub

    Public Sub RAPOR_STOK_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        ElleFen.ConditionScope.message = LISTE_DIZAYNI_OLUSTUR("RAPOR_STOK_HAREKETLER_LISTESI", DGV, SIFIRLA)
    End Sub

    Public Sub RAPOR_STOK_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        ElleFen.ConditionScope.message = LISTE_DIZAYNI_GUNCELLE("RAPOR_STOK_HAREKETLER_LISTESI", DGV)
    End Sub

    Public Sub RAPOR_KASA_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        ElleFen.ConditionScope.cancelAvailable = LISTE_DIZAYNI_OLUSTUR("RAPOR_KASA_HAREKETLER_LISTESI", DGV, SIFIRLA)
    End Sub

    Public Sub RAPOR_KASA_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        ElleFen.ConditionScope.cancelAvailable = LISTE_DIZAYNI_GUNCELLE("RAPOR_KASA_HAREKETLER_LISTESI", DGV)
    End Sub

    Public Sub RAPOR_CEK_SENET_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        ElleFen.ConditionScope.nodeCount = LISTE_DIZAYNI_OLUSTUR("RAPOR_CEK_SENET_LISTESI", DGV, SIFIRLA)
    End Sub

    Public Sub RAPOR_CEK_SENET_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        ElleFen.ConditionScope.nodeCount = LISTE_DIZAYNI_GUNCELLE("RAPOR_CEK_SENET_LISTESI", DGV)
    End Sub

    Public Sub RAPOR_FATURA_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        ElleFen.ConditionScope.queryInstance = LISTE_DIZAYNI_OLUSTUR("RAPOR_FATURA_HAREKETLER_LISTESI", DGV, SIFIRLA)
    End Sub

End Class
End Namespace
