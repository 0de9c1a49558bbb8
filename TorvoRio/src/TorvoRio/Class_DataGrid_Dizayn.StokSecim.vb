' Reads and writes the column layout of several DataGridView lists in database design tables,
' sending each query through ElleFen.Baglanti.SorguDataSet. Each read method queries a design
' table, runs extra queries on the matching text-info table when the design table has no rows, and
' then re-reads and returns the design table. The create and update methods walk the grid's
' columns from index 1 and skip any column whose name has no design row. For each remaining column
' they insert a text-info row, then refresh STOK_SECIM_DIZAYN_DS or CARI_KARTLAR_DIZAYN_DS by
' calling the matching read method, so those fields reflect the tables after the writes.
Imports System.Data.SqlClient

Namespace TorvoRio
Partial Public Class Class_DataGrid_Dizayn

#Region "STOK HAREKETLERI DIZAYN"

    ''' <summary>
    ''' The returned DataSet comes from the last query only; Yazi_Ds results from the branch are not
    ''' returned or stored.
    ''' </summary>
    Public Function STOK_HAREKETLER_LISTESI_DIZAYN_OKU() As DataSet
        Dim Dizayn_Ds As New DataSet : Dim Yazi_Ds As New DataSet

        Dizayn_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM FATURA_DIZAYN")

        ' The extra lookups run only when FATURA_DIZAYN is empty.
        If Dizayn_Ds.Tables(0).Rows.Count = 0 Then
            Dim SATIR_SAYISI_ITEM As Long = 0
            Dim Kolon_Isimleri As New ArrayList
            Dim Kolon_Basliklari As New ArrayList
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            ' Starts at index 1, so with 32 entries per list it runs for indexes 1 to 31. Each
            ' filter value ends with Satir + 1, so index 5 produces a value ending in 6.
            For Satir As Integer = 1 To (Kolon_Isimleri.Count - 1)

                Yazi_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM FATURA_DIZAYN_YAZI_BILGILERI WHERE DATAGRIDVIEW_ISMI = '" &
                    Kolon_Isimleri(Satir) & "" & Kolon_Basliklari(Satir) & "" & Satir + 1 & "'")

            Next
            Yazi_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM  FATURA_DIZAYN_YAZI_BILGILERI")
        End If

        ' Runs in both branches, so callers always receive FATURA_DIZAYN as it stands after any
        ' branch work.
        Dizayn_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM FATURA_DIZAYN")
        Return Dizayn_Ds
    End Function

#End Region

