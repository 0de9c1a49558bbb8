' Saves and reloads the column layout of two stock grids in the LISTE_DIZAYN_BILGILERI table, with
' F1 telling the lists apart ('STOK_KALAR_LISTESI_KONTROL' and 'STOK_HAREKETLER_LISTESI_KONTROL').
' Each row keys a grid column name in F3 and holds header text in F4, one-based order in F5, width
' in F6 and a flag in F2. The _OLUSTUR methods either delete a list's rows or copy header and
' order from an editor grid whose rows describe columns. The _GUNCELLE methods copy header, width
' and order from a live grid's columns. Each path ends by reloading the shared STOK_KARTLAR_DIZAYN
' or STOK_HAREKETLER_DIZAYN field through an _OKU reader, so callers see the saved state at once.
Namespace TorvoRio
Partial Public Class Class_DataGrid_Dizayn

    ''' <summary>
    ''' DGV here is an editor grid whose rows each describe one column: cell 2 holds the name
    ''' matched against F3 and cell 3 the header text written to F4. With SIFIRLA true, every row
    ''' for this list is deleted, and the reload then reseeds the 30 defaults.
    ''' </summary>
    Public Sub STOK_KARTLAR_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)

        Dim SQL_DIZAYN_OKU As DataSet = New DataSet
        If SIFIRLA = True Then

            SQL_DIZAYN_OKU = ElleFen.Baglanti.SorguDataSet("Delete From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_KALAR_LISTESI_KONTROL')")
            STOK_KARTLAR_DIZAYN = STOK_KARTLAR_LISTESI_DIZAYN_OKU()

        Else

            Dim SQL_KOLON_OKU As DataSet = New DataSet
            SQL_KOLON_OKU = ElleFen.Baglanti.SorguDataSet("Select * From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_KALAR_LISTESI_KONTROL')")

            ' Stops one row short of the end, so the last grid row is never saved; with 3 rows, a
            ' runs 0 to 1, and with 0 or 1 rows the loop does not run.
            Dim toplam_satir As Integer = DGV.Rows.Count - 2

            For a As Integer = 0 To toplam_satir

                ' Quotes are doubled so the cell text fits inside the SQL string literal, and
                ' Convert.ToString turns a Nothing cell value into an empty string.
                SQL_DIZAYN_OKU = ElleFen.Baglanti.SorguDataSet("Select * From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_KALAR_LISTESI_KONTROL') and (F3 = '" & Replace(Convert.ToString(DGV.Rows(a).Cells(2).Value), "'", "''") & "')")
                ' Names with no stored row are skipped, so the editor can rename or reorder
                ' existing entries but never add new ones.
                If SQL_DIZAYN_OKU.Tables(0).Rows.Count = 0 Then
                    Continue For
                End If

                ' F5 takes a + 1, so the first editor row gets order 1; width in F6 is left
                ' unchanged on this path.
                SQL_KOLON_OKU = ElleFen.Baglanti.SorguDataSet("Update LISTE_DIZAYN_BILGILERI Set F4 = '" & Replace(Convert.ToString(DGV.Rows(a).Cells(3).Value), "'", "''") & "', F5 = '" & a + 1 & "' Where (F1 = 'STOK_KALAR_LISTESI_KONTROL') and (F3 = '" & Replace(Convert.ToString(DGV.Rows(a).Cells(2).Value), "'", "''") & "')")

            Next

            STOK_KARTLAR_DIZAYN = STOK_KARTLAR_LISTESI_DIZAYN_OKU()

        End If

    End Sub
    ''' <summary>
    ''' Reads the layout straight from the grid's columns: each column Name finds its F3 row, and
    ''' HeaderText, Width and the column's index in DGV.Columns plus one are written back.
    ''' </summary>
    Public Sub STOK_KARTLAR_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)

        Dim SQL_DIZAYN_OKU As DataSet = New DataSet
        Dim SQL_KOLON_OKU As DataSet = New DataSet

        Dim toplam_kolon As Integer = DGV.Columns.Count - 1

        For a As Integer = 0 To toplam_kolon
            SQL_DIZAYN_OKU = ElleFen.Baglanti.SorguDataSet("Select * From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_KALAR_LISTESI_KONTROL') and (F3 = '" & DGV.Columns(a).Name & "')")
            ' Columns whose Name has no stored row for this list are left out.
            If SQL_DIZAYN_OKU.Tables(0).Rows.Count = 0 Then
                Continue For
            End If

            ' A column 150 wide at index 0 stores F6 = '150' and F5 = '1'; only the header text
            ' has its quotes doubled.
            SQL_KOLON_OKU = ElleFen.Baglanti.SorguDataSet("Update LISTE_DIZAYN_BILGILERI Set F4 = '" & Replace(DGV.Columns(a).HeaderText, "'", "''") & "', F6 = '" & DGV.Columns(a).Width & "', F5 = '" & a + 1 & "' Where (F1 = 'STOK_KALAR_LISTESI_KONTROL') and (F3 = '" & DGV.Columns(a).Name & "')")

        Next

        STOK_KARTLAR_DIZAYN = STOK_KARTLAR_LISTESI_DIZAYN_OKU()

    End Sub
    ''' <summary>
    ''' Returns all stored rows for the stock-card list, first inserting the default set when none
    ''' exist, so the first read after a reset rebuilds the defaults.
    ''' </summary>
    Public Function STOK_KARTLAR_LISTESI_DIZAYN_OKU() As DataSet

        Dim SQL_DIZAYN_OKU As DataSet = New DataSet
        Dim SQL_KOLON_OKU As DataSet = New DataSet

        SQL_DIZAYN_OKU = ElleFen.Baglanti.SorguDataSet("Select * From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_KALAR_LISTESI_KONTROL')")

        If SQL_DIZAYN_OKU.Tables(0).Rows.Count = 0 Then

            Dim renk As Long = 0
            ' The two lists are parallel: entry a of TUM_KOLONLAR is the F3 name and entry a of
            ' GIZLI_KOLONLAR is its F4 header, 30 each. An addition to one needs a matching
            ' addition at the same index in the other, or the insert loop mispairs headers or
            ' reads past the end.
            Dim TUM_KOLONLAR As ArrayList = New ArrayList
            Dim GIZLI_KOLONLAR As ArrayList = New ArrayList

            TUM_KOLONLAR.Add("KDV")
            TUM_KOLONLAR.Add("SALE_PRICE")
            TUM_KOLONLAR.Add("CSP")
            TUM_KOLONLAR.Add("ACSP")
            TUM_KOLONLAR.Add("PURCHASE_PRICE")
            TUM_KOLONLAR.Add("APP")
            TUM_KOLONLAR.Add("APP2")
            TUM_KOLONLAR.Add("YKDV")
            TUM_KOLONLAR.Add("CNET")
            TUM_KOLONLAR.Add("NET")
            TUM_KOLONLAR.Add("COST")
            TUM_KOLONLAR.Add("UNIT_PRICE")
            TUM_KOLONLAR.Add("GARANTI_SURESI")
            TUM_KOLONLAR.Add("ORDER_POINT")
            TUM_KOLONLAR.Add("MIN_ORDER_SIZE")
            TUM_KOLONLAR.Add("FREIGHT_COST")
            TUM_KOLONLAR.Add("CUSTOM_TAXES_GROUP")
            TUM_KOLONLAR.Add("PAYMENT_DAY")
            TUM_KOLONLAR.Add("FIRST_ORDER_DELAY")
            TUM_KOLONLAR.Add("GRUP_ADI")
            TUM_KOLONLAR.Add("OZEL_GRUP_ADI")
            TUM_KOLONLAR.Add("RECLAIM_SALE_PRICE")
            TUM_KOLONLAR.Add("RECLAIM_PURCHASE_PRICE")
            TUM_KOLONLAR.Add("RECLAIM_COST")
            TUM_KOLONLAR.Add("SAFETY_AMOUNT")
            TUM_KOLONLAR.Add("PRODUCT_NAME_QUANTITY_TEXT_1")
            TUM_KOLONLAR.Add("PRODUCT_NAME_QUANTITY_TEXT_2")
            TUM_KOLONLAR.Add("STOCK_BARCODE_1")
            TUM_KOLONLAR.Add("STOCK_BARCODE_2")
            TUM_KOLONLAR.Add("STOCK_LETTER_1")

            GIZLI_KOLONLAR.Add("KDV")
            GIZLI_KOLONLAR.Add("Satış Fiyatı")
            GIZLI_KOLONLAR.Add("Özel Satış Fiyatı")
            GIZLI_KOLONLAR.Add("Ort. Özel Satış Fiyatı")
            GIZLI_KOLONLAR.Add("Alış Fiyatı")
            GIZLI_KOLONLAR.Add("Ort. Alış Fiyatı")
            GIZLI_KOLONLAR.Add("Ort. Alış Fiyatı 2")
            GIZLI_KOLONLAR.Add("Alış KDV")
            GIZLI_KOLONLAR.Add("Net Maliyet")
            GIZLI_KOLONLAR.Add("Net")
            GIZLI_KOLONLAR.Add("Maliyet")
            GIZLI_KOLONLAR.Add("Birim Fiyat")
            GIZLI_KOLONLAR.Add("Garanti Süresi")
            GIZLI_KOLONLAR.Add("Sipariş Noktası")
            GIZLI_KOLONLAR.Add("Min. Sipariş Miktarı")
            GIZLI_KOLONLAR.Add("Nakliye Maliyeti")
            GIZLI_KOLONLAR.Add("Gümrük Vergi Grubu")
            GIZLI_KOLONLAR.Add("Ödeme Günü")
            GIZLI_KOLONLAR.Add("İlk Sipariş Gecikmesi")
            GIZLI_KOLONLAR.Add("Grup Adı")
            GIZLI_KOLONLAR.Add("Özel Grup Adı")
            GIZLI_KOLONLAR.Add("İade Satış Fiyatı")
            GIZLI_KOLONLAR.Add("İade Alış Fiyatı")
            GIZLI_KOLONLAR.Add("İade Maliyeti")
            GIZLI_KOLONLAR.Add("Emniyet Stoğu")
            GIZLI_KOLONLAR.Add("Miktar Metni 1")
            GIZLI_KOLONLAR.Add("Miktar Metni 2")
            GIZLI_KOLONLAR.Add("Barkod 1")
            GIZLI_KOLONLAR.Add("Barkod 2")
            GIZLI_KOLONLAR.Add("Harf Kodu 1")

            ' Each default gets width 100, flag '1' and order a + 1 in list order, so KDV is 1 and
            ' STOCK_LETTER_1 is 30.
            For a As Integer = 0 To TUM_KOLONLAR.Count - 1
                SQL_KOLON_OKU = ElleFen.Baglanti.SorguDataSet("Insert Into LISTE_DIZAYN_BILGILERI (F1, F3, F4, F6, F5, F2) Values ('STOK_KALAR_LISTESI_KONTROL', '" & TUM_KOLONLAR(a) & "', '" & GIZLI_KOLONLAR(a) & "', '100', '" & a + 1 & "', '1')")
            Next

            SQL_KOLON_OKU = ElleFen.Baglanti.SorguDataSet("Update LISTE_DIZAYN_BILGILERI Set F2 = '1' Where (F1 = 'STOK_KALAR_LISTESI_KONTROL')")

        End If

        ' Queried again after any seeding so the returned DataSet holds the rows just inserted, in
        ' Tables(0).
        SQL_DIZAYN_OKU = ElleFen.Baglanti.SorguDataSet("Select * From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_KALAR_LISTESI_KONTROL')")

        Return SQL_DIZAYN_OKU

    End Function
    ''' <summary>
    ''' Same flow as the stock-card version but keyed by 'STOK_HAREKETLER_LISTESI_KONTROL'; after a
    ''' delete, the layout comes only from what STOK_HAREKETLER_LISTESI_DIZAYN_OKU returns.
    ''' </summary>
    Public Sub STOK_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)

        Dim SQL_DIZAYN_OKU As DataSet = New DataSet
        If SIFIRLA = True Then

            SQL_DIZAYN_OKU = ElleFen.Baglanti.SorguDataSet("Delete From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_HAREKETLER_LISTESI_KONTROL')")
            STOK_HAREKETLER_DIZAYN = STOK_HAREKETLER_LISTESI_DIZAYN_OKU()

        Else

            Dim SQL_KOLON_OKU As DataSet = New DataSet
            SQL_KOLON_OKU = ElleFen.Baglanti.SorguDataSet("Select * From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_HAREKETLER_LISTESI_KONTROL')")

            ' As above, the last grid row is left out and fewer than two rows means no updates.
            Dim toplam_satir As Integer = DGV.Rows.Count - 2

            For a As Integer = 0 To toplam_satir

                ' Cell 2 gives the F3 name to match, with quotes doubled for the SQL literal.
                SQL_DIZAYN_OKU = ElleFen.Baglanti.SorguDataSet("Select * From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_HAREKETLER_LISTESI_KONTROL') and (F3 = '" & Replace(Convert.ToString(DGV.Rows(a).Cells(2).Value), "'", "''") & "')")
                If SQL_DIZAYN_OKU.Tables(0).Rows.Count = 0 Then
                    Continue For
                End If

                ' Writes the cell 3 header text and the one-based row position; F6 is not touched
                ' here.
                SQL_KOLON_OKU = ElleFen.Baglanti.SorguDataSet("Update LISTE_DIZAYN_BILGILERI Set F4 = '" & Replace(Convert.ToString(DGV.Rows(a).Cells(3).Value), "'", "''") & "', F5 = '" & a + 1 & "' Where (F1 = 'STOK_HAREKETLER_LISTESI_KONTROL') and (F3 = '" & Replace(Convert.ToString(DGV.Rows(a).Cells(2).Value), "'", "''") & "')")

            Next

            STOK_HAREKETLER_DIZAYN = STOK_HAREKETLER_LISTESI_DIZAYN_OKU()

        End If

    End Sub
    ''' <summary>
    ''' Mirrors the stock-card update: matches by column Name and stores header, width and index
    ''' plus one.
    ''' </summary>
    Public Sub STOK_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)

        Dim SQL_DIZAYN_OKU As DataSet = New DataSet
        Dim SQL_KOLON_OKU As DataSet = New DataSet

        Dim toplam_kolon As Integer = DGV.Columns.Count - 1

        For a As Integer = 0 To toplam_kolon
            SQL_DIZAYN_OKU = ElleFen.Baglanti.SorguDataSet("Select * From LISTE_DIZAYN_BILGILERI Where (F1 = 'STOK_HAREKETLER_LISTESI_KONTROL') and (F3 = '" & DGV.Columns(a).Name & "')")
            If SQL_DIZAYN_OKU.Tables(0).Rows.Count = 0 Then
                Continue For
            End If

            SQL_KOLON_OKU = ElleFen.Baglanti.SorguDataSet("Update LISTE_DIZAYN_BILGILERI Set F4 = '" & Replace(DGV.Columns(a).HeaderText, "'", "''") & "', F6 = '" & DGV.Columns(a).Width & "', F5 = '" & a + 1 & "' Where (F1 = 'STOK_HAREKETLER_LISTESI_KONTROL') and (F3 = '" & DGV.Columns(a).Name & "')")

        Next

        ' Reloaded after all updates so STOK_HAREKETLER_DIZAYN reflects every column just written.
        STOK_HAREKETLER_DIZAYN = STOK_HAREKETLER_LISTESI_DIZAYN_OKU()

    End Sub

End Class
End Namespace
