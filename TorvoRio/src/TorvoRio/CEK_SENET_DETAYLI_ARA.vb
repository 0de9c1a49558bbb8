' Searches cek/senet records by optional criteria and passes the result to the CEK_SENET_ANA form.
' On load, three combos are filled from table data, each with a blank first row meaning "no
' filter". The search button collects the date range, cari, text fields and combo texts, and sends
' them to FN_SENET_CEK_SORGULARI. The returned DataSet is handed to CEK_SENET_ANA according to
' CEK_SENET_ARAMA_TURU. Escape, F12 and F10 act as shortcuts for closing, choosing a cari and
' searching.
Namespace TorvoRio
Public Class CEK_SENET_DETAYLI_ARA
    Dim TopluClass As New Class1

    Private Sub CEK_SENET_DETAYLI_ARA_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SplashFormYaziDegistir(Me, False) : VTemizle(Me)
    End Sub
    Private Sub CEK_SENET_DETAYLI_ARA_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then VTemizle(Me, True)
        If e.KeyCode = Keys.F12 Then Button_CariSec.PerformClick()
        If e.KeyCode = Keys.F10 Then Button_Ara.PerformClick()
    End Sub
    Private Sub CEK_SENET_DETAYLI_ARA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ALTKOYTU_DUZENLE(Me, Tema_Stili_Form)

        Dim TEMP As New DataSet
        TEMP = FN_TABLO_BILGILERI("CARI_HESAPLAR")
        Dim ROW As DataRow = Nothing
        ' The combo is bound only when the table has rows, so an empty table leaves Combo_Cari
        ' unbound.
        If TEMP.Tables(0).Rows.Count > 0 Then
            ROW = TEMP.Tables(0).NewRow
            TEMP.Tables(0).Rows.InsertAt(ROW, 0)
            ' The blank row gets ID "0", which Button_Ara_Click reads as "no cari chosen".
            TEMP.Tables(0).Rows(0)("ID") = "0"
            TEMP.Tables(0).Rows(0)("UNVANI") = ""
            Me.Combo_Cari.DataSource = TEMP.Tables(0)
            Me.Combo_Cari.DisplayMember = "UNVANI"
            Me.Combo_Cari.ValueMember = "ID"
            Me.Combo_Cari.SelectedIndex = 0
        End If

        TEMP = New DataSet
        TEMP = FN_TABLO_BILGILERI("CEK_SENET_ISLEM_TURLERI")
        ROW = Nothing
        If TEMP.Tables(0).Rows.Count > 0 Then
            ROW = TEMP.Tables(0).NewRow
            TEMP.Tables(0).Rows.InsertAt(ROW, 0)
            TEMP.Tables(0).Rows(0)("ISLEM_TURU") = ""
            ' No ValueMember is set, so the displayed ISLEM_TURU text is the filter, and the blank
            ' row sends an empty string.
            Me.Combo_IslemTuru.DataSource = TEMP.Tables(0)
            Me.Combo_IslemTuru.DisplayMember = "ISLEM_TURU"
            Me.Combo_IslemTuru.SelectedIndex = 0
        End If

        TEMP = New DataSet
        TEMP = FN_TABLO_BILGILERI("CEK_SENET_DURUMLARI")
        ROW = Nothing
        If TEMP.Tables(0).Rows.Count > 0 Then
            ROW = TEMP.Tables(0).NewRow
            TEMP.Tables(0).Rows.InsertAt(ROW, 0)
            TEMP.Tables(0).Rows(0)("DURUMU") = ""
            Me.Combo_Durum.DataSource = TEMP.Tables(0)
            Me.Combo_Durum.DisplayMember = "DURUMU"
            Me.Combo_Durum.SelectedIndex = 0
        End If
    End Sub
    Private Sub Button_Ara_Click(sender As Object, e As EventArgs) Handles Button_Ara.Click
        Dim FRM As CEK_SENET_ANA = CEK_SENET_ANA
        Dim TARIH1 As String = Nothing
        Dim TARIH2 As String = Nothing
        If Check_TarihEkle.Checked Then
            ' Dates are cut to the day and widened to a full-day range: picking the same day in
            ' both pickers covers 00:00:00 through 23:59:59 of that day. Unchecked, both stay
            ' Nothing.
            TARIH1 = Format(CDate(DT_TARIH1.Value.ToShortDateString), "yyyy-MM-dd 00:00:00")
            TARIH2 = Format(CDate(DT_TARIH2.Value.ToShortDateString), "yyyy-MM-dd 23:59:59")
        End If
        Dim CARI_ID As String = Nothing
        ' The blank row's ID 0 leaves CARI_ID as Nothing, so no cari filter is sent.
        If Not Combo_Cari.SelectedValue = 0 Then CARI_ID = CStr(Combo_Cari.SelectedValue)
        ElleFen.SelectionLoader.FormKilitle(Me, True)

        Dim TEMP As New DataSet
        TEMP = FN_SENET_CEK_SORGULARI(ElleFen.SelectionLoader.userDataToken, TARIH1, TARIH2, Text_Numarasi.Text, Combo_IslemTuru.Text, Text_IslemNo.Text, Combo_Durum.Text, CARI_ID, Text_Aciklama.Text)
        ElleFen.SelectionLoader.FormKilitle(CEK_SENET_ANA, False)
        VTemizle(Me)

        ' Only AramaTuru.CekSenetAna receives the results. Any other search type discards the
        ' query result.
        Select Case CEK_SENET_ARAMA_TURU
            Case AramaTuru.CekSenetAna
                CEK_SENET_ANA.CEK_SENET_SORGU_LISTESI_YUKLE(TEMP)
        End Select
        FRM = Nothing
        VTemizle(Me, True)
    End Sub
    Private Sub Text_IslemNo_KEYPRESS(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Text_IslemNo.KeyPress
        TopluClass.SADECE_RAKAM(Text_IslemNo, sender, e)
    End Sub
    Private Sub SORGUYA_DON(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Vazgec.Click
        SplashFormYaziDegistir(Me, False) : VTemizle(Me, True)
    End Sub
    Private Sub Button_CariSec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_CariSec.Click
        Tum_Kayitlar_Listesi_Form = FRM_CARI_BUL : Dim SONUC As DialogResult = CARI_SEC.ShowDialog()
    End Sub
End Class
End Namespace
