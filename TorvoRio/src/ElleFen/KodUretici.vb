' Builds a numeric code with a trailing mod-10 check digit. FWD weights the digits from the right,
' alternating 16 and 2 for Tip 8 or 2 and 14 for Tip 5, and takes (10 - sum Mod 10) Mod 10. It
' then left-pads ToCode with zeros to 11 or 9 digits and appends the check digit. ToCode is ByRef,
' so the caller's string receives the padded form.
Namespace ElleFen
Module KodUretici

    Public Function FWD(ByRef ToCode As String, Optional ByVal Tip As Integer = 8) As String
        Dim satir, c As Integer
        Dim cift As Boolean
        If Tip = 8 Then
            satir = 16
            c = 2
            cift = True
        ElseIf Tip = 5 Then
            satir = 14
            c = 2
            cift = False
        End If

        Dim kod As String = ToCode
        Dim toplam As Integer
        Dim sayi As Long = 0
        ' Text that does not parse as a Long skips the sum, so the check digit is 0.
        If Long.TryParse(kod, sayi) Then
            For Each karakter As Char In ToCode.Reverse()
                Dim hane As String = CStr(karakter)
                If cift Then
                    toplam = toplam + (Convert.ToInt32(hane) * satir)
                Else
                    toplam = toplam + (Convert.ToInt32(hane) * c)
                End If
                cift = (cift = False)
            Next
            ' Example, Tip 8 with "12": 2*16 + 1*2 = 34, check 10-4 = 6, result "000000000126". A
            ' sum ending in 0 gives check 0.
            toplam = (10 - (toplam Mod 10)) Mod 10
        End If
        FWD = Convert.ToString(toplam)

        If Tip = 8 Then
            If Len(ToCode) < 11 Then
                Dim sifirlar As String = ""
                For j As Integer = 1 To 11 - Len(ToCode)
                    sifirlar = sifirlar & "0"
                Next
                ToCode = sifirlar & ToCode
            End If
        ElseIf Tip = 5 Then
            If Len(ToCode) < 9 Then
                Dim sifirlar As String = ""
                For j As Integer = 1 To 9 - Len(ToCode)
                    sifirlar = sifirlar & "0"
                Next
                ToCode = sifirlar & ToCode
            End If
        End If
        FWD = ToCode & FWD
        ' Input longer than 11 or 9 digits is not truncated, so this length test returns an empty
        ' string. Other Tip values skip both the padding and the tests and give ToCode & "0".
        If Tip = 8 And (Len(FWD) = 12) = False Then FWD = ""
        If Tip = 5 And (Len(FWD) = 10) = False Then FWD = ""
    End Function

End Module
End Namespace
