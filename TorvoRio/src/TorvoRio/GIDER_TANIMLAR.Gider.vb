Namespace TorvoRio
Partial Class GIDER_TANIMLAR

    ''' <summary>
    ''' After a definition is deleted the main window checks its expense reminders again.
    ''' </summary>
    Private Sub ANA_EKRAN_YENILE()
        Dim BILGI As New Class_AnaMenuBilgi
        BILGI.GIDERLER_KONTROL_YUKLE()
    End Sub

End Class
End Namespace
