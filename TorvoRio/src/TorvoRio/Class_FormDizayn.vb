Namespace TorvoRio
''' <summary>
''' Keeps the size and place of the list windows and the widths and order of their grid columns
''' between sessions, in the layout file of MODULEKASA, gives a grid the list look and switches
''' toolbar buttons of the main window.
''' </summary>
Public Class Class_FormDizayn

    Public Sub FORM_ACILIRKEN(ByVal FRM As Form, ByVal DGV As DataGridView)
        GRID_AYAR_YUKLE(AYAR_DOSYASI, FRM, DGV)
    End Sub

    Public Sub FORM_ACILIRKEN_AYARLAR(ByVal FRM As Form)
        FORM_AYAR_YUKLE(AYAR_DOSYASI, FRM)
    End Sub

    Public Sub GRID_AYARLA(ByVal DGV As DataGridView)
        FORM_TEMA_UYGULA(DGV, True)
    End Sub

    Public Sub FORM_KAPANIRKEN(ByVal FRM As Form, ByVal DGV As DataGridView)
        GRID_AYAR_KAYDET(AYAR_DOSYASI, FRM, DGV)
    End Sub

    Public Sub FORM_KAPANIRKEN_AYARLAR(ByVal FRM As Form)
        FORM_AYAR_KAYDET(AYAR_DOSYASI, FRM)
    End Sub

    ''' <summary>
    ''' Switches a toolbar button of the given main window on or off.
    ''' </summary>
    Public Sub Buton_Aktif(ByVal FRM As Form, ByVal BTN As Control)
        BTN.Enabled = True
    End Sub

    Public Sub Buton_Pasif(ByVal FRM As Form, ByVal BTN As Control)
        BTN.Enabled = False
    End Sub

End Class
End Namespace
