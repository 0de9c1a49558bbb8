' Keeps one DataSet per TabloTipi member plus a SeciliTablo selector, and GridDuzenle builds a
' grid's columns from a column-definition table.
Namespace ElleFen
Module TabloVerileri
    Public Enum TabloTipi
        STOK = 0
        KYS = 1
        SEVK = 2
        SERI = 3
        SEVK_SATIR = 4
        BARKOD = 5
        DOVIZ = 6
        KULLANICI = 7
        SEMA = 8
        CEK = 9
        MALNITELIGI = 10
        RECETE = 11
        TAKIP = 12
        GRUP = 13
        BANKA = 14
        SATIS_PERSONEL = 15
        CARI = 16
        FATURA = 17
        IRSALIYE = 18
        SIPARIS = 19
        DEPO = 20
    End Enum

    Public SeciliTablo As TabloTipi
    Public StockTable As New DataSet
    Public KysTable As New DataSet
    Public ShipTable As New DataSet
    Public SerTable As New DataSet
    Public ShipLnTable As New DataSet
    Public BarcodeTable As New DataSet
    Public CurrencyTable As New DataSet
    Public KullaniciTable As New DataSet
    Public SemaTable As New DataSet
    Public CheckTable As New DataSet
    Public MalniteliTable As New DataSet
    Public BomTable As New DataSet
    Public TrackTable As New DataSet
    Public GrupTable As New DataSet
    Public BankTable As New DataSet
    Public SPTable As New DataSet
    Public CariTable As New DataSet
    Public FaturaTable As New DataSet
    Public IrsaliyeTable As New DataSet
    Public SiparisTable As New DataSet
    Public DepoTable As New DataSet

    ''' <summary>
    ''' Each row of table 0 becomes one column, in row order, named by KOLON_ADI, headed by
    ''' KOLON_BASLIGI and sized by KOLON_GENISLIGI; the DataSet needs at least one table.
    ''' </summary>
    Public Sub GridDuzenle(ByVal GrdHareket As DataGridView, ByVal StrGrdSatir As DataSet)
        GrdHareket.Columns.Clear()
        For i As Integer = 0 To StrGrdSatir.Tables(0).Rows.Count - 1
            ' CStr on a DBNull field throws, so all three fields must hold values.
            GrdHareket.Columns.Add(CStr(StrGrdSatir.Tables(0).Rows(i)("KOLON_ADI")), CStr(StrGrdSatir.Tables(0).Rows(i)("KOLON_BASLIGI")))
            Console.WriteLine(CStr(StrGrdSatir.Tables(0).Rows(i)("KOLON_ADI")) & " - " & CStr(StrGrdSatir.Tables(0).Rows(i)("KOLON_BASLIGI")))
            ' The width passes through CStr, CLng and CInt, so a text value such as "120" yields
            ' 120.
            GrdHareket.Columns(i).Width = CInt(CLng(CStr(StrGrdSatir.Tables(0).Rows(i)("KOLON_GENISLIGI"))))
            ' Only the 21st column, index 20, is made read-only; with 20 rows or fewer, no column
            ' is.
            If i = 20 Then GrdHareket.Columns(i).ReadOnly = True
        Next
    End Sub
End Module
End Namespace
