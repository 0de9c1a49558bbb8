' A Windows Forms dialog that collects filters for a detailed account-movement search, runs
' CARI_HAREKETLER_LISTESI_DETAYLI_QUERY with them, and passes the resulting DataSet to
' CARI_FRM.SplitMenu. On load it fills the type, account, group, cash and bank combos from named
' SQL queries. In each bound account, cash and bank table, the first row becomes a blank entry
' with code "0". The search handler turns that "0" into an empty string, and it builds whole-day
' date bounds only when the date box is checked. Function keys stand in for the picker and search
' buttons.
Namespace TorvoRio
Public Class CARI_HAREKET_DETAYLI_ARA
    ''' <summary>
    ''' Shared helper used by Load to fill the transaction-type and group combos through
    ''' COMBO_DOLDUR.
    ''' </summary>
    Private myDoldur As New Class1

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click

        AT_FRMCONTROL_KAPAT(False)

    End Sub


    Private Sub Button_Ara_Click(sender As Object, e As EventArgs) Handles Button_Ara.Click
        Dim Filtre_ As String = ""
        ' Item 1 maps to FILTRE_1 and item 2 to FILTRE_2. Item 0, selected on load, or any other
        ' text leaves Filtre_ empty.
        If Combo_Filtre.Text = Combo_Filtre.Items(1) Then
            Filtre_ = "FILTRE_1"
        ElseIf Combo_Filtre.Text = Combo_Filtre.Items(2) Then
            Filtre_ = "FILTRE_2"
        End If
        Dim Tarih1_ As String = ""
        Dim Tarih2_ As String = ""
        Dim Cari_, Kasa_, Banka_ As String
        Dim Sonuc_ As DataSet
        Dim Tarih_ As Date

        ' The bounds cover whole days, from the start of the first date to the last second of the
        ' second. For example, picking 5 and 7 March at any times gives the date of 5 March plus "
        ' 00:00:00" and the date of 7 March plus " 23:59:59". Unchecked, both stay empty strings.
        If Check_TarihEkle.Checked Then
            Tarih_ = DT_TARIH1.Value
            Tarih1_ = CStr(Tarih_.Date) & " 00:00:00"
            Tarih_ = DT_TARIH2.Value
            Tarih2_ = CStr(Tarih_.Date) & " 23:59:59"
        End If

        Cari_ = ""
        Kasa_ = ""
        Banka_ = ""
        ' The placeholder row set up in Load has code "0", so choosing it sends an empty string,
        ' which leaves that field unfiltered.
        If Not Combo_Cari.SelectedValue = 0 Then Cari_ = CStr(Combo_Cari.SelectedValue)
        If Not Combo_Kasa.SelectedValue = 0 Then Kasa_ = CStr(Combo_Kasa.SelectedValue)
        If Not Combo_Banka.SelectedValue = 0 Then Banka_ = CStr(Combo_Banka.SelectedValue)

        AT_FORM_BEKLE(Me, True)
        Sonuc_ = New DataSet
        Sonuc_ = ElleFen.SelectionLoader.dpb.CARI_HAREKETLER_LISTESI_DETAYLI_QUERY(Cari_, Tarih1_, Tarih2_, Text_IslemNo.Text, Combo_IslemTuru.Text,
                 Combo_CariGrup.Text, Filtre_, Kasa_, Banka_, Text_Aciklama.Text)
        ' Results are shown in CARI_FRM and this form is closed only when SeciliPathStack is 0;
        ' otherwise the dialog stays open.
        If ElleFen.StoreFactory.SeciliPathStack = 0 Then
            CARI_FRM.SplitMenu(Sonuc_)
            AT_FRMCONTROL_KAPAT(False)
        End If
        AT_FORM_BEKLE(CARI_FRM, False)
    End Sub

    Private Sub CARI_HAREKET_DETAYLI_ARA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        AT_FRMCONTROL_KAPAT(False)
    End Sub

    Private Sub CARI_HAREKET_DETAYLI_ARA_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F5, F6 and F7 open the account, cash and bank pickers, F2 runs the search, and Escape
        ' closes the dialog.
        If e.KeyCode = Keys.F5 Then Button_CariSec.PerformClick()
        If e.KeyCode = Keys.F7 Then Button_BankaSec.PerformClick()
        If e.KeyCode = Keys.F6 Then Button_KasaSec.PerformClick()
        If e.KeyCode = Keys.F2 Then Button_Ara.PerformClick()
        If e.KeyCode = Keys.Escape Then AT_FRMCONTROL_KAPAT(False)
    End Sub

    Private Sub CARI_HAREKET_DETAYLI_ARA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AT_FORM_HAZIRLA(Me, True)
        Dim IslemTurleri_ As DataSet = New DataSet
        ' An ID of -1 or 0 means no preselected account and loads every transaction type.
        ' Otherwise the ID is appended to the query name to load that account's types.
        If ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID = -1 Or ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID = 0 Then
            IslemTurleri_ = AT_SQL_DATASET("ISLEM_TURU_SORGUSU")
        Else
            IslemTurleri_ = AT_SQL_DATASET("ISLEM_TURU_CARI_SORGUSU" & CStr(ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID))
        End If
        Combo_IslemTuru.Items.Clear()
        ' The empty first item makes index 0 mean no type filter. The query rows are added only
        ' when there are any.
        Combo_IslemTuru.Items.Add("")
        If IslemTurleri_.Tables(0).Rows.Count > 0 Then
            myDoldur.COMBO_DOLDUR(Combo_IslemTuru, IslemTurleri_, "ISLEM_TURU", True, False)
        End If
        Combo_IslemTuru.SelectedIndex = 0

        Dim Cariler_ As DataSet = New DataSet
        Cariler_ = AT_SQL_DATASET("CARI_SORGUSU")
        Dim Satir_ As DataRow = Nothing
        If Cariler_.Tables(0).Rows.Count > 0 Then
            ' The first returned row is overwritten rather than a new row inserted, so it becomes
            ' the blank entry that Button_Ara_Click reads as no filter.
            Cariler_.Tables(0).Rows(0)("CARI_KOD") = "0"
            Cariler_.Tables(0).Rows(0)("CARI_ADI") = ""
            Combo_Cari.DataSource = Cariler_.Tables(0)
            Combo_Cari.DisplayMember = "CARI_ADI"
            Combo_Cari.ValueMember = "CARI_KOD"
        End If

        Dim CariGruplari_ As DataSet = New DataSet
        CariGruplari_ = AT_SQL_DATASET("CARI_GRUP_SORGUSU")
        Combo_CariGrup.Items.Clear()
        Combo_CariGrup.Items.Add("")
        ' Unlike the other combos, this fill runs even when the group query returns no rows.
        myDoldur.COMBO_DOLDUR(Combo_CariGrup, CariGruplari_, "GRUP_KOD", True, False)
        Combo_CariGrup.SelectedIndex = 0

        Dim Kasalar_ As DataSet = New DataSet
        Kasalar_ = AT_SQL_DATASET("KASA_SORGUSU")
        Satir_ = Nothing
        If Kasalar_.Tables(0).Rows.Count > 0 Then
            ' The same blank-entry rewrite as for accounts; the bank table below gets it too.
            Kasalar_.Tables(0).Rows(0)("KASA_KOD") = "0"
            Kasalar_.Tables(0).Rows(0)("KASA_ADI") = ""
            Combo_Kasa.DataSource = Kasalar_.Tables(0)
            Combo_Kasa.DisplayMember = "KASA_ADI"
            Combo_Kasa.ValueMember = "KASA_KOD"
        End If

        Dim Bankalar_ As DataSet = New DataSet
        Bankalar_ = AT_SQL_DATASET("BANKA_SORGUSU")
        Satir_ = Nothing
        If Bankalar_.Tables(0).Rows.Count > 0 Then
            Bankalar_.Tables(0).Rows(0)("BANKA_KOD") = "0"
            Bankalar_.Tables(0).Rows(0)("BANKA_ADI") = ""
            Combo_Banka.DataSource = Bankalar_.Tables(0)
            Combo_Banka.DisplayMember = "BANKA_ADI"
            Combo_Banka.ValueMember = "BANKA_KOD"
        End If

        ' Preselecting the passed account has to come after the account table is bound, since it
        ' matches against CARI_KOD values.
        If ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID > 0 Then Combo_Cari.SelectedValue = ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID
        Combo_Filtre.SelectedIndex = 0
    End Sub


    Private Sub Text_IslemNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_IslemNo.KeyPress
    End Sub

    Private Sub Button_CariSec_Click(sender As Object, e As EventArgs) Handles Button_CariSec.Click
        ' myFormSayi is set to 1001 before AT_FORM_AY opens the picker form; the returned
        ' DialogResult is not used.
        CARI_FRM.myFormSayi = 1001
        Dim ac As DialogResult = AT_FORM_AY(CARI_FRM)
    End Sub

    Private Sub Button_KasaSec_Click(sender As Object, e As EventArgs) Handles Button_KasaSec.Click
        KASA_FRM.myFormSayi = 1001
        Dim ac As DialogResult = AT_FORM_AY(KASA_FRM)
    End Sub

    Private Sub Button_BankaSec_Click(sender As Object, e As EventArgs) Handles Button_BankaSec.Click
        BANKA_FRM.myFormSayi = 1001
        Dim ac As DialogResult = AT_FORM_AY(BANKA_FRM)
    End Sub
End Class
End Namespace
