' Searches stock movements by the filters entered on this form: movement type, stock group, entry
' or exit direction, optional date range, stock, account, transaction number and description. On
' load it fills the type and group combos from their tables, loads the stock and account lists,
' and reselects the stock stored earlier. Searching locks this form, runs the detailed query,
' hands the result set to the shared selection form when the list type is stock movement, then
' unlocks that form and hides this one.
Namespace TorvoRio
Public Class STOK_HAREKET_DETAYLI_ARA
    Dim Temp As Class1 = New Class1
    Dim Cs As Cls_Stok = New Cls_Stok
    Dim Cc As Cls_Cari = New Cls_Cari
    Dim Sec As Long

    Private Sub Button_StokSec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_StokSec.Click
        ' Sets the shared selection type to stock before opening the shared selection dialog; the
        ' dialog result is not read.
        SECIM_TURU = SecimTuru.STOK
        Dim Sonuc As DialogResult = SECIM_FORMU.ShowDialog()
    End Sub

    Private Sub STOK_HAREKET_DETAYLI_ARA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Visible = False
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        ' F3, F4 and F5 go through PerformClick, so the shortcuts run the same handlers as the
        ' buttons.
        If e.KeyCode = Keys.Escape Then Me.Visible = False
        If e.KeyCode = Keys.F4 Then Button_CariSec.PerformClick()
        If e.KeyCode = Keys.F3 Then Button_StokSec.PerformClick()
        If e.KeyCode = Keys.F5 Then Button_Ara.PerformClick()
    End Sub

    Private Sub STOK_HAREKET_DETAYLI_ARA_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LOAD_FORMDATA(Me, False)

        Dim DS As DataSet = New DataSet
        DS = ElleFen.SorguDataSet("SELECT ISLEM_TURU_ID, ISLEM_TURU_ADI FROM GNL_ISLEM_TURLERI ORDER BY ISLEM_TURU_ID")

        Combo_IslemTuru.Items.Clear()
        ' The blank first item, selected by index 0 below, makes an unset combo pass an empty
        ' string to the query.
        Combo_IslemTuru.Items.Add("")
        Temp.COMBO_DOLDUR(Combo_IslemTuru, _
                    DS, "ISLEM_TURU_ADI", _
                    True, False)
        Combo_IslemTuru.SelectedIndex = 0

        Dim DS2 As DataSet = New DataSet
        DS2 = ElleFen.SorguDataSet("SELECT GRUP_ID, GRUP_ADI FROM GNL_STOK_GRUPLARI ORDER BY GRUP_ID")

        Combo_Grup.Items.Clear()
        Combo_Grup.Items.Add("")
        Temp.COMBO_DOLDUR(Combo_Grup, _
                    DS2, "GRUP_ADI", _
                    True, False)
        Combo_Grup.SelectedIndex = 0

        ' Index 0 is the no-direction choice; Button_Ara maps items 1 and 2 to GIRIS and CIKIS.
        Combo_Filtre.SelectedIndex = 0

        '------------
        Cs.STOK_KARTI_COMBOBOX_LISTELE(Combo_StokAdi)
        ' This must run after STOK_KARTI_COMBOBOX_LISTELE so the stored stock ID can match a loaded item.
        Combo_StokAdi.SelectedValue = ElleFen.SelectionLoader.dpi.STOK_HAREKET_SECILEN_STOK_ID
        '-------------
        Cc.CARI_KARTI_COMBOBOX_LISTELE(Combo_Cari)
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
    End Sub

    Private Sub Button_Ara_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Ara.Click
        Dim Filtre As String = ""

        ' Any selection other than items 1 and 2 leaves Filtre empty, so no direction filter is
        ' applied.
        If Combo_Filtre.SelectedItem = Combo_Filtre.Items(1) Then
            Filtre = "GIRIS"
        ElseIf Combo_Filtre.SelectedItem = Combo_Filtre.Items(2) Then
            Filtre = "CIKIS"
        End If

        Dim Tarih1 As String = ""
        Dim Tarih2 As String = ""
        Dim CariID, StokID As String
        Dim DS As DataSet

        If Check_TarihEkle.Checked Then
            ' Dates are sent only when the checkbox is ticked, otherwise both stay empty; the
            ' round trip through ToShortDateString and CDate drops the time of day before
            ' formatting as two-digit day, month and four-digit year joined by dots.
            Tarih1 = Format(CDate(DT_TARIH1.Value.ToShortDateString), "dd.MM.yyyy")
            Tarih2 = Format(CDate(DT_TARIH2.Value.ToShortDateString), "dd.MM.yyyy")
        End If

        CariID = ""
        StokID = ""

        ' A SelectedValue of 0 counts as no selection and leaves the ID as an empty string.
        If Not Combo_Cari.SelectedValue = 0 Then CariID = Combo_Cari.SelectedValue
        If Not Combo_StokAdi.SelectedValue = 0 Then StokID = Combo_StokAdi.SelectedValue

        ElleFen.SelectionLoader.FormKilitle(Me, True)

        DS = New DataSet
        DS = ElleFen.SelectionLoader.dpb.STOK_HAREKETLER_DETAYLI_QUERY(StokID, Tarih1, Tarih2, Text_IslemNo.Text, _
                    Combo_IslemTuru.SelectedItem, Combo_Grup.SelectedItem, _
                    Filtre, CariID, Text_Aciklama.Text)

        ' The query always runs, but its result reaches the selection form only for the
        ' stock-movement list type.
        Select Case LISTE_TURU
            Case ListeTuru.STOK_HAREKET
                SECIM_FORMU.LISTE_DOLDUR(DS)
        End Select

        ' Unlocks the selection form that now holds the results, then hides this form.
        ElleFen.SelectionLoader.FormKilitle(SECIM_FORMU, False)
        Me.Visible = False
        '----------------------------------------------------
    End Sub

    Private Sub Button_CariSec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_CariSec.Click
        ' Sets the account selection type before opening the same shared selection dialog used for
        ' stock.
        CARI_SECIM_TURU = CariSecimTuru.CARI
        Dim Sonuc As DialogResult = SECIM_FORMU.ShowDialog()
    End Sub

    Private Sub STOK_HAREKET_DETAYLI_ARA_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated

    End Sub

    Private Sub Combo_StokAdi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_StokAdi.SelectedIndexChanged

    End Sub

    Private Sub Combo_StokAdi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_StokAdi.TextChanged

    End Sub
End Class
End Namespace
