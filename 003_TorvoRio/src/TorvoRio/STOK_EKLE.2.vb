Namespace TorvoRio
Partial Public Class STOK_EKLE
    Inherits System.Windows.Forms.Form

    Private Sinif As Class1

    Private Sub STOK_EKLE_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

        Select Case e.CloseReason
            Case CloseReason.None
                Me.Visible = False
            Case CloseReason.UserClosing
                ' Only the subgroup and middle-group choices are stored here. The group choice is
                ' stored only by the close button.
                SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "ALTGRUP", CStr(Me.ALTGRUP_LISTESI.SelectedIndex))
                SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "ARAGRUP", CStr(Me.ARAGRUP_LISTESI.SelectedIndex))
                Me.Visible = False
        End Select

    End Sub

    Private Sub STOK_EKLE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Escape Then Me.Close()

        If e.Control And e.KeyCode = Keys.S Then
            Call KAYIT_YAP(Me, Me.Panel_Stok, True, False, False, False)
        End If

        If e.Alt And e.KeyCode = Keys.Delete Then Me.Button_Sil.PerformClick()

        ' Differs from Ctrl+S only in the fourth argument to KAYIT_YAP.
        If e.KeyCode = Keys.F5 Then
            Call KAYIT_YAP(Me, Me.Panel_Stok, True, True, False, False)
        End If

        If e.Shift And e.KeyCode = Keys.M Then Me.Button_Menu.PerformClick()
        If e.Shift And e.KeyCode = Keys.R Then Me.Button_ResimGoster.PerformClick()

    End Sub

    '######################## TANIMLARI BIR DB DEN YUKLE ####################################
    Public Sub TANIM_YUKLE()

        Me.GRUP_LISTESI.Items.Clear()
        Me.BIRIM_LISTESI.Items.Clear()
        Me.ALTBIRIM_LISTESI.Items.Clear()
        ' The blank first item makes index 0 mean "no choice". The reset in TANIM_YUKLE's Catch
        ' relies on it.
        Me.GRUP_LISTESI.Items.Add("")

        Dim RAPOR_GRUP As New DataSet
        RAPOR_GRUP = VERI_GETIR("SELECT GRP_ADI FROM STOK_GRUBU ORDER BY GRP_ADI")
        If RAPOR_GRUP.Tables(0).Rows.Count > 0 Then
            Sinif.COMBO_DOLDUR(Me.GRUP_LISTESI, RAPOR_GRUP, "GRP_ADI", True, False)
        End If

        Me.ARAGRUP_LISTESI.Items.Clear()
        Me.ARAGRUP_LISTESI2.Items.Clear()
        Me.ARAGRUP_LISTESI.Items.Add("")
        ' Both middle-group lists get the same blank item and rows, so their indexes match.
        Me.ARAGRUP_LISTESI2.Items.Add("")

        Dim RAPOR_ARAGRUP As New DataSet
        RAPOR_ARAGRUP = VERI_GETIR("SELECT ARAGRP_ADI FROM STOK_ARAGRUBU ORDER BY ARAGRP_ADI")
        If RAPOR_ARAGRUP.Tables(0).Rows.Count > 0 Then
            Sinif.COMBO_DOLDUR(Me.ARAGRUP_LISTESI, RAPOR_ARAGRUP, "ARAGRP_ADI", True, False)
            Sinif.COMBO_DOLDUR(Me.ARAGRUP_LISTESI2, RAPOR_ARAGRUP, "ARAGRP_ADI", True, False)
        End If

        Me.ALTGRUP_LISTESI.Items.Clear()
        Me.ALTGRUP_LISTESI.Items.Add("")

        Dim RAPOR_ALTGRUP As New DataSet
        RAPOR_ALTGRUP = VERI_GETIR("SELECT ALTGRP_ADI FROM STOK_ALTGRUBU ORDER BY ALTGRP_ADI")
        If RAPOR_ALTGRUP.Tables(0).Rows.Count > 0 Then
            Sinif.COMBO_DOLDUR(Me.ALTGRUP_LISTESI, RAPOR_ALTGRUP, "ALTGRP_ADI", True, False)
        End If

        Try
            ' Runs only after all three lists are filled, so a stored index can point at an item.
            ' The stored values are positions, not names: if rows are added to or removed from a
            ' table, the same index can select a different name. If any of the three fails,
            ' including an index past the end of its list, all three are reset to the blank first
            ' entry.
            Me.ALTGRUP_LISTESI.SelectedIndex = CInt(GetSetting("ElleFen", "AYARLAR_" & Me.Name, "ALTGRUP", CStr(Me.ALTGRUP_LISTESI.SelectedIndex = 0)))
            Me.ARAGRUP_LISTESI.SelectedIndex = CInt(GetSetting("ElleFen", "AYARLAR_" & Me.Name, "ARAGRUP", CStr(Me.ARAGRUP_LISTESI.SelectedIndex = 0)))
            Me.GRUP_LISTESI.SelectedIndex = CInt(GetSetting("ElleFen", "AYARLAR_" & Me.Name, "GRUP", CStr(Me.GRUP_LISTESI.SelectedIndex = 0)))
        Catch ex As Exception
            Me.ALTGRUP_LISTESI.SelectedIndex = 0
            Me.ARAGRUP_LISTESI.SelectedIndex = 0
            Me.GRUP_LISTESI.SelectedIndex = 0
        End Try

    End Sub

    Private Sub STOK_EKLE_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        Call FORM_AYARLA(Me, True)

        'Combo listesini doldur
        Call TANIM_YUKLE()

        Me.Text_Kullanici.Text = CStr(KULLANICI_ADI)
        Me.Label_Baslik.Text = "STOK KARTI"
        Me.Text = "STOK KARTI"
        Me.Text_Stok_Adi.Text = ""
        Me.Text_Kdv.Text = CStr(FIRMA.STOK_VARSAYILAN_KDV_YUZDESI)
        Me.Combo_AlisKdv.Text = FIRMA.STOK_VARSAYILAN_ALIS_KDVSI
        Me.Combo_SatisKdv.Text = FIRMA.STOK_VARSAYILAN_SATIS_KDVSI

    End Sub

    Private Sub Button_Yeni_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Text_Kullanici.Text = CStr(KULLANICI_ADI)
        Me.Text_Stok_Adi.Focus()
    End Sub

    Private Sub Button_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Opens the menu below the button with its right edge on the button's right edge. For
        ' example, a 100-wide button and a 150-wide menu give x = -50.
        Me.ContextMenuStrip1.Show(Me.Button_Menu, New Point(Me.Button_Menu.Width - Me.ContextMenuStrip1.Width, Me.Button_Menu.Height))
    End Sub

    Private Sub Text_Stok_Kodu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Sinif.TEXTTEMIZLE(Me.Text_Stok_Kodu, sender, e)
    End Sub

    Private Sub Text_Stok_Kodu_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim s As String = Trim(Me.Text_Stok_Kodu.Text)
        ' Uses the untrimmed length, so only exactly three characters get the dash, as "ABC"
        ' becomes "ABC-".
        If Len(Me.Text_Stok_Kodu.Text) = 3 Then Me.Text_Stok_Kodu.Text = Me.Text_Stok_Kodu.Text & "-"
    End Sub

    Private Sub Button_Temizle_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call FORMU_TEMIZLE(Me)
    End Sub

    Private Sub Button_Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "ALTGRUP", CStr(Me.ALTGRUP_LISTESI.SelectedIndex))
        SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "ARAGRUP", CStr(Me.ARAGRUP_LISTESI.SelectedIndex))
        SaveSetting("ElleFen", "AYARLAR_" & Me.Name, "GRUP", CStr(Me.GRUP_LISTESI.SelectedIndex))
        Me.Visible = False
    End Sub

End Class
End Namespace
