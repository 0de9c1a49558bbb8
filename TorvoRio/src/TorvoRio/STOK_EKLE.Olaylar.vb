' A stock-card entry form's event handlers. On load, the group, middle-group and subgroup combo
' boxes are filled from three lookup tables. The last chosen indexes are then restored from
' per-form settings stored under "AYARLAR_" plus the form name, and default VAT values are filled
' in. Keyboard shortcuts either call KAYIT_YAP or click form buttons. Closing or cancelling writes
' the indexes back and hides the form, so TANIM_YUKLE must refill the lists before any saved index
' is applied.
Namespace TorvoRio
Partial Public Class STOK_EKLE
    Inherits System.Windows.Forms.Form

    Private Sinif As New Class1

    ''' <summary>
    ''' A user close saves only ALTGRUP and ARAGRUP, not GRUP, while the cancel button saves all
    ''' three. Close reasons other than None and UserClosing are ignored here.
    ''' </summary>
    Private Sub STOK_EKLE_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Select Case e.CloseReason
            Case CloseReason.None
                Me.Visible = False
            Case CloseReason.UserClosing
                SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "ALTGRUP", CStr(Me.Combo_AltGrup.SelectedIndex))
                SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "ARAGRUP", CStr(Me.Combo_Ara_Grup.SelectedIndex))
                Me.Visible = False
        End Select

    End Sub

    Private Sub STOK_EKLE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then Me.Close()

        ' VB evaluates the comparison before And, so this reads as Control And (KeyCode = S). F5
        ' below calls KAYIT_YAP with only the second flag changed, to True.
        If e.Control And e.KeyCode = Keys.S Then
            Call KAYIT_YAP(Me, Me.TabPage1, True, False, False, False)
        End If

        If e.Alt And e.KeyCode = Keys.Delete Then Me.Button_Sil.PerformClick()

        If e.KeyCode = Keys.F5 Then
            Call KAYIT_YAP(Me, Me.TabPage1, True, True, False, False)
        End If

        If e.Shift And e.KeyCode = Keys.M Then Me.ButtonBarkodUret.PerformClick()
        If e.Shift And e.KeyCode = Keys.R Then Me.Button_ResimSec.PerformClick()

    End Sub

    '######################## TANIMLARI BIR DB DEN YUKLE ####################################
    Public Sub TANIM_YUKLE()

        Me.Combo_Grup.Items.Clear()
        Me.Combo_Birim.Items.Clear()
        Me.Combo_AltBirim.Items.Clear()
        ' A blank first item makes index 0 mean "no group", which matches the default of 0 used
        ' when no setting exists yet.
        Me.Combo_Grup.Items.Add("")

        Dim RAPOR_GRUP As New DataSet
        RAPOR_GRUP = ElleFen.SorguDataSet("SELECT GRP_ADI FROM STOK_GRUBU ORDER BY GRP_ADI")
        ' If the table is empty, the combo keeps just the blank item and any saved index above 0
        ' will fail below.
        If RAPOR_GRUP.Tables(0).Rows.Count > 0 Then
            Sinif.COMBO_DOLDUR(Me.Combo_Grup, RAPOR_GRUP, "GRP_ADI", True, False)
        End If

        Me.Combo_Ara_Grup.Items.Clear()
        Me.ARAGRUP_LISTESI2.Items.Clear()
        Me.Combo_Ara_Grup.Items.Add("")
        Me.ARAGRUP_LISTESI2.Items.Add("")

        Dim RAPOR_ARAGRUP As New DataSet
        RAPOR_ARAGRUP = ElleFen.SorguDataSet("SELECT ARAGRP_ADI FROM STOK_ARAGRUBU ORDER BY ARAGRP_ADI")
        If RAPOR_ARAGRUP.Tables(0).Rows.Count > 0 Then
            Sinif.COMBO_DOLDUR(Me.Combo_Ara_Grup, RAPOR_ARAGRUP, "ARAGRP_ADI", True, False)
            ' The second list gets the same middle-group names, with its own leading blank, so its
            ' indexes match Combo_Ara_Grup.
            Sinif.COMBO_DOLDUR(Me.ARAGRUP_LISTESI2, RAPOR_ARAGRUP, "ARAGRP_ADI", True, False)
        End If

        Me.Combo_AltGrup.Items.Clear()
        Me.Combo_AltGrup.Items.Add("")

        Dim RAPOR_ALTGRUP As New DataSet
        RAPOR_ALTGRUP = ElleFen.SorguDataSet("SELECT ALTGRP_ADI FROM STOK_ALTGRUBU ORDER BY ALTGRP_ADI")
        If RAPOR_ALTGRUP.Tables(0).Rows.Count > 0 Then
            Sinif.COMBO_DOLDUR(Me.Combo_AltGrup, RAPOR_ALTGRUP, "ALTGRP_ADI", True, False)
        End If

        ' A saved index beyond the refilled list throws. For example, a saved 5 when the table now
        ' has 3 rows (4 items) fails, as does a non-numeric setting. Either failure resets all
        ' three combos to the blank item.
        Try
            Me.Combo_AltGrup.SelectedIndex = CInt(GetSetting("ElleFen", "AYARLAR_" & Me.Name, "ALTGRUP", CStr(0)))
            Me.Combo_Ara_Grup.SelectedIndex = CInt(GetSetting("ElleFen", "AYARLAR_" & Me.Name, "ARAGRUP", CStr(0)))
            Me.Combo_Grup.SelectedIndex = CInt(GetSetting("ElleFen", "AYARLAR_" & Me.Name, "GRUP", CStr(0)))
        Catch ex As Exception
            Me.Combo_AltGrup.SelectedIndex = 0
            Me.Combo_Ara_Grup.SelectedIndex = 0
            Me.Combo_Grup.SelectedIndex = 0
        End Try

    End Sub

    Private Sub STOK_EKLE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call ElleFen.SelectionLoader.FormEfekt(Me, True)

        'Combo listesini doldur
        Call TANIM_YUKLE()

        Me.LABEL_ISLEMBILGI.Text = CStr(KULLANICI_ADI_SOYADI)
        Me.LABEL_FORMBILGI.Text = "STOK KARTI"
        Me.Text = "STOK KARTI"
        Me.Text_StokAdi.Text = ""
        ' Defaults are read from SelectionLoader.dog each time the form loads, and they overwrite
        ' any earlier text.
        Me.Text_Kdv.Text = CStr(ElleFen.SelectionLoader.dog.STOK_VARSAYILAN_KDV_YUZDESI)
        Me.Combo_AlisKdv.Text = ElleFen.SelectionLoader.dog.STOK_VARSAYILAN_ALIS_KDVSI
        Me.Combo_SatisKdv.Text = ElleFen.SelectionLoader.dog.STOK_VARSAYILAN_SATIS_KDVSI

    End Sub

    Private Sub Button_Yeni_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.LABEL_ISLEMBILGI.Text = CStr(KULLANICI_ADI_SOYADI)
        Me.Text_StokAdi.Focus()
    End Sub

    Private Sub Button_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBarkodUret.Click
        ' Places the menu below the button with its right edge aligned to the button's. For
        ' example, a 100-wide button and a 150-wide menu give x = -50 and y = button height.
        Me.ContextMenuStrip2.Show(Me.ButtonBarkodUret, New Point(Me.ButtonBarkodUret.Width - Me.ContextMenuStrip2.Width, Me.ButtonBarkodUret.Height))
    End Sub

    Private Sub Text_Stok_Kodu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Kodu.KeyPress
        Sinif.FORMATLI_TEXT(Me.Text_Kodu, sender, e)
    End Sub

    Private Sub Text_Stok_Kodu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Kodu.Leave
        Dim s As String = Trim(Me.Text_Kodu.Text)
        ' The length is measured on the untrimmed text. Leaving after exactly three characters
        ' appends a dash, so "ABC" becomes "ABC-".
        If Len(Me.Text_Kodu.Text) = 3 Then Me.Text_Kodu.Text = Me.Text_Kodu.Text & "-"
    End Sub

    Private Sub Button_Temizle_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call FORMU_TEMIZLE(Me)
    End Sub

    ''' <summary>
    ''' Saves all three indexes, then hides the form rather than closing it.
    ''' </summary>
    Private Sub Button_Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "ALTGRUP", CStr(Me.Combo_AltGrup.SelectedIndex))
        SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "ARAGRUP", CStr(Me.Combo_Ara_Grup.SelectedIndex))
        SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "GRUP", CStr(Me.Combo_Grup.SelectedIndex))
        Me.Visible = False
    End Sub

End Class
End Namespace
