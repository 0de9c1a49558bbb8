Namespace TorvoRio
Partial Class GIDERLER_HAREKET_EKLE

    ''' <summary>
    ''' The payment day and due date that the save works out from the expense's payment plan, and
    ''' the choice between this month's and next month's due date.
    ''' </summary>
    Private ODEME_GUNU As Object
    Private VADE_TARIHI As Date
    Private FORMATLAMATIPI As Integer

    ''' <summary>
    ''' Selects, in whichever of the expense, cash and bank boxes lists it, the entry named ADI, so
    ''' the save reads that entry's id.
    ''' </summary>
    Private Sub TryAddGiderler(ByVal ADI As String)
        For Each KUTU As ComboBox In {Combo_Gider, Combo_Kasa, Combo_Banka}
            Dim SIRA As Integer = KUTU.FindStringExact(ADI)
            If SIRA >= 0 Then KUTU.SelectedIndex = SIRA
        Next
    End Sub

    Private Sub Button_GiderSec_Click(sender As Object, e As EventArgs) Handles Button_GiderSec.Click
        My.Forms.GIDER_SEC.SECIM_YERI = GIDER_SEC.SECIM_YERLERI.GIDERLER_HAREKET_EKLE
        My.Forms.GIDER_SEC.ShowDialog()
    End Sub

End Class
End Namespace
