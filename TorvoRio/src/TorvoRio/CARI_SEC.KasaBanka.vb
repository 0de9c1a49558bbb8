Namespace TorvoRio
Partial Public Class CARI_SEC

    ''' <summary>
    ''' The mode the picker is opened in; the cash movement search opens it to choose (SECIM).
    ''' </summary>
    Friend FORM_MODU As FORM_MODLARI

    Friend Enum FORM_MODLARI
        SECIM
    End Enum

End Class
End Namespace
