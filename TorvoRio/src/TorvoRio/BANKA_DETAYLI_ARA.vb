' Bank account search dialog: on load it fills the account-type and status combos from the two
' tables of one query result, and on search it turns the status and filter choices into codes,
' calls BANKA_ARA with the typed criteria, and passes the result to BANKA_ANA as a list or detail
' view depending on ARAMA_SEKLI. Escape and Vazgec hide the form instead of closing it, so the
' instance keeps its entered criteria.
Namespace TorvoRio
Public Class BANKA_DETAYLI_ARA


    Dim MyFunc As New Class1

    Private Sub BANKA_DETAYLI_ARA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Visible = False
    End Sub
    Private Sub BANKA_DETAYLI_ARA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Visible = False
        ' Enter and F10 run exactly the same search as clicking the button.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.F10 Then Button_Ara.PerformClick()
    End Sub
    Private Sub BANKA_DETAYLI_ARA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ElleFen.SelectionLoader.FormEfekt(Me, True)

        Dim AY As DataSet = New DataSet
        ' Table 0 supplies the account types and table 1 the statuses.
        AY = ElleFen.SorguDataSet("BANKA_ARAMA_LISTELERI")

        Combo_HesapTuru.Items.Clear()
        ' A blank first entry means SelectedIndex 0 leaves this criterion empty.
        Combo_HesapTuru.Items.Add("")
        If AY.Tables(0).Rows.Count > 0 Then
            MyFunc.COMBO_DOLDUR(Combo_HesapTuru, AY, "HESAPTURU", True, False)
        End If
        Combo_HesapTuru.SelectedIndex = 0

        Combo_Durum.Items.Clear()
        Combo_Durum.Items.Add("")
        If AY.Tables(1).Rows.Count > 0 Then
            MyFunc.COMBO_DOLDUR(Combo_Durum, AY, "DURUM", True, False)
        End If
        Combo_Durum.SelectedIndex = 0
        Combo_Filtre.SelectedIndex = 0
    End Sub
    Private Sub Button_Ara_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Ara.Click
        Dim Durum As String = String.Empty
        Dim Filtre As String = String.Empty

        ' Status text maps to "1" or "0"; the blank entry or any other text leaves Durum empty.
        If Combo_Durum.Text = "AKTİF" Then Durum = "1"
        If Combo_Durum.Text = "PASİF" Then Durum = "0"

        ' Filter choices are matched by position, so item 0 leaves Filtre empty, and the combo
        ' must hold at least four items or Items(3) throws.
        If Combo_Filtre.Text = Combo_Filtre.Items(1) Then Filtre = "BS"
        If Combo_Filtre.Text = Combo_Filtre.Items(2) Then Filtre = "IC"
        If Combo_Filtre.Text = Combo_Filtre.Items(3) Then Filtre = "BT"

        Call ElleFen.SelectionLoader.FormKilitle(Me, True)

        Dim Sonuc As DataSet = New DataSet
        Sonuc = BANKA_ARA(ElleFen.Baglanti.SqlCon, Text_Kodu.Text, Text_BankaAdi.Text, Combo_HesapTuru.Text, Text_HesapAdi.Text, Text_HesapNo.Text, Text_IBANNo.Text, Filtre, Durum)

        Select Case ARAMA_SEKLI
            Case ARAMA_SEKILLERI.Liste
                My.Forms.BANKA_ANA.BANKA_SORGU_LISTESI_YUKLE(Sonuc)
            Case ARAMA_SEKILLERI.Detay
                DETAYI_DOLDUR(My.Forms.BANKA_ANA, Sonuc)
            ' With Yok the result is discarded.
            Case ARAMA_SEKILLERI.Yok
        End Select

        Call ElleFen.SelectionLoader.FormKilitle(My.Forms.BANKA_ANA, False)
        Me.Visible = False
    End Sub
    Private Sub Button_Vazgec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
    End Sub

    Private Sub Text_HesapNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_HesapNo.KeyPress
        MyFunc.SADECE_RAKAM(Text_HesapNo, sender, e)
    End Sub

    Private Sub Text_IBANNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_IBANNo.KeyPress
        MyFunc.SADECE_RAKAM(Text_IBANNo, sender, e)
    End Sub

End Class
End Namespace
