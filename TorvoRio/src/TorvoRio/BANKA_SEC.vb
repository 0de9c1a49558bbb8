' A picker form for bank accounts. It searches the BANKA table for a typed fragment, lists the
' matches in DGV_BANKA, and on selection writes the chosen account number into a bank combo box on
' whichever form the shared ConfigOptions.SeciliProcessQueue mode names. Loading applies
' permissions, restores the saved grid and form layout and the theme, then runs a search so the
' grid is filled when first shown. Cancel, Escape and a finished selection set Visible to False,
' and closing saves the layout first. The Enter key (AcceptButton) is switched between search and
' select as focus moves, so Enter searches from the text box and selects from the grid.
Imports ElleFen

Namespace TorvoRio
Public Class BANKA_SEC

    Private SINIF As New Class1

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the first table of DS. Values are added by position, so the grid's
    ''' column order must be ID, HESAP_NO, HESAP_ADI, HESAP_TURU, BAKIYE. Button_Sec reads cell 0 as
    ''' the ID and cell 1 as the account number. An empty table leaves the grid cleared and does not
    ''' move focus.
    ''' </summary>
    Public Sub BANKA_KARTLAR_LISTESI_YUKLE(ByVal DS As DataSet)
        DGV_BANKA.Rows.Clear()
        If DS.Tables(0).Rows.Count = 0 Then Exit Sub
        For K As Integer = 0 To DS.Tables(0).Rows.Count - 1
            Me.DGV_BANKA.Rows.Add(DS.Tables(0).Rows(K).Item("ID"),
                                    DS.Tables(0).Rows(K).Item("HESAP_NO"),
                                    DS.Tables(0).Rows(K).Item("HESAP_ADI"),
                                    DS.Tables(0).Rows(K).Item("HESAP_TURU"),
                                    DS.Tables(0).Rows(K).Item("BAKIYE"))
        Next
        DGV_BANKA.Focus()
    End Sub

    Private Sub BTN_SORGULA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_SORGULA.Click
        Dim ARANAN As String = Trim(TEXT1.Text)
        Dim DS As DataSet = New DataSet
        ' The untrimmed input is uppercased and each single quote is doubled, so it stays inside
        ' the string literal: o'k becomes LIKE '%O''K%'. A row matches if the fragment appears
        ' anywhere in any of the five columns. The newest IDs come first. An empty box yields LIKE
        ' '%%', which matches every row that has a non-null value in one of those columns.
        DS = ElleFen.SorguDataSet("SELECT * FROM BANKA WHERE UPPER(HESAP_NO) LIKE '%" & UCase(TEXT1.Text).Replace("'", "''") &
                            "%' OR UPPER(HESAP_ADI) LIKE '%" & UCase(TEXT1.Text).Replace("'", "''") &
                            "%' OR UPPER(HESAP_TURU) LIKE '%" & UCase(TEXT1.Text).Replace("'", "''") &
                            "%' OR UPPER(BANKA_ADI) LIKE '%" & UCase(TEXT1.Text).Replace("'", "''") &
                            "%' OR UPPER(SUBE_ADI) LIKE '%" & UCase(TEXT1.Text).Replace("'", "''") &
                            "%' ORDER BY ID DESC")
        ' Selects the text so the next keystroke replaces the old search term.
        TEXT1.SelectAll()
        BANKA_KARTLAR_LISTESI_YUKLE(DS)
    End Sub

    Private Sub BANKA_SEC_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        GRID_AYAR_KAYDET(AYAR_DOSYASI, Me, DGV_BANKA)
        FORM_AYAR_KAYDET(AYAR_DOSYASI, Me)
        Me.Visible = False
    End Sub

    Private Sub BANKA_SEC_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F5 Then BTN_SORGULA.PerformClick()
        If e.KeyCode = Keys.Escape Then Me.Visible = False
        ' And binds tighter than Or, so this reads as F2 Or (Ctrl And Enter). Ctrl+Enter selects
        ' from anywhere on the form, while a plain Enter follows AcceptButton.
        If e.KeyCode = Keys.F2 Or e.Control And e.KeyCode = Keys.Enter Then Button_Sec.PerformClick()
    End Sub

    Private Sub BANKA_SEC_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        YETKI_UYGULA(ElleFen.SelectionLoader.dof, Me, True, BTN_SORGULA, Button_Vazgec)
        GRID_AYAR_YUKLE(AYAR_DOSYASI, Me, DGV_BANKA)
        FORM_AYAR_YUKLE(AYAR_DOSYASI, Me)
        SUTUN_AYAR_YUKLE(AYAR_DOSYASI, DGV_BANKA)
        FORM_TEMA_UYGULA(Me, True)
        ' Runs the search with whatever TEXT1 holds, so the list is ready on first display.
        BTN_SORGULA.PerformClick()
    End Sub

    Private Sub TEXT1_TextChanged(sender As Object, e As EventArgs) Handles TEXT1.TextChanged
        Me.AcceptButton = BTN_SORGULA
    End Sub

    Private Sub TEXT1_GotFocus(sender As Object, e As EventArgs) Handles TEXT1.GotFocus
        Me.AcceptButton = BTN_SORGULA
    End Sub

    Private Sub DGV_BANKA_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_BANKA.CellDoubleClick
        If DGV_BANKA.Rows.Count = 0 Then Exit Sub
        ' Skips rows with an empty first cell, such as the grid's blank new row, so a double-click
        ' there selects nothing.
        If DGV_BANKA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Button_Sec.PerformClick()
    End Sub

    Private Sub DGV_BANKA_GotFocus(sender As Object, e As System.EventArgs) Handles DGV_BANKA.GotFocus
        Me.AcceptButton = Button_Sec
    End Sub

    Private Sub DGV_BANKA_LostFocus(sender As Object, e As System.EventArgs) Handles DGV_BANKA.LostFocus
        Me.AcceptButton = BTN_SORGULA
    End Sub

    Private Sub Button_Sec_Click(sender As Object, e As System.EventArgs) Handles Button_Sec.Click
        If DGV_BANKA.CurrentRow Is Nothing Then Exit Sub
        ' This reloads the whole BANKA table ordered by account number, not the filtered grid. The
        ' target combo therefore offers every account, and its Text is then set to the chosen
        ' row's account number from cell 1.
        If DGV_BANKA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Dim DS As DataSet = New DataSet
        DS = ElleFen.SorguDataSet("SELECT * FROM BANKA ORDER BY HESAP_NO")
        If DS.Tables(0).Rows.Count = 0 Then Exit Sub
        ' The caller sets this mode before showing the form, and it picks which form and combo
        ' receive the account. Several modes share a target; for example, ALIS_FATURA,
        ' SATIS_FATURA, POS_TAHSILAT and KREDI_KARTI all fill FATURA_HAREKET.Combo_Banka.
        Select Case ElleFen.ConfigOptions.SeciliProcessQueue
            Case MODULEBANKA.SECIM_TURU.CARI_KART
                CARI_HAREKET_EKLE.Combo_Banka.DataSource = DS.Tables(0)
                CARI_HAREKET_EKLE.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.CARI_KASA
                CARI_HAREKET_EKLE.Combo_Banka.DataSource = DS.Tables(0)
                CARI_HAREKET_EKLE.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.BANKA_VIRMAN
                ' For a transfer, both combos get the same table. KAYIT 1 fills the first combo's
                ' text and KAYIT 2 the second's. Any other KAYIT value binds both combos but sets
                ' no text.
                BANKA_HAREKET_EKLE.Combo_Banka1.DataSource = DS.Tables(0)
                BANKA_HAREKET_EKLE.Combo_Banka2.DataSource = DS.Tables(0)
                If BANKA_HAREKET_EKLE.KAYIT = 1 Then BANKA_HAREKET_EKLE.Combo_Banka1.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
                If BANKA_HAREKET_EKLE.KAYIT = 2 Then BANKA_HAREKET_EKLE.Combo_Banka2.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.CEK_GIRIS
                CEK_SENET_EKLE.Combo_Banka.DataSource = DS.Tables(0)
                CEK_SENET_EKLE.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.CEK_CIKIS
                CEK_SENET_HAREKET_EKLE.Combo_Banka.DataSource = DS.Tables(0)
                CEK_SENET_HAREKET_EKLE.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.SENET_GIRIS
                CEK_SENET_EKLE.Combo_Banka.DataSource = DS.Tables(0)
                CEK_SENET_EKLE.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.SENET_CIKIS
                CEK_SENET_HAREKET_EKLE.Combo_Banka.DataSource = DS.Tables(0)
                CEK_SENET_HAREKET_EKLE.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.KREDI_KARTI
                FATURA_HAREKET.Combo_Banka.DataSource = DS.Tables(0)
                FATURA_HAREKET.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.BANKA_HAREKET
                BANKA_HAREKET_EKLE.Combo_Banka1.DataSource = DS.Tables(0)
                BANKA_HAREKET_EKLE.Combo_Banka1.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.POS_TAHSILAT
                FATURA_HAREKET.Combo_Banka.DataSource = DS.Tables(0)
                FATURA_HAREKET.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.MASRAF_FISI
                GIDERLER_HAREKET_EKLE.Combo_Banka.DataSource = DS.Tables(0)
                GIDERLER_HAREKET_EKLE.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.GELIR_FISI
                KASA_HAREKET_EKLE.Combo_Banka.DataSource = DS.Tables(0)
                KASA_HAREKET_EKLE.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.ALIS_FATURA
                FATURA_HAREKET.Combo_Banka.DataSource = DS.Tables(0)
                FATURA_HAREKET.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
            Case MODULEBANKA.SECIM_TURU.SATIS_FATURA
                FATURA_HAREKET.Combo_Banka.DataSource = DS.Tables(0)
                FATURA_HAREKET.Combo_Banka.Text = CStr(DGV_BANKA.CurrentRow.Cells(1).Value)
        End Select
        ' Hides the form after the value has been written, whether or not the mode matched a case.
        Me.Visible = False
    End Sub

    Private Sub DGV_BANKA_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_BANKA.CellContentClick

    End Sub
    Private Sub TEXT1_Enter(sender As Object, e As EventArgs) Handles TEXT1.Enter
        ' WinForms raises Enter before GotFocus, so TEXT1_GotFocus runs after this and sets
        ' AcceptButton back to BTN_SORGULA when the box gains focus.
        Me.AcceptButton = Button_Sec
    End Sub
    Private Sub TEXT1_TextAlignChanged(sender As Object, e As EventArgs) Handles TEXT1.TextAlignChanged

    End Sub

    Private Sub Button_DetayliAra_Click(sender As Object, e As EventArgs) Handles Button_DetayliAra.Click
        ' The shared search kind is set before the modal dialog opens, so that dialog runs with
        ' BANKA as the current kind.
        MODULEBANKA.DETAYLI_ARA_TIPI = DETAYLI_ARA_TURU.BANKA
        Dim SONUC As DialogResult = BANKA_DETAYLI_ARA.ShowDialog()
    End Sub

    Private Sub DGV_BANKA_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DGV_BANKA.MouseDoubleClick
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Console.WriteLine("Sol")
            Case Windows.Forms.MouseButtons.Right
                Console.WriteLine("Sağ")
        End Select
        ' Controls(1) is the grid's second child control, taken by index.
        DGV_BANKA.Controls(1).Enabled = True
    End Sub

    Private Sub BTN_EKLE_Click(sender As Object, e As EventArgs) Handles BTN_EKLE.Click
        ' The opening mode is set to a new record before the card form is shown modally.
        KART_ACILIS_TIPI = KART_ACILIS_TURU.YENI_KAYIT
        Dim SONUC As DialogResult = BANKA_GOSTER.ShowDialog()
    End Sub
End Class
End Namespace
