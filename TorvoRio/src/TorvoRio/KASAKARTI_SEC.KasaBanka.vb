Namespace TorvoRio
Partial Public Class KASAKARTI_SEC

    ''' <summary>
    ''' The mode the picker is opened in; the cash movement search opens it to choose (SECIM).
    ''' </summary>
    Friend FORM_MODU As FORM_MODLARI

    Friend Enum FORM_MODLARI
        SECIM
    End Enum

    ''' <summary>
    ''' A click in the list makes Enter choose the clicked cash account.
    ''' </summary>
    Private Sub DGV_KASA_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.AcceptButton = Button_Sec
    End Sub

End Class
End Namespace
