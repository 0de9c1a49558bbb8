' Collects expense-transaction search criteria from dates, three combo boxes and text boxes, runs
' a detailed query with them and passes the resulting DataSet to the GIDERLER_ANA form. The Load
' handler fills the bank, cash and expense combos, each with an extra first row. The three select
' buttons open picker dialogs after telling each one which form opened it. Closing, Escape and
' Vazgec only hide the form, so the instance and its entered values stay in My.Forms.
Imports TorvoRio.BASLANGIC
Namespace TorvoRio
Public Class GIDER_HAREKET_DETAYLI_ARA

    Private YARDIMCI As New Class1

    Private Sub Button_Ara_Click(sender As Object, e As EventArgs) Handles Button_Ara.Click
        Dim TARIH1 As String = ""
        Dim TARIH2 As String = ""
        Dim GIDER_KODU, BANKA_KODU, KASA_KODU As String
        Dim SONUC As DataSet

        ' Dates are sent only when the checkbox is ticked; otherwise TARIH1 and TARIH2 stay empty
        ' strings in the query call.
        If Check_TarihEkle.Checked Then
            TARIH1 = Format(CDate(DT_TARIH1.Value.ToShortDateString), "")
            TARIH2 = Format(CDate(DT_TARIH2.Value.ToShortDateString), "")
        End If

        GIDER_KODU = ""
        BANKA_KODU = ""
        KASA_KODU = ""

        ' A combo whose SelectedValue is zero contributes an empty code, so that filter is passed
        ' as an empty string.
        If Combo_Gider.SelectedValue <> 0 Then GIDER_KODU = CStr(Combo_Gider.SelectedValue)
        If Combo_Kasa.SelectedValue <> 0 Then KASA_KODU = CStr(Combo_Kasa.SelectedValue)
        If Combo_Banka.SelectedValue <> 0 Then BANKA_KODU = CStr(Combo_Banka.SelectedValue)

        ElleFen.SelectionLoader.FormKilitle(Me, True)
        SONUC = New DataSet
        ' All nine criteria go to the query as strings, including the two amount boxes, with no
        ' parsing done here; the call sits between the two FormKilitle calls.
        SONUC = ElleFen.SelectionLoader.dpb.GIDER_HAREKETLER_DETAYLI_QUERY(GIDER_KODU, TARIH1, TARIH2, Text_IslemNo.Text, KASA_KODU, BANKA_KODU, Text_Aciklama.Text, TextTutar1.Text, Text_Tutar2.Text)
        ElleFen.SelectionLoader.FormKilitle(My.Forms.GIDERLER_ANA, False)

        ' The result reaches GIDERLER_ANA only when GIDER_SEC.ARAMA_YERI is GIDER_HAREKET_LISTESI;
        ' for any other value SONUC is dropped and the form still hides.
        Select Case My.Forms.GIDER_SEC.ARAMA_YERI
            Case GIDER_SEC.ARAMA_YERLERI.GIDER_HAREKET_LISTESI
                My.Forms.GIDERLER_ANA.GIDER_SORGU_LISTESI_YUKLE(SONUC)
        End Select

        Me.Visible = False
    End Sub

    Private Sub GIDER_HAREKET_DETAYLI_ARA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Visible = False
    End Sub

    Private Sub GIDER_HAREKET_DETAYLI_ARA_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter runs the same path as clicking the search button, and Escape hides the form like
        ' Vazgec.
        If e.KeyCode = Keys.Enter Then Button_Ara.PerformClick()
        If e.KeyCode = Keys.Escape Then Me.Visible = False
    End Sub

    Private Sub GIDER_HAREKET_DETAYLI_ARA_Load(sender As Object, e As EventArgs) Handles Me.Load
        ElleFen.SelectionLoader.FormEfekt(Me, True)
        Dim SATIR As DataRow

        '-----------------------------------------------BANKA ---------------------------------------------------------------------------
        Dim DS_BANKA As New DataSet
        ' Each block below binds its combo only when the query returns at least one row; with no
        ' rows the combo is left without a DataSource.
        DS_BANKA = ElleFen.SorguDataSet("")
        SATIR = Nothing
        If DS_BANKA.Tables(0).Rows.Count <> 0 Then
            ' A new row is inserted at index 0 before binding, so the combo's first entry is this
            ' added row rather than a query result.
            SATIR = DS_BANKA.Tables(0).NewRow
            DS_BANKA.Tables(0).Rows.InsertAt(SATIR, 0)
            DS_BANKA.Tables(0).Rows(0).Item("") = ""
            DS_BANKA.Tables(0).Rows(0).Item("") = ""
            Combo_Banka.DataSource = DS_BANKA.Tables(0)
            Combo_Banka.ValueMember = ""
            Combo_Banka.DisplayMember = ""
        End If

        '-----------------------------------------------KASA ---------------------------------------------------------------------------
        Dim DS_KASA As New DataSet
        DS_KASA = ElleFen.SorguDataSet("")
        SATIR = Nothing
        If DS_KASA.Tables(0).Rows.Count <> 0 Then
            SATIR = DS_KASA.Tables(0).NewRow
            DS_KASA.Tables(0).Rows.InsertAt(SATIR, 0)
            DS_KASA.Tables(0).Rows(0).Item("") = ""
            DS_KASA.Tables(0).Rows(0).Item("") = ""
            Combo_Kasa.DataSource = DS_KASA.Tables(0)
            Combo_Kasa.ValueMember = ""
            Combo_Kasa.DisplayMember = ""
        End If

        '-----------------------------------------------GIDER ---------------------------------------------------------------------------
        Dim DS_GIDER As New DataSet
        DS_GIDER = ElleFen.SorguDataSet("")
        SATIR = Nothing
        If DS_GIDER.Tables(0).Rows.Count <> 0 Then
            SATIR = DS_GIDER.Tables(0).NewRow
            DS_GIDER.Tables(0).Rows.InsertAt(SATIR, 0)
            DS_GIDER.Tables(0).Rows(0).Item("") = ""
            DS_GIDER.Tables(0).Rows(0).Item("") = ""
            Combo_Gider.DataSource = DS_GIDER.Tables(0)
            Combo_Gider.ValueMember = ""
            Combo_Gider.DisplayMember = ""
        End If
        '-----------------------------------------------------------------------------------------------------------------------------------
    End Sub

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
    End Sub

    Private Sub Button_GiderSec_Click(sender As Object, e As EventArgs) Handles Button_GiderSec.Click
        ' SECIM_YERI is assigned before ShowDialog, so the value is already set while the modal
        ' picker runs.
        My.Forms.GIDER_SEC.SECIM_YERI = GIDER_SEC.SECIM_YERLERI.GIDER_HAREKET_DETAYLI_ARA
        Dim SONUC As DialogResult = My.Forms.GIDER_SEC.ShowDialog()
    End Sub

    Private Sub Button_BankaSec_Click(sender As Object, e As EventArgs) Handles Button_BankaSec.Click
        ' Same pattern as the expense picker: the caller enum is set on BANKA_SEC first, then the
        ' dialog is shown modally.
        My.Forms.BANKA_SEC.SECIM_YERI = BANKA_SEC.SECIM_YERLERI.GIDER_HAREKET_DETAYLI_ARA
        Dim SONUC As DialogResult = My.Forms.BANKA_SEC.ShowDialog()
    End Sub

    Private Sub Button_KasaSec_Click(sender As Object, e As EventArgs) Handles Button_KasaSec.Click
        ' Same order for the cash picker: SECIM_YERI first, then the modal dialog.
        My.Forms.KASAKARTI_SEC.SECIM_YERI = KASAKARTI_SEC.SECIM_YERLERI.GIDER_HAREKET_DETAYLI_ARA
        Dim SONUC As DialogResult = My.Forms.KASAKARTI_SEC.ShowDialog()
    End Sub

End Class
End Namespace
