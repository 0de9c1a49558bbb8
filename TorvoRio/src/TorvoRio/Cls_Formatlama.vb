Namespace TorvoRio
''' <summary>
''' The number formatting that Cls_Fatura.HareketGoruntule names Cls_Formatlama is Class1's FORMATLA and its
''' FORMATLAMATIPI.
''' </summary>
Public Class Cls_Formatlama
    Inherits Class1
End Class
End Namespace
