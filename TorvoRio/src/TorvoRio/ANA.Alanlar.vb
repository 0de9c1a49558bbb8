' Holds the state of the ANA form: helper objects built with the form, one application setting,
' and flags and numbers read from a single registry key under HKEY_CURRENT_USER. Field
' initializers load all of it, so each new ANA reads the registry afresh, and changes made to it
' later are not seen by a form that is already open.
Namespace TorvoRio
Partial Public Class ANA
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer
    Dim dlr As New Class1
    Dim dls As String = My.Settings.nextVersion
    ''' <summary>
    ''' A missing value name returns the default 0, which converts to False; if the whole key is
    ''' absent GetValue returns Nothing, which converts to False here and to 0 in the numeric fields
    ''' below.
    ''' </summary>
    Dim dlt As Boolean = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "RenkTamEkran", 0)
    Dim dlu As New Class_Cozunurluk
    Dim dlv As New Class_MSQL
    Dim dlx As New Class_AnaMenuBilgi
    Dim dly As Boolean = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "BenceHesapla", 0)
    Dim dlz As Long = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "MaliyeGenisligi", 0)
    Dim dma As Integer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "FaturaTuru", 0)
    Dim dmb As Integer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "OzelKod1Turu", 0)
    Dim dmc As Integer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "OzelKod2Turu", 0)
    Dim dmd As Boolean = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "SatirTekstBul", 0)
    Dim dme As New Guncelleme
    Dim dmf As Long = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "HizmetMasrafGenisligi", 0)
    Dim dmg As New Cls_Fatura
    Dim dmh As Long = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "KDVGosterim", 0)
    Dim dmi As Long = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "OzelKod1GosterimTuru", 0)
    Dim dmj As Integer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "OzelKod2GosterimTuru", 0)
    Dim dmk As Boolean = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Evtevik\ElleFen", "PLUIleArati", 0)

    Public Sub New()
        ' Field initializers have already run here, so every registry value above is loaded before
        ' InitializeComponent.
        InitializeComponent()
    End Sub

End Class
End Namespace
