Namespace TorvoRio
Partial Public Class Class1

    ''' <summary>
    ''' Writes a ten-digit phone number as (ddd) ddd dd dd while it is typed; other input keeps its
    ''' digits only.
    ''' </summary>
    Public Sub TELEFON_FORMATLA(ByVal KUTU As TextBox, ByVal ONEK As String)
        Dim Rakamlar As String = New String(KUTU.Text.Where(AddressOf Char.IsDigit).ToArray())
        Dim Yeni As String = Rakamlar
        If Rakamlar.Length = 10 Then
            Yeni = ONEK & "(" & Rakamlar.Substring(0, 3) & ") " & Rakamlar.Substring(3, 3) & " " & Rakamlar.Substring(6, 2) & " " & Rakamlar.Substring(8, 2)
        End If
        If KUTU.Text <> Yeni Then
            KUTU.Text = Yeni
            KUTU.SelectionStart = Yeni.Length
        End If
    End Sub

End Class
End Namespace
