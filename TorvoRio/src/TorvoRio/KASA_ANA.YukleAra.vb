' Loads the cash form's selected cash ID, its lookup data and its report-design menu entries
' according to the screen code, and runs the cash-movement search into the grid.
' KASA_KARTLARI_YUKLE reads the first grid row's module ID, so the grid must already have a row
' when it runs. KASA_HAREKET_ARA builds SQL from the form, locks the form while querying and
' filling the grid, then unlocks it.
Namespace TorvoRio
Partial Public Class KASA_ANA
    Inherits System.Windows.Forms.Form

    Private WithEvents Report1 As FastReport.Report

#Region "SUBLAR - Private"

    Public Sub KASA_KARTLARI_YUKLE()
        Dim Ds As DataSet

        Ds = KasaSQL.LoadCashDataSet

        ' For these two screen codes, the first grid row's module ID selects the party whose
        ' fiscal sheets are loaded, and the sheet row whose USERID equals that value supplies the
        ' selected cash ID; if no row matches, indexing with (0) throws and the Catch only logs
        ' it.
        If ScreenCode = screenCodeIcbas Or ScreenCode = screenCodeIcIade Then
            Try
                Ds = KasaSQL.LoadFiscalSheets(KasaWsPartySQL.LoadParty(DGV_KASA.Rows(0).Cells(dgvKasaModuleID).Value))
                FisTable = KasaWsSheetSQL.GetSheetTable(LookUpSQL.LoadLookUpTable)

                ElleFen.SelectionLoader.dpi.KASA_HAREKET_SECILEN_KASA_ID = KasaWsSheetSQL.GetSheetRowCashID(FisTable.Select("USERID='" & DGV_KASA.Rows(0).Cells(dgvKasaModuleID).Value & "'")(0))
            Catch ex As Exception
                ExceptionTable.ExceptionLogging(ex)
                Dim hata = ex
            End Try
        End If

        Ds = LookUpSQL.LoadLookUpDataSet("CASHROW_ORDER")

        LoadReportDesigns(screenCodeKasaListe, ListeDizaynToolStripMenuItem)

        ' No menu items are added when the lookup's opening value is "T".
        If KasaWsSheetSQL.GetSheetTableCashOpening(Ds) = "T" Then
            Exit Sub
        End If

        If ScreenCode = screenCodeIcSatis Or ScreenCode = screenCodeIcSatisIade Then
            FisTable = KasaWsSheetSQL.GetSheetTable(LookUpSQL.LoadLookUpTable)

            ElleFen.SelectionLoader.dpi.KASA_HAREKET_SECILEN_KASA_ID = KasaWsSheetSQL.GetSheetTableCashID(FisTable, 0)
        End If

        ' Rows start at index 1, so row 0 is skipped; a value of 4 adds items for rows 1 to 3, and
        ' 1 or less adds none.
        For i As Integer = 1 To KasaWsSheetSQL.GetSheetTableCashOpening(Ds) - 1
            Dim kr As ToolStripMenuItem

            kr = ListeDizaynToolStripMenuItem.DropDownItems.Add("", Nothing, AddressOf TextBoxManager.ListManager)

            With kr
                Dim dr As DataRow

                ' Each item's Text and Tag come from the same lookup row i.
                dr = KasaWsSheetSQL.GetSheetTableRows(LookUpSQL.LoadLookUpTable, i)

                .Text = LookUpSQL.GetLookUpData(dr, "TEXT")

                .Tag = KasaWsSheetSQL.GetSheetDefaultType(dr, False)
            End With
        Next
    End Sub

    Public Sub KASA_HAREKET_ARA()
        SQLTEXT = QueryBuilder.BuildSelectQuery(Me, LoadKasaHareketFieldCount, GetKasaHareketView)
        ' The lock brackets the query and grid load, so the form is unlocked only after the grid
        ' is filled.
        ElleFen.SelectionLoader.FormKilitle(Me, True)

        ODS = QueryBuilder.GetQueryDataSet(SQLTEXT, LoadKasaHareketFieldCount, C_ISLEM_TURU, KasaFromToDate, Me)

        LoadDataGridView(ODS, Me)

        ElleFen.SelectionLoader.FormKilitle(Me, False)
    End Sub

#End Region

End Class
End Namespace
