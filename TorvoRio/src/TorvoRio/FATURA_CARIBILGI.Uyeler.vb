Namespace TorvoRio
Partial Public Class FATURA_CARIBILGI

    ''' <summary>
    ''' The details chosen with Button_Sec; Nothing until then.
    ''' </summary>
    Friend CARI_BILGILERI As CARI_BILGILERI

    ''' <summary>
    ''' Escape: KAPAT closes the window; the closing itself passes False, so nothing more is done.
    ''' </summary>
    Private Sub ESCTUS(ByVal KAPAT As Boolean)
        If KAPAT Then Me.Close()
    End Sub

    ''' <summary>
    ''' Takes the shown details as the shipping details, as Button_Sec does.
    ''' </summary>
    Private Sub SEC_SEVKIYRI()
        Button_Sec.PerformClick()
    End Sub

    ''' <summary>
    ''' Locks a box against editing and gives it the colour of a locked box.
    ''' </summary>
    Private Sub FormKilitle(ByVal KUTU As DC_TEXT, ByVal KILITLI As Boolean, ByVal RENK As Color)
        KUTU.LOCKED = KILITLI
        KUTU.Lock_Color = RENK
        If KILITLI Then KUTU.BackColor = RENK
    End Sub
End Class
End Namespace
