Namespace TorvoRio
Partial Public Class CEK_SENET_EKLE

    Dim MyFunctions As New Class1
    Dim CekSenetFonksiyonlari As New Cls_CekSenet

    ''' <summary>
    ''' InitializeComponent must run first; designer controls stay Nothing until then.
    ''' </summary>
    Sub New()


        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()
        ' InitializeComponent() çağrısından sonra Sub New() içinde ekle.

    End Sub

End Class
End Namespace
