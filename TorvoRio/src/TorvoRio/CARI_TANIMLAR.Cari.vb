Namespace TorvoRio
Partial Public Class CARI_TANIMLAR

    ' The group window keeps its layout with the account picker's.
    Private ReadOnly GRID_AYAR As MODUL_GENEL.GRID_AYARLARI = MODUL_GENEL.GRID_AYAR
    ' The program runs as one main window (mode 1), which gets the focus back when this window closes.
    Private Const CALISMA_MODU As String = "1"
    Private ReadOnly MSG_BASLIK As String = Application.ProductName

    Private Sub FORM_BICIMLE(ByVal FORM As Form, ByVal UYGULA As Boolean)
        MODUL_GENEL.FORM_TEMASI(FORM, UYGULA)
    End Sub

    ''' <summary>
    ''' Reads with the query, or with KOMUT runs it as a command; a command gives an empty set.
    ''' </summary>
    Private Function DATARE(ByVal SQL As String, Optional ByVal KOMUT As Boolean = False) As DataSet
        If Not KOMUT Then Return ElleFen.SelectionLoader.doj.SORGU(SQL)
        ElleFen.SelectionLoader.doj.KOMUT(SQL)
        Return New DataSet
    End Function
End Class
End Namespace
