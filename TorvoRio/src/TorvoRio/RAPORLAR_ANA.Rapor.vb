Namespace TorvoRio
Partial Public Class RAPORLAR_ANA

    ''' <summary>
    ''' The warnings of the report centre, each named after what it tells.
    ''' </summary>
    Private NotInheritable Class Uyari

        Friend Shared ReadOnly RaporSecilmedi As New Uyari("Rapor seçilmedi.")

        Private ReadOnly Mesaj As String

        Private Sub New(ByVal METIN As String)
            Mesaj = METIN
        End Sub

        Friend Sub Goster()
            MsgBox(Mesaj, MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
        End Sub

    End Class

End Class
End Namespace