#Region "STOK SECIM LISTESI DIZAYN"

    ''' <summary>
    ''' The result is stored in the shared STOK_SECIM_DIZAYN_DS field rather than returned. SIFIRLA
    ''' True only re-reads. False first writes a text-info row for each matched column and then
    ''' re-reads.
    ''' </summary>
    Public Sub STOK_SECIM_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        Dim Dizayn_Ds As New DataSet
        If SIFIRLA = True Then
            Dizayn_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM STOK_SECIM_EKRANI_DIZAYN")
            ' Refreshes the shared field from the design table without writing anything.
            STOK_SECIM_DIZAYN_DS = Me.STOK_SECIM_LISTESI_DIZAYN_OKU()
        Else
            Dim Dizayn_Yazi_Ds As New DataSet
            Dizayn_Yazi_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM STOK_SECIM_EKRANI_DIZAYN_YAZI_BILGILERI")
            ' Column 0 is not visited. A grid with zero or one column runs no iterations, for
            ' example 1 To 0, so only the re-read happens.
            For Sutun As Integer = 1 To (DGV.Columns.Count - 1)
                Dizayn_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM STOK_SECIM_EKRANI_DIZAYN " &
                                                   "WHERE DATAGRIDVIEW_ISMI =" & SQLCharRefine(DGV.Columns(Sutun).Name))
                ' A column gets a text-info row only when the design table already holds a row
                ' with its name.
                If Dizayn_Ds.Tables(0).Rows.Count = 0 Then
                    Continue For
                End If
                ' The VALUES list is positional: column name, Sutun + 1, column name again, 1, 0.
                ' Column index 3 is therefore stored with position 4, and the order must match the
                ' target table's column order.
                Dizayn_Yazi_Ds = ElleFen.Baglanti.SorguDataSet("INSERT INTO STOK_SECIM_EKRANI_DIZAYN_YAZI_BILGILERI VALUES" &
                             "(" & SQLCharRefine(DGV.Columns(Sutun).Name) &
                             "," & Sutun + 1 &
                             "," & SQLCharRefine(DGV.Columns(Sutun).Name) &
                             "," & "1" & "," & "0" &
                             ")")
            Next
            ' Refreshes the shared field after all inserts, so callers reading
            ' STOK_SECIM_DIZAYN_DS see the design table re-read after the inserts.
            STOK_SECIM_DIZAYN_DS = Me.STOK_SECIM_LISTESI_DIZAYN_OKU()
        End If
    End Sub

    ''' <summary>
    ''' For each matched column from index 1 onward, inserts the header text, width, position and
    ''' name. It then refreshes STOK_SECIM_DIZAYN_DS the same way the create method does.
    ''' </summary>
    Public Sub STOK_SECIM_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        Dim Dizayn_Ds As New DataSet
        Dim Dizayn_Yazi_Ds As New DataSet
        For Sutun As Integer = 1 To (DGV.Columns.Count - 1)
            Dizayn_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM STOK_SECIM_EKRANI_DIZAYN WHERE DATAGRIDVIEW_ISMI =" & SQLCharRefine(DGV.Columns(Sutun).Name))
            ' Unmatched columns are skipped, exactly as in the create method.
            If Dizayn_Ds.Tables(0).Rows.Count = 0 Then

                Continue For
            End If

            'BAŞLIK DESIGNLARINI YAZ

            Dim Sorgu_Parcalari As String() = {
                    "INSERT INTO STOK_SECIM_EKRANI_DIZAYN_YAZI_BILGILERI VALUES(",
                    DGV.Columns(Sutun).HeaderText,
                    ",",
                    CStr(DGV.Columns(Sutun).Width),
                    ",",
                    CStr(Sutun + 1),
                    ",",
                    SQLCharRefine(DGV.Columns(Sutun).Name),
                    ")"
                    }

            ' String.Concat joins the parts with no added separators. HeaderText and the width go
            ' in as-is, and only the name passes through SQLCharRefine. A column at index 2 that
            ' is 120 pixels wide yields "...,120,3,..." in the statement.
            Dizayn_Yazi_Ds = ElleFen.Baglanti.SorguDataSet(String.Concat(Sorgu_Parcalari))
        Next

        ' Runs once after the loop, so the shared field reflects every insert made above.
        STOK_SECIM_DIZAYN_DS = Me.STOK_SECIM_LISTESI_DIZAYN_OKU()

    End Sub

    ''' <summary>
    ''' Same flow as the FATURA_DIZAYN reader but against the stock-selection tables. Its lists hold
    ''' 30 entries, so the loop covers indexes 1 to 29.
    ''' </summary>
    Public Function STOK_SECIM_LISTESI_DIZAYN_OKU() As DataSet
        Dim Dizayn_Ds As New DataSet : Dim Yazi_Ds As New DataSet

        Dizayn_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM STOK_SECIM_EKRANI_DIZAYN")

        If Dizayn_Ds.Tables(0).Rows.Count = 0 Then
            Dim SATIR_SAYISI_ITEM As Long = 0
            Dim Kolon_Isimleri As New ArrayList
            Dim Kolon_Basliklari As New ArrayList
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Isimleri.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            Kolon_Basliklari.Add("")
            ' Each filter value is built as name, title and Satir + 1; index 1 ends in 2 and the
            ' last index, 29, ends in 30.
            For Satir As Integer = 1 To (Kolon_Isimleri.Count - 1)

                Yazi_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM STOK_SECIM_EKRANI_DIZAYN_YAZI_BILGILERI WHERE DATAGRIDVIEW_ISMI = '" &
                                                  Kolon_Isimleri(Satir) & "" & Kolon_Basliklari(Satir) & "" & Satir + 1 & "'")

            Next
            Yazi_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM  STOK_SECIM_EKRANI_DIZAYN_YAZI_BILGILERI")
        End If

        ' Always re-queried before returning, whether or not the branch ran.
        Dizayn_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM STOK_SECIM_EKRANI_DIZAYN")
        Return Dizayn_Ds
    End Function

#End Region

#Region "CARI KARTLAR LISTESI DIZAYN"

    ''' <summary>
    ''' Mirrors the stock-selection create method against the CARI_KARTLAR_LISTESI tables and stores
    ''' the result in CARI_KARTLAR_DIZAYN_DS. SIFIRLA True only re-reads.
    ''' </summary>
    Public Sub CARI_KARTLAR_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        Dim Dizayn_Ds As New DataSet

        If SIFIRLA = True Then
            Dizayn_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM CARI_KARTLAR_LISTESI_DIZAYN")
            CARI_KARTLAR_DIZAYN_DS = Me.CARI_KARTLAR_LISTESI_DIZAYN_OKU()
        Else
            Dim Dizayn_Yazi_Ds As New DataSet
            Dizayn_Yazi_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM CARI_KARTLAR_LISTESI_DIZAYN_YAZI_BILGILERI")
            ' Column 0 is not visited, and grids with fewer than two columns skip straight to the
            ' re-read.
            For Sutun As Integer = 1 To (DGV.Columns.Count - 1)
                Dizayn_Ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM CARI_KARTLAR_LISTESI_DIZAYN " &
                                                   "WHERE DATAGRIDVIEW_ISMI =" & SQLCharRefine(DGV.Columns(Sutun).Name))

                ' Skips columns whose name is absent from CARI_KARTLAR_LISTESI_DIZAYN.
                If Dizayn_Ds.Tables(0).Rows.Count = 0 Then
                    Continue For
                End If
                ' Same positional layout as the stock version: name, Sutun + 1, name, 1, 0.
                Dizayn_Yazi_Ds = ElleFen.Baglanti.SorguDataSet("INSERT INTO CARI_KARTLAR_LISTESI_DIZAYN_YAZI_BILGILERI VALUES" &
                                                           "(" & SQLCharRefine(DGV.Columns(Sutun).Name) &
                                                           "," & Sutun + 1 &
                                                           "," & SQLCharRefine(DGV.Columns(Sutun).Name) &
                                                           "," & "1" & "," & "0" & ")")
            Next
            ' Calls CARI_KARTLAR_LISTESI_DIZAYN_OKU, whose code is not in this file, and keeps its
            ' DataSet in the shared field.
            CARI_KARTLAR_DIZAYN_DS = Me.CARI_KARTLAR_LISTESI_DIZAYN_OKU()
        End If
    End Sub


#End Region

End Class
End Namespace
