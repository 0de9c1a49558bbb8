Namespace TorvoRio
Partial Public Class CEK_SENET_HAREKET_EKLE

    ' What the opener hands over before showing the dialog.
    Friend Shared CEK_EVRAK_NO As String = ""
    Friend Shared CEK_NUMARASI As String = ""
    ' The preselected account, bank and cash box codes; empty preselects none.
    Friend Shared CEK_SENET_CARI_KODU As String = ""
    Friend Shared Banka_Kodu As String = ""
    Friend Shared Kasa_Kodu As String = ""
    Friend Shared CEK_ENT_KAYIT_ACILMASIN As Integer = 0
    ''' <summary>
    ''' 1 when the cheque list opened the dialog, so the list is refreshed after a save.
    ''' </summary>
    Friend Shared CekSenetCagiranForm As Integer = 0

    Friend SAYFA_KODU As String
    Friend TEMPLATE_ADI As String
    Friend BIRINCI_TABLO_ADI As String
    Friend ARAMA_TABLO_ADI As String
    Friend BIRINCI_TABLO_ID As Long
    Friend GUNCELLENDI As Boolean
    Friend KASA_BANKA_ARAMA_KASA As Cls_CekSenet.ArrayBuilder.CEK_SENET_DURUMLARI

    ''' <summary>
    ''' Sets the dialog up for the cheque or note taken over under record ZIMMET.
    ''' </summary>
    Friend Sub CEK_SENET_HAREKET_EKLE(ByVal ZIMMET As Long, ByVal CEK_SENET_ID As Long)
        ElleFen.SymbolService.bzd = CEK_SENET_ID
        CEK_EVRAK_NO = CStr(ZIMMET)
    End Sub

    Private Shared Function TabloDoldur(ByVal SORGU As String) As DataSet
        Return ElleFen.BuilderSettings.SplitMenu(SORGU)
    End Function

    Private Shared Sub FormMerkeziYerlestir(ByVal FRM As Form, ByVal ORTALA As Boolean)
        If ORTALA Then FRM.StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' The account cards shown in open account windows are read again after a posting.
    ''' </summary>
    Private Shared Sub CariKartiGunceller()
        For Each FRM As Form In Application.OpenForms
            If TypeOf FRM Is CARI_ANA Then FRM.Refresh()
        Next
    End Sub

End Class
End Namespace
