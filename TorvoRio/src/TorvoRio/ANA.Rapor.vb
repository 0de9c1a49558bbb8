Namespace TorvoRio
Partial Public Class ANA

    ' The record buttons of the main window that the report centre turns off while it is open and on
    ' again when it closes (RAPORLAR_ANA). The main window shows no record toolbar, so they are not placed.
    Friend WithEvents Btn_Yeni As New Button
    Friend WithEvents Btn_Kaydet As New Button
    Friend WithEvents Btn_Duzenle As New Button
    Friend WithEvents Btn_Sil As New Button
    Friend WithEvents Btn_Ara As New Button
    Friend WithEvents Btn_Yazdir As New Button
    Friend WithEvents Btn_Onceki As New Button
    Friend WithEvents Btn_Sonraki As New Button
    Friend WithEvents Btn_Yenile As New Button

End Class
End Namespace
