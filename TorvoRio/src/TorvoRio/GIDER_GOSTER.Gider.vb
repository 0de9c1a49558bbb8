Namespace TorvoRio
Partial Public Class GIDER_GOSTER

    ''' <summary>
    ''' Saves the definition: a new one when the window was opened empty, otherwise the one that
    ''' Cls_Giderler.GIDER_GORUNTULE loaded (its id is PartitionType.nextVersion).
    ''' </summary>
    Private Sub Button_Kaydet_Click(sender As Object, e As EventArgs) Handles Button_Kaydet.Click
        Dim VADE As String = CStr(DT_VADE.Value.Date) & " " & DT_VADESAAT.Value.ToLongTimeString
        Dim TIPI As Byte = CByte(Math.Max(Combo_GiderTipi.SelectedIndex, 0))
        If wl Is Nothing Then
            ElleFen.SelectionLoader.dop.GIDER_EKLE(Text_Kodu.Text, Text_GiderAdi.Text, TIPI, Check_OtomatikOdemeYap.Checked, Combo_OdemeAraligi.Text, CheckBox_Uyar.Checked, VADE, Text_Tutar.Text)
        Else
            ElleFen.SelectionLoader.dop.GIDER_KARTI_GUNCELLE(ElleFen.PartitionType.nextVersion, "ID", Text_Kodu.Text, Text_GiderAdi.Text, TIPI, Check_OtomatikOdemeYap.Checked, Combo_OdemeAraligi.Text, CheckBox_Uyar.Checked, VADE, Text_Tutar.Text, Option_Aktif.Checked)
        End If
        DialogResult = DialogResult.OK
    End Sub

    Private Sub Button_KodUret_Click(sender As Object, e As EventArgs) Handles Button_KodUret.Click
        Text_Kodu.Text = ElleFen.SelectionLoader.dop.GIDER_KODU_URET
    End Sub

    ''' <summary>
    ''' Shows the day, month and time boxes of the chosen payment interval.
    ''' </summary>
    Private Sub Combo_OdemeAraligi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_OdemeAraligi.SelectedIndexChanged
        Dim PANELLER As Panel() = {PanelAralikGunluk, PanelAralikHaftalik, PanelAralikAylik, PanelAralikYillik, PanelAralikVade}
        For SIRA As Integer = 0 To PANELLER.Length - 1
            PANELLER(SIRA).Visible = (SIRA = Combo_OdemeAraligi.SelectedIndex)
        Next
    End Sub

    ''' <summary>
    ''' The next opening starts empty unless a definition is loaded into it again.
    ''' </summary>
    Private Sub GIDER_GOSTER_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        wl = Nothing
        wk = Nothing
        ElleFen.PartitionType.nextVersion = 0
    End Sub

End Class
End Namespace
