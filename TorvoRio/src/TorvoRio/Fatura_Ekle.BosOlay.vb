' Gives the Fatura_Ekle form an event handler that does nothing.
Namespace TorvoRio
Partial Class Fatura_Ekle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Matches the EventHandler signature, so any standard event can use it.
    ''' </summary>
    Private Sub Bos_Olay(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
