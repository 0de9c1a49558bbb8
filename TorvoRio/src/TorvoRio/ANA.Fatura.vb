Namespace TorvoRio
''' <summary>
''' What the invoice payment posting (Cls_Fatura.IslemKaydet) shows on the main window: the operation in the
''' invoice state panel, with the payment plan of the invoice.
''' </summary>
Partial Public Class ANA

    Friend Enum eFrmType
        FATURA
    End Enum

    Friend _cls_Fatura_Odeme_Plani As New Cls_Fatura_OdemeTahsilat

    Friend Sub Display_Fatura(ByVal BASLIK As String, ByVal ACIKLAMA As String, ByVal ISLEM As Class_KayitGoster.ISLEM_BILGI_ID, ByVal TUR As eFrmType, ByVal PLAN As Cls_Fatura_OdemeTahsilat, ByVal EK1 As Object, ByVal EK2 As Object)
        LABEL_ANA_FATURADURUMBILGI.Text = Trim(BASLIK & " " & ACIKLAMA)
    End Sub
End Class
End Namespace
