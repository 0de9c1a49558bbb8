Namespace TorvoRio
Partial Public Class Class_Kayit_Yeni

    ''' <summary>
    ''' Carries out intervention TIP on a movement whose operation code is ISLEM, with ACIKLAMA (its
    ''' document number, or empty) for the log. The area block of the code picks the handler: cash 10xx,
    ''' current account 11xx, bank 12xx, invoices 13xx, stock 17xx; other codes have none.
    ''' </summary>
    Public Sub MUDAHALE_KAYDET(ByVal ACIKLAMA As String, ByVal TIP As MUDAHALE_TIPI, ByVal ISLEM As Long)
        Dim KOD As ISLEM_BILGI_ID = CType(ISLEM, ISLEM_BILGI_ID)
        Select Case ISLEM \ 100
            Case 10 : SplitMenu(KOD, ACIKLAMA, TIP)
            Case 11 : ClearContext(KOD, ACIKLAMA, TIP)
            Case 12 : BuildActivator(KOD, ACIKLAMA, TIP)
            Case 13 : DisableSolution(KOD, ACIKLAMA, TIP)
            Case 17 : AddPage(KOD, ACIKLAMA, TIP)
        End Select
    End Sub

End Class
End Namespace
