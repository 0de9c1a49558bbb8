' Runs the rows of seven movement tables (STOK_HAREKETLERI, CARI_HAREKETLERI, KASA_HAREKETLERI,
' BANKA_HAREKETLERI, CEK_SENET_HAREKETLERI, POS_HAREKETLERI, CARI_HESAP_HAREKETLERI) through
' per-table routines in one long method. It first counts each table's rows for the year held in a
' class field and uses the total as the progress maximum. It then handles the tables in a fixed
' order. Each section builds a SERIENO filter from a grouping query, reloads its rows with that
' filter, and sends rows whose CheckWorkMode result matches to the section's *_DEVIR routine,
' along with the value its GET_NEXT_* call returns. The stock section also walks GELEN_DEPO_KODU,
' fills DT7 and calls STOK_DEVRI twice for each usable row. Any section whose year field is empty
' is skipped.
Namespace TorvoRio
Partial Public Class Class_Devir

    ''' <summary>
    ''' DEVIRYIL reaches only the first STOK_DEVRI call in the stock section. Every other year value
    ''' used here comes from class fields, not from the parameters.
    ''' </summary>
    Sub DEVIR_ISLEMINE_BASLA(DEVIRYIL As String, YENI_YIL As String)

        ' The eight DataSets are created empty before any query runs. A section skipped for an
        ' empty year therefore still holds a valid, empty DataSet instead of Nothing.
        Dim DT0, DT1, DT2, DT3, DT4, DT5, DT6, DT7 As DataSet
        Dim TOTAL_INSERTED As Integer = 0
        ' i is the single row counter for the DT7 loop. It is shared across all iterations of the
        ' stock rows.
        Dim INSERTED_0, INSERTED_1, INSERTED_2, INSERTED_3, INSERTED_4, INSERTED_5, INSERTED_6, i As Integer
        Dim INSERTED_7 As Integer
        Dim DT As DataSet


        ' Each count starts at zero, so a skipped section adds nothing to TOTAL_INSERTED or to the
        ' offsets passed to SET_PROGRESS. INSERTED_7 is never given another value in this method.
        INSERTED_0 = 0
        INSERTED_1 = 0
        INSERTED_2 = 0
        INSERTED_3 = 0
        INSERTED_4 = 0
        INSERTED_5 = 0
        INSERTED_6 = 0
        INSERTED_7 = 0

        DT0 = New DataSet
        DT1 = New DataSet
        DT2 = New DataSet
        DT3 = New DataSet
        DT4 = New DataSet
        DT5 = New DataSet
        DT6 = New DataSet
        DT7 = New DataSet


        '------------------------------------------------------------------------------------------
        Dim gelenYil As String
        Dim gelenCariYil As String
        Dim gelenKasaYil As String
        Dim gelenBankaYil As String
        Dim gelenCekSenetYil As String
        Dim gelenPosYil As String
        Dim gelenCariHesapYil As String

        ' The fields are copied into locals, and strings are immutable. The Mid trimming below
        ' therefore changes only the locals, while the later sections can still read the untrimmed
        ' fields directly.
        gelenYil = nextVersion
        gelenCariYil = queryList
        gelenKasaYil = rootCancel
        gelenBankaYil = firstSession
        gelenCekSenetYil = dataEnabled
        gelenPosYil = nextLine
        gelenCariHesapYil = keywordsDisposed


        ' An empty field skips both this count and the whole matching section further down.
        If gelenYil.Length > 0 Then

            ' Mid(…, 3) drops the first two characters. For example, "2023" becomes "23", giving
            ' the range '01.01.23' to '31.12.23', and later "20" & "23" rebuilds "2023". A value
            ' of two characters or fewer comes out empty.
            gelenYil = Mid(gelenYil, 3)

            ' Only rows whose LOGO_INT, cast to integer, is not 7 and whose TARIH falls inside the
            ' trimmed year are counted. The processing query further down applies the same two
            ' conditions.
            DT0 = getDataSet(BUILDER.StubList("SELECT * FROM STOK_HAREKETLERI WHERE CAST(LOGO_INT AS INTEGER) <> 7 AND ( TARIH >= '01.01." & gelenYil.ToString & "' AND TARIH <= '31.12." & gelenYil.ToString & "' )", t))


            ' This pre-count is taken before the SERIENO filter is added, so it can be larger than
            ' the number of rows the section actually processes later.
            INSERTED_0 = DataRowsCount(DT0)

        End If


        If gelenCariYil.Length > 0 Then

            gelenCariYil = Mid(gelenCariYil, 3)

            DT1 = getDataSet(BUILDER.StubList("SELECT * FROM CARI_HAREKETLERI WHERE TARIH >= '01.01." & gelenCariYil.ToString & "' AND TARIH <= '31.12." & gelenCariYil.ToString & "' ", t))


            INSERTED_1 = DataRowsCount(DT1)

        End If

        If gelenKasaYil.Length > 0 Then
            gelenKasaYil = Mid(gelenKasaYil, 3)

            DT2 = getDataSet(BUILDER.StubList("SELECT * FROM KASA_HAREKETLERI WHERE TARIH >= '01.01." & gelenKasaYil.ToString & "' AND TARIH <= '31.12." & gelenKasaYil.ToString & "' ", t))


            INSERTED_2 = DataRowsCount(DT2)

        End If

        If gelenBankaYil.Length > 0 Then
            gelenBankaYil = Mid(gelenBankaYil, 3)

            DT3 = getDataSet(BUILDER.StubList("SELECT * FROM BANKA_HAREKETLERI WHERE TARIH >= '01.01." & gelenBankaYil.ToString & "' AND TARIH <= '31.12." & gelenBankaYil.ToString & "' ", t))


            INSERTED_3 = DataRowsCount(DT3)

        End If

        If gelenCekSenetYil.Length > 0 Then
            gelenCekSenetYil = Mid(gelenCekSenetYil, 3)

            DT4 = getDataSet(BUILDER.StubList("SELECT * FROM CEK_SENET_HAREKETLERI WHERE TARIH >= '01.01." & gelenCekSenetYil.ToString & "' AND TARIH <= '31.12." & gelenCekSenetYil.ToString & "' ", t))


            INSERTED_4 = DataRowsCount(DT4)

        End If

        If gelenPosYil.Length > 0 Then
            gelenPosYil = Mid(gelenPosYil, 3)

            DT5 = getDataSet(BUILDER.StubList("SELECT * FROM POS_HAREKETLERI WHERE TARIH >= '01.01." & gelenPosYil.ToString & "' AND TARIH <= '31.12." & gelenPosYil.ToString & "' ", t))


            INSERTED_5 = DataRowsCount(DT5)

        End If

        If gelenCariHesapYil.Length > 0 Then
            gelenCariHesapYil = Mid(gelenCariHesapYil, 3)

            DT6 = getDataSet(BUILDER.StubList("SELECT * FROM CARI_HESAP_HAREKETLERI WHERE TARIH >= '01.01." & gelenCariHesapYil.ToString & "' AND TARIH <= '31.12." & gelenCariHesapYil.ToString & "' ", t))


            INSERTED_6 = DataRowsCount(DT6)

        End If


        ' INSERTED_7 is always zero here, so the total is the sum of the seven table counts. It
        ' sets both the progress maximum and the size passed to each Show_Class call.
        TOTAL_INSERTED = INSERTED_0 + INSERTED_1 + INSERTED_2 + INSERTED_3 + INSERTED_4 + INSERTED_5 + INSERTED_6 + INSERTED_7


        SET_PROGRESS_MAX(TOTAL_INSERTED)

        '------------------------------------------------------------------------------------------------

        Dim SAY, A, B As Integer

        ''------------------------------------------------------------------------------------------------

        'DEVIR STOK HAREKETLERİNİN AKTARILMASI


        Dim devredilecekYil As String

        Dim gelenAmbar0 As String
        Dim gelenAmbar1 As String
        Dim gelenAmbar2 As String

        Dim SATIR_INDEX_ As Integer
        Dim EVRAK_NO As String
        Dim TARIH As DateTime

        Dim SERIENO_FILTRESI As String
        Dim c As Class_KayitGoster

        ' c is passed to every SET_PROGRESS call below. Each progress update therefore reports
        ' against the same object.
        c = Class_Yil_Sonu_Devir.YILSONU_DEVIR

        '---------------------------------------------------------------------------------------------------

        IlerlemeInstance.Show_Class(PROGRESS_WINDOW_CONFIG.DEVIR_ISLEMI_STOK_HAREKETLERI, TOTAL_INSERTED, TranslationEN, False)
        ' The Try starts after the counting queries and the first Show_Class call. Only the
        ' processing sections, and not the counts, are covered by the Finally that closes the
        ' window.
        Try


        If gelenYil.Length > 0 Then


            ' This rebuilds a four-digit year from the trimmed value. For example, "23" becomes
            ' "2023", which is then compared with YIL in the DEPO_STOKLARI query.
            devredilecekYil = "20" & gelenYil


            ' The calling thread blocks for 500 ms before this section's queries. Each of the
            ' other six sections pauses the same way.
            System.Threading.Thread.Sleep(500)

            ' The grouping query returns MIN(SERIENO) per EVRAK_MODULU, STOK_KODU,
            ' MASRAF_YERI_KODU and TEMSILCI_KODU. Whatever text GetDataField returns for column
            ' SERIENO is then spliced verbatim after the date range in the next query.
            SERIENO_FILTRESI = GetDataField("SELECT MIN(SERIENO) AS SERIENO,EVRAK_MODULU,STOK_KODU,MASRAF_YERI_KODU,TEMSILCI_KODU FROM STOK_HAREKETLERI WHERE CAST(LOGO_INT AS INTEGER) <> 7 AND ( TARIH >= '01.01." & gelenYil & "' AND TARIH <= '31.12." & gelenYil & "' ) GROUP BY EVRAK_MODULU,STOK_KODU,MASRAF_YERI_KODU,TEMSILCI_KODU", "SERIENO", t)


            ' The reload keeps the same LOGO_INT and date conditions and appends SERIENO_FILTRESI.
            ' It sorts by YERI, so rows are handled in YERI order.
            DT0 = getDataSet(BUILDER.StubList("SELECT * FROM STOK_HAREKETLERI WHERE CAST(LOGO_INT AS INTEGER) <> 7 AND ( TARIH >= '01.01." & gelenYil & "' AND TARIH <= '31.12." & gelenYil & "' ) " & SERIENO_FILTRESI & " ORDER BY YERI ", t))


            ' The bounds run from 0 to Count - 1, so an empty result runs no iterations. SAY is
            ' also the base of every SET_PROGRESS value in this section.
            For SAY = 0 To DT0.Tables(0).Rows.Count - 1

                ' This section selects on CheckWorkMode of STOK_KODU, while every other section
                ' passes EVRAK_MODULU. Only a result of 1 does any work inside the Select. The
                ' depot handling after End Select runs for every row whatever the result.
                Select Case CheckWorkMode(DT0.Tables(0).Rows(SAY).Item("STOK_KODU").ToString)

                    Case 1

                        ' SAYIM rows are skipped. gelenAmbar0, gelenAmbar1 and gelenAmbar2 then
                        ' keep the values from the last row that passed this test.
                        If DT0.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString <> "SAYIM" Then


                            gelenAmbar0 = DT0.Tables(0).Rows(SAY).Item("AMBARI").ToString
                            gelenAmbar1 = DT0.Tables(0).Rows(SAY).Item("AMBARA").ToString
                            gelenAmbar2 = DT0.Tables(0).Rows(SAY).Item("YERI").ToString


                            ' EVRAK_NO and TARIH are passed without being assigned anywhere in
                            ' this method. The row's ANA_KODU, EVRAK_MODULU, YERI, SERIENO, the
                            ' rebuilt year and STOK_KODU are passed with True. CLng throws if
                            ' SERIENO is not numeric.
                            GET_NEXT_DEPOKODU_KONSOLIDE(EVRAK_NO,
                                             CStr(DT0.Tables(0).Rows(SAY).Item("ANA_KODU").ToString),
                                             CStr(DT0.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString),
                                             TARIH, DT0.Tables(0).Rows(SAY).Item("YERI").ToString,
                                            CLng(DT0.Tables(0).Rows(SAY).Item("SERIENO").ToString),
                                            devredilecekYil, DT0.Tables(0).Rows(SAY).Item("STOK_KODU").ToString, True)



                        End If


                End Select


                ' B is the last index of GELEN_DEPO_KODU. An empty list gives -1 and takes the
                ' Else branch, which builds a placeholder DT7.
                B = GELEN_DEPO_KODU.Count - 1

                If B > -1 Then

                    For A = 0 To B

                        'STOK CARDININ AKTARIMI

                        CONTROL_STOK_LIST(oldStokNewStokDATA, gelenYil, don, New Class_SQL_Stok(Engine_ConnectionString), GELEN_STOK_LIST.ToArray,, "KODU", "YENI_KODU")

                        ' The current depot code is passed twice, once as the source depot and
                        ' once as the target depot.
                        CONTROL_STOK_DEPO_LIST(DT7, gelenYil, GELEN_DEPO_KODU(A), GELEN_DEPO_KODU(A), GELEN_STOK_LIST.ToArray)


                        ' StubHolder.Exist is set to a query for this depot's DEPO_STOKLARI rows
                        ' whose STOK_KODU is in the list built by CET_STOK_LIST. A row matches
                        ' either on the outer row's ANA_KODU or on YIL equal to the rebuilt year
                        ' together with EVRAK_NO_DEVIR equal to that ANA_KODU.
                        StubHolder.Exist = New StubExist(BUILDER.StubConstant("SELECT * FROM DEPO_STOKLARI WHERE DEPO_KODU = '" & GELEN_DEPO_KODU(A) & "' AND ( STOK_KODU IN (" & CET_STOK_LIST(GELEN_STOK_LIST.ToArray) & ") AND ((ANA_KODU = " & CStr(DT0.Tables(0).Rows(SAY).Item("ANA_KODU").ToString) & ") OR (YIL = '" & devredilecekYil & "' AND EVRAK_NO_DEVIR = '" & CStr(DT0.Tables(0).Rows(SAY).Item("ANA_KODU").ToString) & "') " & ") ) " & " ORDER BY SUBE_KODU, DEPO_KODU, STOK_KODU"))


                        ' Each depot pass hands DT7 to this call. After the loop, DT7 holds
                        ' whatever the last depot's call left in it.
                        SET_DEPO_STOKLARI_YIL_SONU_DEVRI_GETIR(DT7, GELEN_DEPO_KODU(A))


                    Next

                    ''----------------------------------------------------------------------------------------------------------------------------

                Else

                    '------------------------------------------------------------------------------------------------

                    DT7.Tables.Clear()
                    ' This builds a one-row table with only an ERROR column set to a non-null
                    ' value. The check at the DT7 loop then sees ERROR on that row and only
                    ' advances progress, without calling STOK_DEVRI.
                    DT7.Tables.Add(New DataTable())


                    DT7.Tables(0).Columns.Add(New DataColumn("ERROR", GetType(String)))
                    DT7.Tables(0).Rows.Add()
                    DT7.Tables(0).Rows(0)("ERROR") = "EWC"



                End If


                ' Tables(0) must exist at this point. The Else branch guarantees it; in the depot
                ' branch it depends on what the earlier calls put into DT7.
                If DT7.Tables(0).Rows.Count > 0 Then

                    For i = 0 To DT7.Tables(0).Rows.Count - 1

                        ' DataRow.Item throws ArgumentException if DT7 has no ERROR column. A
                        ' non-null ERROR marks the row as one that only advances progress.
                        If Not IsDBNull(DT7.Tables(0).Rows(i).Item("ERROR")) Then

                            ' The value is the row index plus the counts of every later section.
                            ' For example, SAY = 3 with INSERTED_1 = 5 and the rest zero gives 8.
                            SET_PROGRESS(SAY + INSERTED_1 + +INSERTED_2 + INSERTED_3 + INSERTED_4 + INSERTED_5 + INSERTED_6 + INSERTED_7, c)

                        Else

                            ' This implicit String-to-Integer conversion relies on Option Strict
                            ' being off. A non-numeric SATIR_INDEX throws InvalidCastException.
                            SATIR_INDEX_ = DT7.Tables(0).Rows(i).Item("SATIR_INDEX").ToString


                            'Eski Ambar dan Yeni ambara kalan miktarı aktardık


                            STOK_DEVRI(DEVIRYIL, Class_YIL_SONU_DEVIR.STOK_NEW_KODU,
                                                  gelenAmbar0,
                                                  gelenAmbar1,
                           gelenAmbar2, SATIR_INDEX_, DT7.Tables(0).Rows(i).Item("KALAN_MIKTAR").ToString)

                            ' The second call passes the rebuilt year, BIRIM_MIKTARI, SUBE_KODU,
                            ' DEPO_KODU and the raw SATIR_INDEX text. The first call passed
                            ' DEVIRYIL, the three warehouse values and KALAN_MIKTAR.
                            STOK_DEVRI(devredilecekYil, DT7.Tables(0).Rows(i).Item("BIRIM_MIKTARI").ToString, Class_YIL_SONU_DEVIR.STOK_NEW_KODU,
                            DT7.Tables(0).Rows(i).Item("SUBE_KODU").ToString,
                           DT7.Tables(0).Rows(i).Item("DEPO_KODU").ToString, DT7.Tables(0).Rows(i).Item("SATIR_INDEX").ToString)


                            ' The offset is the same one used for rows with ERROR set, so every
                            ' DT7 row of the same stock row reports the same progress value.
                            SET_PROGRESS(SAY + INSERTED_1 + INSERTED_2 + INSERTED_3 + INSERTED_4 + INSERTED_5 + INSERTED_6 + INSERTED_7, c)
                        End If

                    Next

                End If

            Next
        End If


        ''------------------------------------------------------------------------------------------------

        'CARİ HAREKETLER DEVRI


        '------------------------------------------------------------------------------------------------

        GOSTERME_MESAJI = False

        ' The window is shown again with the same TOTAL_INSERTED maximum, so the non-stock
        ' sections continue on the same scale.
        IlerlemeInstance.Show_Class(PROGRESS_WINDOW_CONFIG.DEVIR_ISLEMI_CARI_HAREKETLERI, TOTAL_INSERTED, TranslationEN, False)

        ''------------------------------------------------------------------------------------------------

        If gelenCariYil.Length > 0 Then

            devredilecekYil = "20" & gelenCariYil

            System.Threading.Thread.Sleep(500)

            ' The grouping is per EVRAK_MODULU, CARI_KODU and HESAP_TURU. The returned SERIENO
            ' text is spliced into the reload query exactly as in the stock section.
            SERIENO_FILTRESI = GetDataField("SELECT MIN(SERIENO) AS SERIENO,EVRAK_MODULU,CARI_KODU,HESAP_TURU FROM CARI_HAREKETLERI WHERE TARIH >= '01.01." & gelenCariYil & "' AND TARIH <= '31.12." & gelenCariYil & "'  GROUP BY EVRAK_MODULU,CARI_KODU,HESAP_TURU", "SERIENO", t)

            ' Unlike the stock query, this reload has no ORDER BY, so SQL does not guarantee the
            ' row order. The same is true for the cash, bank, cheque, POS and account sections.
            DT1 = getDataSet(BUILDER.StubList("SELECT * FROM CARI_HAREKETLERI WHERE TARIH >= '01.01." & gelenCariYil & "' AND TARIH <= '31.12." & gelenCariYil & "' " & SERIENO_FILTRESI & " ", t))

            ' This sets the year again from this section's own untrimmed source before the loop, so
            ' CARI_DEVIR and GET_NEXT_CARIKODU receive queryList. The cash, bank, cheque, POS and
            ' account sections do the same with their own sources.
            devredilecekYil = queryList


            For SAY = 0 To DT1.Tables(0).Rows.Count - 1

                Select Case CheckWorkMode(DT1.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString)

                    Case 4


                        ' GET_NEXT_CARIKODU runs first, because VB evaluates all arguments before
                        ' the call. Its result becomes CARI_DEVIR's last argument, and the same
                        ' devredilecekYil is passed to both calls.
                        CARI_DEVIR(DT1, devredilecekYil, SAY, GET_NEXT_CARIKODU(EVRAK_NO, CStr(DT1.Tables(0).Rows(SAY).Item("ANA_KODU").ToString), CStr(DT1.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString), TARIH, DT1.Tables(0).Rows(SAY).Item("CARI_KODU").ToString, CLng(DT1.Tables(0).Rows(SAY).Item("SERIENO").ToString), devredilecekYil, True))

                        ' The offset drops INSERTED_1, which is this section's own count. Each
                        ' later section removes its own count in the same way.
                        SET_PROGRESS(SAY + INSERTED_2 + INSERTED_3 + INSERTED_4 + INSERTED_5 + INSERTED_6 + INSERTED_7, c)


                End Select

            Next

        End If

        ''------------------------------------------------------------------------------------------------

        'KASA HAREKETLERI DEVRI


        If gelenKasaYil.Length > 0 Then

            devredilecekYil = "20" & gelenKasaYil

            System.Threading.Thread.Sleep(500)

            ' The grouping is per EVRAK_MODULU and KASA_KODU before the filter is spliced into the
            ' reload.
            SERIENO_FILTRESI = GetDataField("SELECT MIN(SERIENO) AS SERIENO,EVRAK_MODULU,KASA_KODU FROM KASA_HAREKETLERI WHERE TARIH >= '01.01." & gelenKasaYil & "' AND TARIH <= '31.12." & gelenKasaYil & "' GROUP BY EVRAK_MODULU,KASA_KODU", "SERIENO", t)

            DT2 = getDataSet(BUILDER.StubList("SELECT * FROM KASA_HAREKETLERI WHERE TARIH >= '01.01." & gelenKasaYil & "' AND TARIH <= '31.12." & gelenKasaYil & "' " & SERIENO_FILTRESI & " ", t))

            devredilecekYil = rootCancel

            For SAY = 0 To DT2.Tables(0).Rows.Count - 1

                Select Case CheckWorkMode(DT2.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString)

                    ' Only rows whose CheckWorkMode result is 12 reach GET_NEXT_KASAKODU and
                    ' KASA_DEVIR. All other rows are skipped and do not update progress.
                    Case 12

                        KASA_DEVIR(DT2, devredilecekYil, SAY, GET_NEXT_KASAKODU(EVRAK_NO, CStr(DT2.Tables(0).Rows(SAY).Item("ANA_KODU").ToString), CStr(DT2.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString), TARIH, DT2.Tables(0).Rows(SAY).Item("KASA_KODU").ToString, CLng(DT2.Tables(0).Rows(SAY).Item("SERIENO").ToString), devredilecekYil, True))

                        SET_PROGRESS(SAY + INSERTED_3 + INSERTED_4 + INSERTED_5 + INSERTED_6 + INSERTED_7, c)


                End Select

            Next

        End If


        'BANKA HAREKETLERI DEVRI

        If gelenBankaYil.Length > 0 Then

            devredilecekYil = "20" & gelenBankaYil

            System.Threading.Thread.Sleep(500)

            ' The grouping is per EVRAK_MODULU and BANKA_KODU.
            SERIENO_FILTRESI = GetDataField("SELECT MIN(SERIENO) AS SERIENO,EVRAK_MODULU,BANKA_KODU FROM BANKA_HAREKETLERI WHERE TARIH >= '01.01." & gelenBankaYil & "' AND TARIH <= '31.12." & gelenBankaYil & "' GROUP BY EVRAK_MODULU,BANKA_KODU", "SERIENO", t)

            DT3 = getDataSet(BUILDER.StubList("SELECT * FROM BANKA_HAREKETLERI WHERE TARIH >= '01.01." & gelenBankaYil & "' AND TARIH <= '31.12." & gelenBankaYil & "' " & SERIENO_FILTRESI & " ", t))

            devredilecekYil = firstSession

            For SAY = 0 To DT3.Tables(0).Rows.Count - 1

                Select Case CheckWorkMode(DT3.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString)

                    ' Only a CheckWorkMode result of 33 leads to BANKA_DEVIR.
                    Case 33

                        BANKA_DEVIR(DT3, devredilecekYil, SAY, GET_NEXT_BANKAKODU(EVRAK_NO, CStr(DT3.Tables(0).Rows(SAY).Item("ANA_KODU").ToString), CStr(DT3.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString), TARIH, DT3.Tables(0).Rows(SAY).Item("BANKA_KODU").ToString, CLng(DT3.Tables(0).Rows(SAY).Item("SERIENO").ToString), devredilecekYil, True))

                        SET_PROGRESS(SAY + INSERTED_4 + INSERTED_5 + INSERTED_6 + INSERTED_7, c)


                End Select

            Next

        End If

        'CEK_SENET_HAREKETLERI DEVRI

        If gelenCekSenetYil.Length > 0 Then

            devredilecekYil = "20" & gelenCekSenetYil

            System.Threading.Thread.Sleep(500)

            ' The grouping is per EVRAK_MODULU, CEK_SENET_KODU and HESAP_TURU.
            SERIENO_FILTRESI = GetDataField("SELECT MIN(SERIENO) AS SERIENO,EVRAK_MODULU,CEK_SENET_KODU,HESAP_TURU FROM CEK_SENET_HAREKETLERI WHERE TARIH >= '01.01." & gelenCekSenetYil & "' AND TARIH <= '31.12." & gelenCekSenetYil & "' GROUP BY EVRAK_MODULU,CEK_SENET_KODU,HESAP_TURU", "SERIENO", t)

            DT4 = getDataSet(BUILDER.StubList("SELECT * FROM CEK_SENET_HAREKETLERI WHERE TARIH >= '01.01." & gelenCekSenetYil & "' AND TARIH <= '31.12." & gelenCekSenetYil & "' " & SERIENO_FILTRESI & " ", t))

            devredilecekYil = dataEnabled

            For SAY = 0 To DT4.Tables(0).Rows.Count - 1

                Select Case CheckWorkMode(DT4.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString)

                    ' Either of the two listed results sends the row to CEK_SENET_DEVIR.
                    Case 69, 74

                        CEK_SENET_DEVIR(DT4, devredilecekYil, SAY, GET_NEXT_CEKSENETKODU(EVRAK_NO, CStr(DT4.Tables(0).Rows(SAY).Item("ANA_KODU").ToString), CStr(DT4.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString), TARIH, DT4.Tables(0).Rows(SAY).Item("CEK_SENET_KODU").ToString, CLng(DT4.Tables(0).Rows(SAY).Item("SERIENO").ToString), devredilecekYil, True))

                        SET_PROGRESS(SAY + INSERTED_5 + INSERTED_6 + INSERTED_7, c)


                End Select

            Next

        End If


        'POS_HAREKETLERI DEVRI

        If gelenPosYil.Length > 0 Then

            devredilecekYil = "20" & gelenPosYil

            System.Threading.Thread.Sleep(500)

            ' The grouping is per EVRAK_MODULU and POS_KODU.
            SERIENO_FILTRESI = GetDataField("SELECT MIN(SERIENO) AS SERIENO,EVRAK_MODULU,POS_KODU FROM POS_HAREKETLERI WHERE TARIH >= '01.01." & gelenPosYil & "' AND TARIH <= '31.12." & gelenPosYil & "' GROUP BY EVRAK_MODULU,POS_KODU", "SERIENO", t)

            DT5 = getDataSet(BUILDER.StubList("SELECT * FROM POS_HAREKETLERI WHERE TARIH >= '01.01." & gelenPosYil & "' AND TARIH <= '31.12." & gelenPosYil & "' " & SERIENO_FILTRESI & " ", t))

            devredilecekYil = nextLine

            For SAY = 0 To DT5.Tables(0).Rows.Count - 1

                Select Case CheckWorkMode(DT5.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString)

                    ' Any of the four listed results sends the row to POS_DEVIR.
                    Case 40, 41, 44, 45

                        POS_DEVIR(DT5, devredilecekYil, SAY, GET_NEXT_POSKODU(EVRAK_NO, CStr(DT5.Tables(0).Rows(SAY).Item("ANA_KODU").ToString), CStr(DT5.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString), TARIH, DT5.Tables(0).Rows(SAY).Item("POS_KODU").ToString, CLng(DT5.Tables(0).Rows(SAY).Item("SERIENO").ToString), devredilecekYil, True))

                        SET_PROGRESS(SAY + INSERTED_6 + INSERTED_7, c)


                End Select

            Next

        End If


        'CARI_HESAP_HAREKETLERI DEVRI


        If gelenCariHesapYil.Length > 0 Then

            devredilecekYil = "20" & gelenCariHesapYil

            System.Threading.Thread.Sleep(500)

            ' The grouping is per EVRAK_MODULU and HESAP_KODU.
            SERIENO_FILTRESI = GetDataField("SELECT MIN(SERIENO) AS SERIENO,EVRAK_MODULU,HESAP_KODU FROM CARI_HESAP_HAREKETLERI WHERE TARIH >= '01.01." & gelenCariHesapYil & "' AND TARIH <= '31.12." & gelenCariHesapYil & "' GROUP BY EVRAK_MODULU,HESAP_KODU", "SERIENO", t)

            DT6 = getDataSet(BUILDER.StubList("SELECT * FROM CARI_HESAP_HAREKETLERI WHERE TARIH >= '01.01." & gelenCariHesapYil & "' AND TARIH <= '31.12." & gelenCariHesapYil & "' " & SERIENO_FILTRESI & " ", t))

            devredilecekYil = keywordsDisposed

            For SAY = 0 To DT6.Tables(0).Rows.Count - 1

                Select Case CheckWorkMode(DT6.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString)

                    ' The Case calls CheckWorkMode again on the same field, so the branch runs
                    ' whenever both calls return the same value for the row.
                    Case CheckWorkMode(DT6.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString)

                        CARI_HESAP_DEVIR(DT6, devredilecekYil, SAY, GET_NEXT_CARIHESAPKODU(EVRAK_NO, CStr(DT6.Tables(0).Rows(SAY).Item("ANA_KODU").ToString), CStr(DT6.Tables(0).Rows(SAY).Item("EVRAK_MODULU").ToString), TARIH, DT6.Tables(0).Rows(SAY).Item("HESAP_KODU").ToString, CLng(DT6.Tables(0).Rows(SAY).Item("SERIENO").ToString), devredilecekYil, True))

                        ' Only INSERTED_7 is added, and it is zero here, so progress in this last
                        ' section equals SAY.
                        SET_PROGRESS(SAY + INSERTED_7, c)


                End Select

            Next

        End If


        ' Every Show_Class call above has already used the earlier value of TranslationEN. The
        ' change affects only code that runs after this line.
        TranslationEN = True

        ' VB identifiers are case-insensitive, so Class_YIL_SONU_DEVIR and Class_Yil_Sonu_Devir
        ' name the same class. The call receives DT together with the class's *_OLD_KODU values.
        Class_YIL_SONU_DEVIR.STOK_TOPLAMLARI_GETIR(DT, Class_Yil_Sonu_Devir.STOK_OLD_KODU, Class_Yil_Sonu_Devir.STOK_GERI_CIKES_OLD_KODU,
                                                   Class_Yil_Sonu_Devir.STOK_ALIS_OLD_KODU, Class_Yil_Sonu_Devir.STOK_SATIS_OLD_KODU,
                                                   Class_Yil_Sonu_Devir.ALINAN_HIZMET_OLD_KODU, Class_Yil_Sonu_Devir.SATILAN_HIZMET_OLD_KODU,
                                                   Class_Yil_Sonu_Devir.CARI_ALACAK_OLD_KODU,
                                                   Class_Yil_Sonu_Devir.CARI_BORC_OLD_KODU, Class_Yil_Sonu_Devir.KASA_OLD_KODU, Class_Yil_Sonu_Devir.BANKA_OLD_KODU)


        ' Runs in Finally, so the progress window also closes when a step above throws.
        Finally
        ' This closes the progress window opened by Show_Class, whether the sections finish or
        ' throw.
        IlerlemeInstance.Close_Class()
        End Try


    End Sub

End Class
End Namespace
