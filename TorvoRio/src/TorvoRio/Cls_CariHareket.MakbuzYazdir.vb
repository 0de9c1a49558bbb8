' Gathers the data for a receipt about one CARI_HAREKETLERI row and passes it to
' SelectionLoader._RaporKodSelect for output. MAKBUZ_YAZDIR first settles which movement ID to
' query, then branches on the movement type. Each branch builds an ordered list of query results:
' the movement joined to its account, then cash-box, header, line-item or bank rows depending on
' the type. It also builds a second list holding the account's debit and credit totals. All state
' is local to the one call, and every query repeats the same MAKBUZ_ID, so nothing carries over
' between calls.
Imports System.Data.SqlClient
Imports FirebirdSql.Data.FirebirdClient
Imports FastReport
Imports FastReport.Data
Imports FastReport.Export.Pdf
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_CariHareket


    ''' <summary>
    ''' Returns nothing. Its output is the _RaporKodSelect call at the end of whichever Case matches
    ''' CariHareketTip. Every SQL text below gets MAKBUZ_ID concatenated in as decimal digits,
    ''' because the ID is an Int64.
    ''' </summary>
    Public Sub MAKBUZ_YAZDIR(ByVal CARIHAREKET_ID As Int64, ByVal CariHareketTip As Cari_Hareket_Tipi)

        ' Every query below filters on MAKBUZ_ID, which starts as the CARIHAREKET_ID argument.
        ' MAKBUZ_ID keeps this start value unless the setting read below is non-zero and the
        ' registry value matches one of the two branches. With that setting at zero, the argument
        ' is what is printed.
        Dim MAKBUZ_ID As Int64 = CARIHAREKET_ID
        ' ds first holds the receipt-format rows, which the ID choice below reads. Each Case then
        ' replaces it with the movement row filtered by both ID and type.
        Dim ds As New DataSet

        ' The ID override is only considered when the setting _NormalDr returns for "5000069"
        ' parses to a non-zero Int64. Comparing against _Int64Parse("0") keeps both sides parsed
        ' the same way.
        If Not Program.g_Const._Int64Parse(Program.g_Const._NormalDr("5000069")._ToString) = Program.g_Const._Int64Parse("0") Then
            ' PRINT_ID comes from the "5000070" setting. Each Case issues this same format query
            ' again when it calls _RaporKodSelect, rather than reusing this ds.
            ds = Class_Fonksiyonlar._SQL_Execute_DataSet("USP_GET_RECEIPT_FORMAT_PRINT1", "SELECT * FROM FORMATLAR_RECEIPT_FORMAT_PRINT1 WHERE PRINT_ID = " & Program.g_Const._NormalDr("5000070")._ToInteger32)

            ' The registry value is read with REGISTRY_NOT_ID_DEFAULT as its third argument and is
            ' parsed as Int32. The ElseIf reads it a second time instead of reusing this result.
            If Program.g_Const._Integer32Parse(Program._Readregistry("ADITIONAL_METHODS_CARI_HAREKET", "CARI_HEREKET_ID", REGISTRY_NOT_ID_DEFAULT)) = REGISTRY_NOT_ID_DEFAULT Then
                ' The same constant serves here as the table index and the row index into the
                ' format DataSet. If the format query returned no row at that position, the
                ' indexer throws before any Case runs.
                MAKBUZ_ID = ds.Tables(REGISTRY_NOT_ID_DEFAULT).Rows(REGISTRY_NOT_ID_DEFAULT).Item("CARIHAREKET_ID")
            ElseIf Program.g_Const._Integer32Parse(Program._Readregistry("ADITIONAL_METHODS_CARI_HAREKET", "CARI_HEREKET_ID", REGISTRY_NOT_ID_DEFAULT)) = REGISTRY_NOT_ID_ONE Then
                ' This assignment leaves MAKBUZ_ID at the value it was initialised with. Any
                ' registry value other than the two compared constants also leaves it unchanged.
                MAKBUZ_ID = CARIHAREKET_ID
            End If

        End If

        ' Six movement types are handled. For any other CariHareketTip value no query runs and
        ' nothing reaches _RaporKodSelect.
        Select Case CariHareketTip

            ' Debit entry: the receipt data covers the account, its BORCDEKLE line items and
            ' header, and the payment banks tied to them.
            Case Cari_Hareket_Tipi.Borc_Ekle

                ds = New DataSet
                ' The row must match both the ID and the Borc_Ekle type code, so an ID whose
                ' stored type differs gives an empty table here.
                ds = SQL_Execute_DataSet("USP_PRC_CARIHAREKETLER_SELECT_BY_BORCDEKLE", "SELECT * FROM CARI_HAREKETLERI " _
                                                            & " WHERE " & " CARIHAREKET_ID = " & MAKBUZ_ID & " AND " _
                                                                       & " CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Borc_Ekle))

                ' Entries are added in a fixed order: account join first, then line items, header
                ' and banks. The order in which _FragmentQuery is called sets the order the report
                ' call receives.
                Dim sql_cumle_borc As New List(Of String)
                ' The INNER JOIN drops the movement if its CARIHAREKET_CARI_ID has no matching
                ' CARI_HESAPLAR row. In that case this first entry's result holds no rows.
                sql_cumle_borc._FragmentQuery(SQL_Execute_DataSet("", "SELECT CH.*,CA.* FROM CARI_HAREKETLERI CH  " _
                                                                              & " INNER JOIN CARI_HESAPLAR CA ON  CH.CARIHAREKET_CARI_ID = CA.CARI_ID  WHERE CARIHAREKET_ID = " & MAKBUZ_ID))

                sql_cumle_borc._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM BORCDEKLE_URUNLER " _
                                                                              & " WHERE BORCDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID))

                ' The = comparison expects the subquery to give exactly one BORCDEKLE_ID for this
                ' movement. With no line item it gives NULL, and the header result is empty.
                sql_cumle_borc._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM BORCDEKLE " _
                                                                               & " WHERE BORCDEKLE_ID = (SELECT BORCDEKLE_URUNLER.BORCDEKLE_ID FROM BORCDEKLE_URUNLER " _
                                                                                                      & " WHERE BORCDEKLE_URUNLER.BORCDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID & ")"))
                ' Walks line items to their header, then BORCDEKLE_SUBEVADE_ID to
                ' BankaSubeVade.SubeVade_Id, then BANKA_ID to SIRKET_ODEME_BANKALARI. DISTINCT
                ' with IN lets several items share one bank without duplicating it.
                sql_cumle_borc._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM SIRKET_ODEME_BANKALARI WHERE SIRKET_ODEME_BANKALARI_ID IN " _
                                                                              & "(SELECT distinct BASV.BANKA_ID FROM BankaSubeVade BASV " _
                                                                             & " INNER JOIN BORCDEKLE BD  ON BASV.SubeVade_Id = BD.BORCDEKLE_SUBEVADE_ID" _
                                                                             & " INNER JOIN BORCDEKLE_URUNLER BU  ON BD.BORCDEKLE_ID = BU.BORCDEKLE_ID " _
                                                                                   & " WHERE BU.BORCDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' Holds two entries in a fixed order in every Case: the account's total Borc_Ekle
                ' amount first, then its total Alacak_Ekle amount.
                Dim FORMUL_SONUC As New List(Of String)
                ' The inner subquery finds the account of MAKBUZ_ID, and the outer query sums
                ' every Borc_Ekle movement of that account, not just this one. Example: debit
                ' movements of 100 and 250 give a SONUC built from 350 by FORMAT(...,2).
                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", "SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                         & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Borc_Ekle) _
                                                                                 & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' Same account lookup as above, but summing Alacak_Ekle movements. With no such
                ' movements, SUM yields NULL rather than zero.
                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", " SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                        & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Alacak_Ekle) _
                                                                 & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' Receives the format rows, the ordered data list, the debit formula code, the two
                ' totals, then the printer, copy count and print preference from
                ' SelectionLoader.dog. The three vbNullString slots are passed empty, followed by
                ' the CARIHAREKET module code and the BORC_EKLE type code.
                SelectionLoader._RaporKodSelect(Nothing, vbNullString, SQL_Execute_DataSet("USP_GET_RECEIPT_FORMAT_PRINT1", "SELECT * FROM FORMATLAR_RECEIPT_FORMAT_PRINT1 WHERE PRINT_ID = " & _NormalDr("5000070")._ToInteger32) _
                                                , sql_cumle_borc, _Integer32Parse(SelectionLoader.MakbuzKod.CARI_BORC_VERIYORUM_FORMUL), FORMUL_SONUC, SelectionLoader.dog.MAKBUZ_YAZICI _
                                                        , SelectionLoader.dog.MAKBUZ_KOPYASAYISI, vbNullString, vbNullString, vbNullString, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, _Integer32Parse(ModulTypesMakbuzKod.CARIHAREKET), SelectionLoader.MakbuzKodTip.BORC_EKLE)

            ' Credit entry: mirrors the debit Case, swapping every BORCDEKLE table and column for
            ' its ALACAKDEKLE counterpart.
            Case Cari_Hareket_Tipi.Alacak_Ekle

                ds = New DataSet
                ' The row must match both MAKBUZ_ID and the Alacak_Ekle type code.
                ds = SQL_Execute_DataSet("USP_PRC_CARIHAREKETLER_SELECT_BY_ALACAKDEKLE", "SELECT * FROM CARI_HAREKETLERI " _
                                                            & " WHERE " & " CARIHAREKET_ID = " & MAKBUZ_ID & " AND " _
                                                                       & " CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Alacak_Ekle))

                ' Entries follow the same order as the debit list: account join, line items,
                ' header, then banks.
                Dim sql_cumle_alacak As New List(Of String)
                sql_cumle_alacak._FragmentQuery(SQL_Execute_DataSet("", "SELECT CH.*,CA.* FROM CARI_HAREKETLERI CH  " _
                                                                              & " INNER JOIN CARI_HESAPLAR CA ON  CH.CARIHAREKET_CARI_ID = CA.CARI_ID  WHERE CARIHAREKET_ID = " & MAKBUZ_ID))

                sql_cumle_alacak._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM ALACAKDEKLE_URUNLER " _
                                                                              & " WHERE ALACAKDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID))

                ' As with the debit header, the = subquery expects a single ALACAKDEKLE_ID for
                ' this movement.
                sql_cumle_alacak._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM ALACAKDEKLE " _
                                                                               & " WHERE ALACAKDEKLE_ID = (SELECT ALACAKDEKLE_URUNLER.ALACAKDEKLE_ID FROM ALACAKDEKLE_URUNLER " _
                                                                                                      & " WHERE ALACAKDEKLE_URUNLER.ALACAKDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID & ")"))
                ' The bank chain is the same, but starts from ALACAKDEKLE_URUNLER and joins on
                ' ALACAKDEKLE_SUBEVADE_ID.
                sql_cumle_alacak._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM SIRKET_ODEME_BANKALARI WHERE SIRKET_ODEME_BANKALARI_ID IN " _
                                                                              & "(SELECT distinct BASV.BANKA_ID FROM BankaSubeVade BASV " _
                                                                             & " INNER JOIN ALACAKDEKLE BD  ON BASV.SubeVade_Id = BD.ALACAKDEKLE_SUBEVADE_ID" _
                                                                             & " INNER JOIN ALACAKDEKLE_URUNLER BU  ON BD.ALACAKDEKLE_ID = BU.ALACAKDEKLE_ID " _
                                                                                   & " WHERE BU.ALACAKDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' The debit total comes first here too, so both totals keep their positions
                ' regardless of the movement type.
                Dim FORMUL_SONUC As New List(Of String)
                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", "SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                         & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Borc_Ekle) _
                                                                 & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", " SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                        & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Alacak_Ekle) _
                                                                 & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' Differs from the debit call only in passing the credit formula code and the
                ' ALACAK_EKLE type code.
                SelectionLoader._RaporKodSelect(Nothing, vbNullString, SQL_Execute_DataSet("USP_GET_RECEIPT_FORMAT_PRINT1", "SELECT * FROM FORMATLAR_RECEIPT_FORMAT_PRINT1 WHERE PRINT_ID = " & _NormalDr("5000070")._ToInteger32) _
                                                , sql_cumle_alacak, _Integer32Parse(SelectionLoader.MakbuzKod.CARI_ALACAK_VERIYORUM_FORMUL), FORMUL_SONUC, SelectionLoader.dog.MAKBUZ_YAZICI _
                                                        , SelectionLoader.dog.MAKBUZ_KOPYASAYISI, vbNullString, vbNullString, vbNullString, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, _Integer32Parse(ModulTypesMakbuzKod.CARIHAREKET), SelectionLoader.MakbuzKodTip.ALACAK_EKLE)

            ' Cash paid out of a cash box: the data list has three entries, the account join, the
            ' KASA row and the BORCDEKLE header, with no line-item or bank entry.
            Case Cari_Hareket_Tipi.Kasadan_Nakit_Odeme

                ds = New DataSet

                ds = SQL_Execute_DataSet("USP_PRC_CARIHAREKETLER_SELECT_BY_KASADAN_NAKIT_ODEME", "SELECT * FROM CARI_HAREKETLERI " _
                                                             & " WHERE " & " CARIHAREKET_ID = " & MAKBUZ_ID & " AND " _
                                                                        & " CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Kasadan_Nakit_Odeme))

                Dim sql_cumle_kasadan_nakit_odeme As New List(Of String)
                sql_cumle_kasadan_nakit_odeme._FragmentQuery(SQL_Execute_DataSet("", "SELECT CH.*,CA.* FROM CARI_HAREKETLERI CH  " _
                                                                              & " INNER JOIN CARI_HESAPLAR CA ON  CH.CARIHAREKET_CARI_ID = CA.CARI_ID  WHERE CARIHAREKET_ID = " & MAKBUZ_ID))

                ' The KASA_ID is taken from the movement row itself, not from a line item. A
                ' movement without a KASA_ID gives an empty cash-box result.
                sql_cumle_kasadan_nakit_odeme._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM KASA " _
                                                                              & " WHERE KASA_ID = (SELECT KASA_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' The header lookup still goes through BORCDEKLE_URUNLER. A cash payment without a
                ' line item therefore leaves this third entry empty.
                sql_cumle_kasadan_nakit_odeme._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM BORCDEKLE " _
                                                                         & " WHERE BORCDEKLE_ID = (SELECT BORCDEKLE_URUNLER.BORCDEKLE_ID FROM BORCDEKLE_URUNLER " _
                                                                                                 & " WHERE BORCDEKLE_URUNLER.BORCDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                Dim FORMUL_SONUC As New List(Of String)
                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", "SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                        & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Borc_Ekle) _
                                                                & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", " SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                       & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Alacak_Ekle) _
                                                   & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))


                ' Uses the debit formula code, the same as Borc_Ekle, but passes the
                ' KASADAN_NAKIT_ODEME type code.
                SelectionLoader._RaporKodSelect(Nothing, vbNullString, SQL_Execute_DataSet("USP_GET_RECEIPT_FORMAT_PRINT1", "SELECT * FROM FORMATLAR_RECEIPT_FORMAT_PRINT1 WHERE PRINT_ID = " & _NormalDr("5000070")._ToInteger32) _
                                                    , sql_cumle_kasadan_nakit_odeme, _Integer32Parse(SelectionLoader.MakbuzKod.CARI_BORC_VERIYORUM_FORMUL), FORMUL_SONUC, SelectionLoader.dog.MAKBUZ_YAZICI _
                                                        , SelectionLoader.dog.MAKBUZ_KOPYASAYISI, vbNullString, vbNullString, vbNullString, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, _Integer32Parse(ModulTypesMakbuzKod.CARIHAREKET), SelectionLoader.MakbuzKodTip.KASADAN_NAKIT_ODEME)

            ' Cash collected into a cash box: mirrors the cash-payment Case, with the header taken
            ' from ALACAKDEKLE instead of BORCDEKLE.
            Case Cari_Hareket_Tipi.Kasaya_Nakit_Tahsilat

                ds = New DataSet

                ds = SQL_Execute_DataSet("USP_PRC_CARIHAREKETLER_SELECT_BY_KASAYA_NAKIT_TAHSILAT", "SELECT * FROM CARI_HAREKETLERI " _
                                                               & " WHERE " & " CARIHAREKET_ID = " & MAKBUZ_ID & " AND " _
                                                                            & " CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Kasaya_Nakit_Tahsilat))

                Dim sql_cumle_kasaya_nakit_tahsilat As New List(Of String)
                sql_cumle_kasaya_nakit_tahsilat._FragmentQuery(SQL_Execute_DataSet("", "SELECT CH.*,CA.* FROM CARI_HAREKETLERI CH  " _
                                                        & "INNER JOIN CARI_HESAPLAR CA ON  CH.CARIHAREKET_CARI_ID = CA.CARI_ID  WHERE CARIHAREKET_ID = " & MAKBUZ_ID))

                ' As in the payment Case, the cash box is found through the movement's own
                ' KASA_ID.
                sql_cumle_kasaya_nakit_tahsilat._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM KASA " _
                                                                             & " WHERE KASA_ID = (SELECT KASA_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' The = subquery needs at most one ALACAKDEKLE_ID linked to this movement.
                sql_cumle_kasaya_nakit_tahsilat._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM ALACAKDEKLE " _
                                                                        & " WHERE ALACAKDEKLE_ID = (SELECT ALACAKDEKLE_URUNLER.ALACAKDEKLE_ID FROM ALACAKDEKLE_URUNLER" _
                                                                                                & " WHERE ALACAKDEKLE_URUNLER.ALACAKDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                Dim FORMUL_SONUC As New List(Of String)
                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", "SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                       & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Borc_Ekle) _
                                                                      & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", "SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                        & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Alacak_Ekle) _
                                                                      & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' Uses the credit formula code and the KASAYA_NAKIT_TAHSILAT type code.
                SelectionLoader._RaporKodSelect(Nothing, vbNullString, SQL_Execute_DataSet("USP_GET_RECEIPT_FORMAT_PRINT1", "SELECT * FROM FORMATLAR_RECEIPT_FORMAT_PRINT1 WHERE PRINT_ID = " & _NormalDr("5000070")._ToInteger32) _
                                                      , sql_cumle_kasaya_nakit_tahsilat, _Integer32Parse(SelectionLoader.MakbuzKod.CARI_ALACAK_VERIYORUM_FORMUL), FORMUL_SONUC, SelectionLoader.dog.MAKBUZ_YAZICI _
                                                        , SelectionLoader.dog.MAKBUZ_KOPYASAYISI, vbNullString, vbNullString, vbNullString, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, _Integer32Parse(ModulTypesMakbuzKod.CARIHAREKET), SelectionLoader.MakbuzKodTip.KASAYA_NAKIT_TAHSILAT)

            ' Incoming bank transfer: the data list has two entries, the account join and the
            ' ALACAKDEKLE header, with no cash-box or bank entry.
            Case Cari_Hareket_Tipi.Bankaya_Gelen_Havale

                ds = New DataSet

                ds = SQL_Execute_DataSet("USP_PRC_CARIHAREKETLER_SELECT_BY_BANKAYA_GELEN_HAVALE", "SELECT * FROM CARI_HAREKETLERI " _
                                                                 & " WHERE " & " CARIHAREKET_ID = " & MAKBUZ_ID & " AND " _
                                                                             & " CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Bankaya_Gelen_Havale))

                Dim sql_cumle_bankaya_gelen_havale As New List(Of String)
                sql_cumle_bankaya_gelen_havale._FragmentQuery(SQL_Execute_DataSet("", "SELECT CH.*,CA.* FROM CARI_HAREKETLERI CH " _
                                                 & " INNER JOIN CARI_HESAPLAR CA ON CH.CARIHAREKET_CARI_ID = CA.CARI_ID WHERE CARIHAREKET_ID = " & MAKBUZ_ID))

                ' The header is found the same way as in the credit Case, so the transfer needs an
                ' ALACAKDEKLE_URUNLER row for this entry to hold data.
                sql_cumle_bankaya_gelen_havale._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM ALACAKDEKLE " _
                                                                    & " WHERE ALACAKDEKLE_ID = (SELECT ALACAKDEKLE_URUNLER.ALACAKDEKLE_ID FROM ALACAKDEKLE_URUNLER" _
                                                                                            & " WHERE ALACAKDEKLE_URUNLER.ALACAKDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                Dim FORMUL_SONUC As New List(Of String)
                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", "SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                     & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Borc_Ekle) _
                                                               & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", "SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                        & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Alacak_Ekle) _
                                                                & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))
                ' Passes the credit formula code and ALACAK_EKLE as the type code, the same pair
                ' the Alacak_Ekle Case passes.
                SelectionLoader._RaporKodSelect(Nothing, vbNullString, SQL_Execute_DataSet("USP_GET_RECEIPT_FORMAT_PRINT1", "SELECT * FROM FORMATLAR_RECEIPT_FORMAT_PRINT1 WHERE PRINT_ID = " & _NormalDr("5000070")._ToInteger32) _
                                                    , sql_cumle_bankaya_gelen_havale, _Integer32Parse(SelectionLoader.MakbuzKod.CARI_ALACAK_VERIYORUM_FORMUL), FORMUL_SONUC, SelectionLoader.dog.MAKBUZ_YAZICI _
                                                        , SelectionLoader.dog.MAKBUZ_KOPYASAYISI, vbNullString, vbNullString, vbNullString, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, _Integer32Parse(ModulTypesMakbuzKod.CARIHAREKET), SelectionLoader.MakbuzKodTip.ALACAK_EKLE)

            ' Outgoing bank transfer: the data list holds the account join, the BORCDEKLE header
            ' and the payment banks, but no line-item entry.
            Case Cari_Hareket_Tipi.Bankadan_Gonderilen_Havale

                ds = New DataSet

                ds = SQL_Execute_DataSet("USP_PRC_CARIHAREKETLER_SELECT_BY_BANKADAN_GONDERILEN_HAVALE", "SELECT * FROM CARI_HAREKETLERI " _
                                                               & " WHERE " & " CARIHAREKET_ID = " & MAKBUZ_ID & " AND " _
                                                                           & " CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Bankadan_Gonderilen_Havale))

                Dim sql_cumle_bankadan_gonderilen_havale As New List(Of String)
                sql_cumle_bankadan_gonderilen_havale._FragmentQuery(SQL_Execute_DataSet("", "SELECT CH.*,CA.* FROM CARI_HAREKETLERI CH  " _
                                                          & " INNER JOIN CARI_HESAPLAR CA ON CH.CARIHAREKET_CARI_ID = CA.CARI_ID  WHERE CARIHAREKET_ID = " & MAKBUZ_ID))

                sql_cumle_bankadan_gonderilen_havale._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM BORCDEKLE " _
                                                                      & " WHERE BORCDEKLE_ID = (SELECT BORCDEKLE_URUNLER.BORCDEKLE_ID FROM BORCDEKLE_URUNLER " _
                                                                                              & " WHERE BORCDEKLE_URUNLER.BORCDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' Same bank chain as in the debit Case. Banks are reached only through line items,
                ' so a transfer without BORCDEKLE_URUNLER rows lists no bank.
                sql_cumle_bankadan_gonderilen_havale._FragmentQuery(SQL_Execute_DataSet("", "SELECT * FROM SIRKET_ODEME_BANKALARI WHERE SIRKET_ODEME_BANKALARI_ID IN " _
                                                                              & "(SELECT distinct BASV.BANKA_ID FROM BankaSubeVade BASV " _
                                                                             & " INNER JOIN BORCDEKLE BD  ON BASV.SubeVade_Id = BD.BORCDEKLE_SUBEVADE_ID" _
                                                                             & " INNER JOIN BORCDEKLE_URUNLER BU  ON BD.BORCDEKLE_ID = BU.BORCDEKLE_ID " _
                                                                                   & " WHERE BU.BORCDEKLE_CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                Dim FORMUL_SONUC As New List(Of String)
                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", "SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                       & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Borc_Ekle) _
                                                                      & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                FORMUL_SONUC._FragmentQuery(SQL_Execute_DataSet("", "SELECT FORMAT(SUM(HAREKET_TUTARI),2) AS SONUC FROM CARI_HAREKETLERI WHERE " _
                                                                                        & "CARIHAREKET_ISLEM_TIPI = " & _Integer32Parse(Cari_Hareket_Tipi.Alacak_Ekle) _
                                                                       & " AND CARIHAREKET_CARI_ID = (SELECT CARIHAREKET_CARI_ID FROM CARI_HAREKETLERI WHERE CARIHAREKET_ID = " & MAKBUZ_ID & ")"))

                ' Passes the debit formula code and BORC_EKLE as the type code, the same pair the
                ' Borc_Ekle Case passes.
                SelectionLoader._RaporKodSelect(Nothing, vbNullString, SQL_Execute_DataSet("USP_GET_RECEIPT_FORMAT_PRINT1", "SELECT * FROM FORMATLAR_RECEIPT_FORMAT_PRINT1 WHERE PRINT_ID = " & _NormalDr("5000070")._ToInteger32) _
                                                    , sql_cumle_bankadan_gonderilen_havale, _Integer32Parse(SelectionLoader.MakbuzKod.CARI_BORC_VERIYORUM_FORMUL), FORMUL_SONUC, SelectionLoader.dog.MAKBUZ_YAZICI _
                                                        , SelectionLoader.dog.MAKBUZ_KOPYASAYISI, vbNullString, vbNullString, vbNullString, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, _Integer32Parse(ModulTypesMakbuzKod.CARIHAREKET), SelectionLoader.MakbuzKodTip.BORC_EKLE)

        End Select
    End Sub
End Class
End Namespace
