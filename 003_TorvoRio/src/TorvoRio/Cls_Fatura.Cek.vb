Namespace TorvoRio
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' Whether any payment or collection movement is recorded against the invoice.
    ''' </summary>
    Public Function OdemesiVar(ByVal FATURA_ID As Long) As Boolean
        Return FATURA_ISLEM_HAREKET_VARMI(FATURA_ID)
    End Function

End Class
End Namespace
