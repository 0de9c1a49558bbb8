' Implements a stock picker form that lists stock records from STOK_LISTESI in a grid and hands
' the chosen row to whichever form opened it. Opening the form restores saved layout and runs the
' query once, and closing saves the layout back. The search text either loads every stock or
' filters on many text columns, and the load routine fills the grid and highlights the quantity
' cell. Selecting a row, by button, Ctrl+Enter, F2 or double click, routes the row's ID, code or
' name to an invoice or order form, based on StubFactory.cbc, and then disposes this form.
Imports ElleFen

Namespace TorvoRio
Public Class STOK_SEC
    ''' <summary>
    ''' Formats the purchase and sale prices in each grid row as money (FORMATLAMATIPI.PARA).
    ''' </summary>
    Dim FIRMA_BAKIYE_OZELLIKLERI As New Class1
    Public STOK_SECIM_GUNCELLE_IZIN As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' SelectionChanged is attached here in code rather than through a Handles clause.
        AddHandler DGV_STOK.SelectionChanged, AddressOf DGV_STOK_SelectionChanged
    End Sub

    Private Sub STOK_SEC_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, DGV_STOK)       'Grid settings are saved
        ' These two calls pair with the FORM_ACILIRKEN calls in Load, so what Load restores is
        ' what was saved here.
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
        Me.Dispose(True)
    End Sub

    Private Sub STOK_SEC_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F5 Then BTN_SORGULA.PerformClick()
        If e.KeyCode = Keys.Escape Then Me.Dispose(True)
        ' And binds tighter than Or, so this fires on F2 alone or on Ctrl+Enter; a plain Enter is
        ' left to AcceptButton.
        If e.KeyCode = Keys.F2 Or e.Control And e.KeyCode = Keys.Enter Then Button_Sec.PerformClick()
    End Sub

    Private Sub STOK_SEC_Load(sender As Object, e As EventArgs) Handles MyBase.Load         'Form_Load Sub-Procedure is called
        FormEfekt(Me, True)
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN(Me, DGV_STOK)
        ' Saved layout is restored before GRID_AYARLA and before any rows exist, so the query
        ' below fills a grid that is already shaped.
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN_AYARLAR(Me)
        ElleFen.SelectionLoader.dor.GRID_AYARLA(DGV_STOK)
        Me.CancelButton = Button_Vazgec
        BTN_SORGULA.PerformClick()                               'Stock list is loaded on opening
    End Sub

    Private Sub DGV_STOK_ColumnAdded(sender As Object, e As DataGridViewColumnEventArgs) Handles DGV_STOK.ColumnAdded

    End Sub

    Public Sub STOK_SEC_LISTESI_YUKLE(ByVal DSX As DataSet)
        ' Rows are cleared first so that the row added in pass i sits at index i, which the
        ' highlighting below reads back.
        DGV_STOK.Rows.Clear()

        If DSX.Tables(0).Rows.Count = 0 Then       'Grid is cleared if the retrieved table has no rows
            DGV_STOK.Rows.Clear()
        Else
            Dim Count As Integer = DSX.Tables(0).Rows.Count - 1         'Counter variable is declared as Integer, it is equals of counting retrieved data table rows

            For i As Integer = 0 To Count
                With DGV_STOK
                    ' The order of values must match the grid's column order: ID, KODU, ADI,
                    ' BIRIM, MIKTAR, KDV, then the two formatted prices, so MIKTAR lands in cell
                    ' 4.
                    Dim COLOR_ROW As Integer = .Rows.Add(DSX.Tables(0).Rows(i).Item("ID"), DSX.Tables(0).Rows(i).Item("KODU"), DSX.Tables(0).Rows(i).Item("ADI"), DSX.Tables(0).Rows(i).Item("BIRIM"), DSX.Tables(0).Rows(i).Item("MIKTAR"), DSX.Tables(0).Rows(i).Item("KDV"), FIRMA_BAKIYE_OZELLIKLERI.FORMATLA(CDec(DSX.Tables(0).Rows(i).Item("ALIS_FIYATI")), Class1.FORMATLAMATIPI.PARA), FIRMA_BAKIYE_OZELLIKLERI.FORMATLA(CDec(DSX.Tables(0).Rows(i).Item("SATIS_FIYATI")), Class1.FORMATLAMATIPI.PARA))

                    ' The two highlight checks cannot both match: a quantity of 0 turns yellow,
                    ' and a quantity such as -3 turns red.
                    If dog.STOK_BITEN_STOKLARI_VURGULA = True Then         'If STOK_BITEN_STOKLARI_VURGULA parameter is true=>
                        If CDbl(DGV_STOK.Rows(i).Cells(4).Value) = 0 Then
                            DGV_STOK.Rows(i).Cells(4).Style.BackColor = Color.Yellow
                        End If
                    End If

                    If dog.STOK_EKSI_STOKLARI_VURGULA = True Then          'If STOK_EKSI_STOKLARI_VURGULA parameter is true=>
                        If CDbl(DGV_STOK.Rows(i).Cells(4).Value) < 0 Then
                            DGV_STOK.Rows(i).Cells(4).Style.BackColor = Color.Red
                        End If
                    End If
                End With
            Next
            DGV_STOK.Focus()
        End If
    End Sub

    Private Sub BTN_SORGULA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_SORGULA.Click
        Dim ID As String = Nothing
        Dim KODU As String = Trim(TEXT1.Text)
        Dim STOK_DS As DataSet = New DataSet

        ' An empty box equals Nothing in VB string comparison, so empty text lists everything;
        ' text of only spaces still takes the search branch.
        If TEXT1.Text = Nothing Then
            STOK_DS = SorguDataSet("SELECT * FROM STOK_LISTESI ORDER BY KODU")     'All stocks are listed
            Me.STOK_SEC_LISTESI_YUKLE(STOK_DS)
        Else
            STOK_DS = New DataSet
            ' The term is uppercased and single quotes are doubled so it sits inside the quoted
            ' LIKE literals, e.g. "vida" becomes VIDA and matches any row where one of the listed
            ' columns contains VIDA.
            Dim ARANAN As String = Replace(UCase(TEXT1.Text), "'", "''")

            STOK_DS = SorguDataSet("SELECT * FROM STOK_LISTESI WHERE UPPER(KODU) LIKE '%" & ARANAN &
                                  "%' OR UPPER(ADI) LIKE '%" & ARANAN &
                                  "%' OR UPPER(BARKOD) LIKE '%" & ARANAN &
                                  "%' OR UPPER(BARKOD2) LIKE '%" & ARANAN &
                                  "%' OR UPPER(BARKOD3) LIKE '%" & ARANAN &
                                  "%' OR UPPER(MALZEME_ACIKLAMASI) LIKE '%" & ARANAN &
                                  "%' OR UPPER(BIRIM) LIKE '%" & ARANAN &
                                  "%' OR UPPER(GRUBU) LIKE '%" & ARANAN &
                                  "%' OR UPPER(ALT_GRUBU) LIKE '%" & ARANAN &
                                  "%' OR UPPER(MARKA) LIKE '%" & ARANAN &
                                  "%' OR UPPER(MODEL) LIKE '%" & ARANAN &
                                  "%' OR UPPER(RAF_NO) LIKE '%" & ARANAN &
                                  "%' OR UPPER(URETICI_KODU) LIKE '%" & ARANAN &
                                  "%' OR UPPER(OZEL_KOD1) LIKE '%" & ARANAN &
                                  "%' OR UPPER(OZEL_KOD2) LIKE '%" & ARANAN &
                                  "%' OR UPPER(OZEL_KOD3) LIKE '%" & ARANAN &
                                  "%' OR UPPER(ACIKLAMA) LIKE '%" & ARANAN & "%'")

            ' Selecting the text lets the next keystroke replace the old term.
            TEXT1.SelectAll()
            Me.STOK_SEC_LISTESI_YUKLE(STOK_DS)
        End If
    End Sub

    Private Sub Button_Sec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Sec.Click
        If DGV_STOK.Rows.Count = 0 Then
        Else
            If DGV_STOK.SelectedRows.Count = 0 Then Exit Sub
            ' Row ID 0 counts as no selection.
            If DGV_STOK.CurrentRow.Cells(0).Value = 0 Then Exit Sub

            Dim STOK_ARA_DS As DataSet = New DataSet
            STOK_ARA_DS = SorguDataSet("SELECT * FROM STOK_LISTESI ORDER BY KODU")
            ' This full list is later bound to the order form's combo boxes, so an empty table
            ' stops the selection.
            If STOK_ARA_DS.Tables(0).Rows.Count = 0 Then Exit Sub

            Select Case StubFactory.cbc
                Case STOK_SECIM_TIPLERI.FATURA
                    ' FATURA_STOK_EKLE_GUNCELLE 1 adds the stock card by ID and 2 replaces the
                    ' current one; any other value does nothing, yet the form still closes below.
                    If My.Forms.Fatura_Ekle.FATURA_STOK_EKLE_GUNCELLE = 1 Then
                        My.Forms.Fatura_Ekle.STOK_KARTINI_EKLE(CInt(DGV_STOK.CurrentRow.Cells(0).Value))
                    ElseIf My.Forms.Fatura_Ekle.FATURA_STOK_EKLE_GUNCELLE = 2 Then
                        My.Forms.Fatura_Ekle.STOK_KATINI_DEGISTIR(CInt(DGV_STOK.CurrentRow.Cells(0).Value), True)
                    End If
                Case STOK_SECIM_TIPLERI.STOK_LISTESI

                Case STOK_SECIM_TIPLERI.SIPARIS_STOK_KODU
                    ' The combo box gets the full stock table first, then its text is set to the
                    ' chosen row's code, cell 1, so the text matches an item in the new list.
                    My.Forms.SIPARISLER.CB_STOK_KODU.DataSource = STOK_ARA_DS.Tables(0)
                    My.Forms.SIPARISLER.CB_STOK_KODU.Text = CStr(DGV_STOK.CurrentRow.Cells(1).Value)
                Case STOK_SECIM_TIPLERI.SIPARIS_STOK_ADI
                    ' Same as the code case, using the name in cell 2.
                    My.Forms.SIPARISLER.CB_STOK_ADI.DataSource = STOK_ARA_DS.Tables(0)
                    My.Forms.SIPARISLER.CB_STOK_ADI.Text = CStr(DGV_STOK.CurrentRow.Cells(2).Value)
            End Select

            ' Every case, including STOK_LISTESI which does nothing, ends by disposing the form.
            Me.Dispose(True)
        End If
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Vazgec.Click
        Me.Dispose(True)          'Closes the Form Stock
    End Sub

    Private Sub DGV_STOK_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGV_STOK.CellContentClick

    End Sub

    Private Sub DGV_STOK_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGV_STOK.CellDoubleClick
        If DGV_STOK.Rows.Count = 0 Then
            Exit Sub
        Else
            ' A row with no ID is ignored; otherwise a double click works like the select button.
            If DGV_STOK.CurrentRow.Cells(0).Value = Nothing Then
                Exit Sub
            Else
                Button_Sec.PerformClick()
            End If
        End If
    End Sub

    Private Sub TEXT1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TEXT1.TextChanged
        ' While typing, Enter runs the search; leaving the box, below, switches Enter back to
        ' selection.
        Me.AcceptButton = BTN_SORGULA     'Enter starts the search while typing
    End Sub

    Private Sub Button_DetayliAra_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_DetayliAra.Click
        ' The mode is set before the dialog opens so the detailed search form knows it was started
        ' from stock selection.
        MODULEBANKA.DETAYLI_ARA_TIPI = DETAYLI_ARA_TIPLERI.STOK_SECIMI

        Dim SONUC As DialogResult = My.Forms.STOK_DETAYLI_ARA.ShowDialog()
    End Sub

    Private Sub TEXT1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles TEXT1.LostFocus
        Me.AcceptButton = Button_Sec  'Enter selects the stock after leaving the search box
    End Sub

    Private Sub TEXT1_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles TEXT1.GotFocus

    End Sub

    Private Sub DGV_STOK_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DGV_STOK.MouseDown
        ' The left and right buttons pass different arguments to IMLEC_AYARLA; other buttons skip
        ' that call, but the enable below runs for every button.
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                Call IMLEC_AYARLA("Hand")
            Case System.Windows.Forms.MouseButtons.Right
                Call IMLEC_AYARLA("No")
        End Select
        DGV_STOK.Controls(1).Enabled = True
    End Sub

    Private Sub BTN_EKLE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_EKLE.Click
        ' The opening mode is set before the dialog opens so the stock card starts as a new
        ' record.
        STOK_KARTI_ACILIS_TIPI = STOK_KARTI_ACILIS_TIPLERI.YENI_KAYIT

        Dim SONUC As DialogResult = My.Forms.STOK_EKLE.ShowDialog()
    End Sub

End Class
End Namespace
