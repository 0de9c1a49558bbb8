' Lets the user set filters for a search over cash box movements and hands the results to
' KASA_ANA. Load fills the operation type, account, cash box and bank combos from queries run
' through ElleFen.BuilderSettings.SplitMenu, and puts a blank entry at the top of each. Button_Ara
' turns the selections into strings, leaving any filter empty when its combo shows that blank
' entry. It then passes them to KASA_HAREKET_ARA, gives the DataSet to KASA_ANA.HAREKETLERI_GOSTER
' and disposes this form. The shared ElleFen.SelectionLoader.dpi.KASA_HAREKET_SECILEN_KASA_ID
' chooses which operation types load and which cash box starts selected.
Namespace TorvoRio
Public Class KASA_HAREKET_DETAYLI_ARA

    Dim FR As New Class1
    Private Sub KASA_HAREKET_DETAYLI_ARA_FormClosing(ByVal sender As System.Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        Me.Dispose(True)

    End Sub

    Private Sub KASA_HAREKET_DETAYLI_ARA_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Each shortcut calls PerformClick, so a key press runs the same handler as clicking its
        ' button: F2 for cash box, F3 for bank, F4 for account and F5 for search.
        If e.KeyCode = Keys.Escape Then Me.Dispose(True)
        If e.KeyCode = Keys.F4 Then Button_CariSec.PerformClick()
        If e.KeyCode = Keys.F3 Then Button_BankaSec.PerformClick()
        If e.KeyCode = Keys.F5 Then Button_Ara.PerformClick()
        If e.KeyCode = Keys.F2 Then Button_KasaSec.PerformClick()
    End Sub
    Private Sub KASA_HAREKET_DETAYLI_ARA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ElleFen.SelectionLoader.FormEfekt(Me, True)

        Dim dt As DataSet = New DataSet
        ' The operation type list is limited to the shared selected cash box; with an id of 3 the
        ' query ends in "WHERE KASA_ID=3".
        Dim SQLQUERY As String = "SELECT ISLEM_ADI FROM GNL_ISLEM_TURLERI WHERE KASA_ID=" & ElleFen.SelectionLoader.dpi.KASA_HAREKET_SECILEN_KASA_ID
        If SQLQUERY Is Nothing Then SQLQUERY = ""
        dt = ElleFen.BuilderSettings.SplitMenu(SQLQUERY)
        Combo_IslemTuru.Items.Clear()
        ' The empty item at index 0 means that after SelectedIndex = 0, Combo_IslemTuru.Text is ""
        ' and Button_Ara sends no operation type filter.
        Combo_IslemTuru.Items.Add("")
        If dt.Tables(0).Rows.Count > 0 Then
            FR.COMBO_DOLDUR(Combo_IslemTuru, dt, "ISLEM_ADI", True, False)
        End If
        Combo_IslemTuru.SelectedIndex = 0

        Dim dtCari As DataSet = New DataSet
        dtCari = ElleFen.BuilderSettings.SplitMenu("SELECT CARI_ID, CARI_ADI FROM CAR_CARI_KUNYE ORDER BY CARI_ADI")
        Dim DR As DataRow = BOS_SATIR
        If dtCari.Tables(0).Rows.Count > 0 Then
            ' A placeholder row with id "0" and an empty name is inserted at position 0.
            ' Button_Ara reads SelectedValue 0 as no filter. If the query returns no rows, the
            ' combo is never bound.
            DR = dtCari.Tables(0).NewRow()
            dtCari.Tables(0).Rows.InsertAt(DR, 0)
            dtCari.Tables(0).Rows(0).Item("CARI_ID") = "0"
            dtCari.Tables(0).Rows(0).Item("CARI_ADI") = ""
            Combo_Cari.DataSource = dtCari.Tables(0)
            Combo_Cari.DisplayMember = "CARI_ADI"
            Combo_Cari.ValueMember = "CARI_ID"
        End If

        Dim dtKasa As DataSet = New DataSet
        dtKasa = ElleFen.BuilderSettings.SplitMenu("SELECT KASA_ID, KASA_ADI FROM PAR_KASA ORDER BY KASA_ADI")
        DR = BOS_SATIR
        If dtKasa.Tables(0).Rows.Count > 0 Then
            ' This uses the same id "0" placeholder as the account list, so Combo_Kasa can also be
            ' left unfiltered.
            DR = dtKasa.Tables(0).NewRow()
            dtKasa.Tables(0).Rows.InsertAt(DR, 0)
            dtKasa.Tables(0).Rows(0).Item("KASA_ID") = "0"
            dtKasa.Tables(0).Rows(0).Item("KASA_ADI") = ""
            Combo_Kasa.DataSource = dtKasa.Tables(0)
            Combo_Kasa.DisplayMember = "KASA_ADI"
            Combo_Kasa.ValueMember = "KASA_ID"
        End If

        Dim dtBanka As DataSet = New DataSet
        dtBanka = ElleFen.BuilderSettings.SplitMenu("SELECT BANKA_ID, BANKA_ADI FROM PAR_BANKA ORDER BY BANKA_ADI")
        DR = BOS_SATIR
        If dtBanka.Tables(0).Rows.Count > 0 Then
            ' This uses the same id "0" placeholder for banks.
            DR = dtBanka.Tables(0).NewRow()
            dtBanka.Tables(0).Rows.InsertAt(DR, 0)
            dtBanka.Tables(0).Rows(0).Item("BANKA_ID") = "0"
            dtBanka.Tables(0).Rows(0).Item("BANKA_ADI") = ""
            Combo_Banka.DataSource = dtBanka.Tables(0)
            Combo_Banka.DisplayMember = "BANKA_ADI"
            Combo_Banka.ValueMember = "BANKA_ID"
        End If

        ' The cash box is preselected only when the shared id is positive. Otherwise the
        ' placeholder at index 0 stays selected.
        If ElleFen.SelectionLoader.dpi.KASA_HAREKET_SECILEN_KASA_ID > 0 Then Combo_Kasa.SelectedValue = ElleFen.SelectionLoader.dpi.KASA_HAREKET_SECILEN_KASA_ID
        Combo_Filtre.SelectedIndex = 0
    End Sub
    Private Sub Text_IslemNo_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Text_IslemNo.KeyPress
        FR.SADECE_RAKAM(Text_IslemNo, sender, e)
    End Sub
    Private Sub Button_Vazgec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Dispose(True)
    End Sub
    Private Sub Button_Ara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Ara.Click
        Dim FILTRE As String = String.Empty
        ' The check compares display text. Item 1 gives "GIRIS" and item 2 gives "CIKIS". Any
        ' other choice, including index 0 set in Load, leaves FILTRE empty.
        If Combo_Filtre.Text = Combo_Filtre.Items(1) Then
            FILTRE = "GIRIS"
        ElseIf Combo_Filtre.Text = Combo_Filtre.Items(2) Then
            FILTRE = "CIKIS"
        End If
        Dim TARIH1 As String = String.Empty
        Dim TARIH2 As String = String.Empty
        If Check_TarihEkle.Checked Then
            ' Each bound covers whole days. For example, picking the same date in both pickers
            ' gives that date from 00:00:00 to 23:59:59. When the box is unchecked, both strings
            ' stay empty.
            TARIH1 = TARIH_CEVIR(DT_TARIH1.Value.ToShortDateString()) & " 00:00:00"
            TARIH2 = TARIH_CEVIR(DT_TARIH2.Value.ToShortDateString()) & " 23:59:59"
        End If
        Dim CARI As String = String.Empty
        Dim BANKA As String = String.Empty
        Dim KASA As String = String.Empty
        ' A selection of the placeholder id 0 leaves its string empty. Any other id is passed on
        ' as text.
        If Not (Combo_Cari.SelectedValue = 0) Then CARI = CStr(Combo_Cari.SelectedValue)
        If Not (Combo_Kasa.SelectedValue = 0) Then KASA = CStr(Combo_Kasa.SelectedValue)
        If Not (Combo_Banka.SelectedValue = 0) Then BANKA = CStr(Combo_Banka.SelectedValue)
        ' This form stays locked while the search runs, and it is disposed afterwards rather than
        ' unlocked.
        ElleFen.SelectionLoader.FormKilitle(Me, True)
        Dim DS As DataSet = New DataSet
        DS = KASA_HAREKET_ARA(ElleFen.Baglanti.SqlCon, KASA, TARIH1, TARIH2, Text_IslemNo.Text, Combo_IslemTuru.Text, FILTRE, CARI, BANKA, Text_Aciklama.Text)
        My.Forms.KASA_ANA.HAREKETLERI_GOSTER(DS)
        ' Unlocks KASA_ANA after it has been given the new results, just before this form goes
        ' away.
        ElleFen.SelectionLoader.FormKilitle(My.Forms.KASA_ANA, False)
        Me.Dispose(True)
    End Sub
    Private Sub Button_KasaSec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_KasaSec.Click
        ' The shared mode is set to SECIM before ShowDialog, so it is in place when the selection
        ' dialog opens.
        KASAKARTI_SEC.FORM_MODU = KASAKARTI_SEC.FORM_MODLARI.SECIM
        Dim DR As DialogResult = My.Forms.KASAKARTI_SEC.ShowDialog()
    End Sub
    Private Sub Button_BankaSec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_BankaSec.Click
        BANKA_SEC.FORM_MODU = BANKA_SEC.FORM_MODLARI.SECIM
        Dim DR As DialogResult = My.Forms.BANKA_SEC.ShowDialog()
    End Sub
    Private Sub Button_CariSec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CariSec.Click
        CARI_SEC.FORM_MODU = CARI_SEC.FORM_MODLARI.SECIM
        Dim DR As DialogResult = My.Forms.CARI_SEC.ShowDialog()
    End Sub
End Class
End Namespace
