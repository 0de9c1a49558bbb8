Namespace TorvoRio
''' <summary>
''' The program-wide helpers the receipt printer uses: number parsing, the numbered settings and the
''' program's registry values.
''' </summary>
Friend NotInheritable Class Program

    Friend Shared ReadOnly g_Const As New Sabitler

    ''' <summary>
    ''' A value of the program's registry settings, VARSAYILAN while it has not been written.
    ''' </summary>
    Friend Shared Function _Readregistry(ByVal BOLUM As String, ByVal ANAHTAR As String, ByVal VARSAYILAN As Object) As String
        Return GetSetting(Application.ProductName, BOLUM, ANAHTAR, CStr(VARSAYILAN))
    End Function

    Friend NotInheritable Class Sabitler
        ''' <summary>
        ''' A movement number no movement has.
        ''' </summary>
        Friend ReadOnly _Tretmez_Int64 As Long = -1

        Friend Function _Int64Parse(ByVal DEGER As String) As Long
            Dim SONUC As Long
            Long.TryParse(DEGER, SONUC)
            Return SONUC
        End Function

        Friend Function _Integer32Parse(ByVal DEGER As Object) As Integer
            Return CInt(DEGER)
        End Function

        ''' <summary>
        ''' The numbered setting ANAHTAR, kept with the program's registry values; "0" while unset.
        ''' </summary>
        Friend Function _NormalDr(ByVal ANAHTAR As String) As Ayar
            Return New Ayar(_Readregistry("Ayarlar", ANAHTAR, "0"))
        End Function
    End Class

    Friend NotInheritable Class Ayar
        Friend ReadOnly _ToString As String

        Friend Sub New(ByVal DEGER As String)
            _ToString = DEGER
        End Sub

        Friend ReadOnly Property _ToInteger32 As Integer
            Get
                Return CInt(Val(_ToString))
            End Get
        End Property
    End Class
End Class
End Namespace
