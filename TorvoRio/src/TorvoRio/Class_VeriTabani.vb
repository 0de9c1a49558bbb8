Namespace TorvoRio
Public Class Class_VeriTabani
    ''' <summary>
    ''' Checks that the company database answers: its connection opens and closes again.
    ''' </summary>
    Public Sub VERITABANI_KONTROL()
        If ElleFen.Baglanti.SqlCon.State <> ConnectionState.Closed Then ElleFen.Baglanti.SqlCon.Close()
        ElleFen.Baglanti.SqlCon.Open()
        ElleFen.Baglanti.SqlCon.Close()
    End Sub
End Class
End Namespace
