' Declares per-instance state fields and stores one YetkiVarmi result when each instance is built.
Imports ElleFen

Namespace TorvoRio
Partial Public Class CEK_SENET_ANA
    Dim MyLang As New Class1

    Dim CARIID As String
    Dim CARI_KODU As String
    Dim CekSenet As New Cls_CekSenet
    Dim DS As DataSet

    ''' <summary>
    ''' Evaluated once per instance, before the constructor body calls InitializeComponent.
    ''' </summary>
    Public CEK_SENET_GUNCELLE_IZIN As Boolean = YetkiVarmi(302556)

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
