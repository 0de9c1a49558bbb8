' Records an expense movement from a form. On save it rejects a negative amount and works out a
' due date (VADE_TARIHI) from the selected expense's payment plan. It then passes each non-empty
' cash, bank and expense selection to TryAddGiderler, in an order set by the payment type, before
' calling ClearContext on the Cls_Giderler instance and hiding the form. Keyboard shortcuts go
' through PerformClick, so they run exactly the same handlers as the buttons.
Namespace TorvoRio
Public Class GIDERLER_HAREKET_EKLE

    Dim GIDER_TIPI As New Class1
    Dim f1 As New Cls_Giderler

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ElleFen.SelectionLoader.FormEfekt(Me, True)
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Visible = False
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then Button_GiderSec.PerformClick()
        If e.KeyCode = Keys.F3 Then Button_KasaSec.PerformClick()
        If e.KeyCode = Keys.F2 Then Button_BankaSec.PerformClick()
        If e.KeyCode = Keys.Escape Then Me.Visible = False
        ' And binds tighter than Or, so this reads (Alt+S) Or Enter, and a plain Enter also saves.
        If e.Alt And e.KeyCode = Keys.S Or e.KeyCode = Keys.Enter Then Button_Kaydet.PerformClick()
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
    End Sub

    Private Sub Button_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Kaydet.Click

        'Gider tutarının negatif olmaması için kontrol ediyor
        If Val(Text_Tutar.Text) < 0 Then
            MsgBox("Gider Tutarı negatif olamaz!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Hatalı Giriş")
            Exit Sub
        End If
        Try
            'Ayın son değerinine göre son gün hesaplatıyor ödeme günü için
            If ElleFen.PartitionType.cap = 0 Then
                Dim SonGun As Date
                ' Day 0 of the next month gives the last day of this month; 15 Feb 2023 gives
                ' DateSerial(2023, 3, 0), which is 28 Feb 2023, and December's month 13 rolls into
                ' the next year.
                SonGun = DateSerial(Year(DT_TARIH.Value), Month(DT_TARIH.Value) + 1, 0)
                Dim sonTarih As String
                sonTarih = SonGun

                Dim SqlDT As Data.DataSet
                ' Only the first row is read; if the query returns no row, Rows(0) throws and the
                ' Catch below ends the save.
                SqlDT = ElleFen.Baglanti.SorguDataSet("Select ODEME_GUNU,ODEME_AY from ODEME_PLANI_TANIMLAMA Where ID=" & Val(Combo_Gider.SelectedValue) & "")
                ' An ODEME_AY of 1 puts the due date in the next month, with the plan's day capped
                ' at the last day of DT_TARIH's month; 10 Feb 2023 with plan day 30 gives day 28,
                ' so the due date is 28/3/2023.
                If SqlDT.Tables(0).Rows(0).Item(1) = 1 Then
                    If SonGun.Day < SqlDT.Tables(0).Rows(0).Item(0) Then
                        ODEME_GUNU = SonGun.Day
                    Else
                        ODEME_GUNU = SqlDT.Tables(0).Rows(0).Item(0)
                    End If
                    ' The string is built as day/month/year and parsed by DateValue under the
                    ' current culture.
                    VADE_TARIHI = DateValue(ODEME_GUNU & "/" & Month(DT_TARIH.Value.AddMonths(1)) & "/" & Year(DT_TARIH.Value.AddMonths(1)) & "")

                    ' FORMATLAMATIPI 0 keeps the capped day but moves the due date back into
                    ' DT_TARIH's own month.
                    If FORMATLAMATIPI = 0 Then VADE_TARIHI = DateValue(ODEME_GUNU & "/" & Month(DT_TARIH.Value) & "/" & Year(DT_TARIH.Value) & "")

                Else
                    If SonGun.Day < SqlDT.Tables(0).Rows(0).Item(0) Then
                        ODEME_GUNU = DT_TARIH.Value.Day
                    Else
                        ODEME_GUNU = SqlDT.Tables(0).Rows(0).Item(0)
                    End If
                    ' Any other month count shifts the entry date by that many months; 15 Jan with
                    ' ODEME_AY 3 gives 15 Apr.
                    VADE_TARIHI = DT_TARIH.Value.AddMonths(SqlDT.Tables(0).Rows(0).Item(1))
                End If
            Else
                ' When cap is non-zero, the payment plan is skipped and the due date is the entry
                ' date itself.
                VADE_TARIHI = DT_TARIH.Value
            End If

        Catch ex As Exception
            ' Any failure here, such as no payment-plan row for the selected expense, is shown and
            ' ends the save, leaving the form open.
            MsgBox(ex.Message, MsgBoxStyle.Critical, PROGRAM_ADI)
            Exit Sub
        End Try

        ' Cash payments send the cash selection first and other payment types send the bank first,
        ' and an empty combo text is skipped.
        If ElleFen.PartitionType.cak = Cls_Giderler.ODEME_TIPI.KASADAN_ODEME Then
            If Combo_Kasa.Text <> "" Then
                TryAddGiderler(Combo_Kasa.Text)
            End If

            If Combo_Banka.Text <> "" Then
                TryAddGiderler(Combo_Banka.Text)
            End If

            If Combo_Gider.Text <> "" Then
                TryAddGiderler(Combo_Gider.Text)
            End If
        Else
            If Combo_Banka.Text <> "" Then
                TryAddGiderler(Combo_Banka.Text)
            End If
            If Combo_Kasa.Text <> "" Then
                TryAddGiderler(Combo_Kasa.Text)
            End If
            If Combo_Gider.Text <> "" Then
                TryAddGiderler(Combo_Gider.Text)
            End If
        End If

        'Gider hareketi girişine göre yazılan fonksiyon kullanılıyor
        f1.ClearContext(CType(ElleFen.PartitionType.cak, Cls_Giderler.ODEME_TIPI), ElleFen.PartitionType.nextVersion)

        Me.Visible = False
    End Sub

End Class
End Namespace
