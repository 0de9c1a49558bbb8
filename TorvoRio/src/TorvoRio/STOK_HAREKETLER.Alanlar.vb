' Reads a saved permission flag and builds the designer components.
Namespace TorvoRio
Partial Public Class STOK_HAREKETLER
    Dim bkl As New Class1
    ''' <summary>
    ''' True only when the saved setting is 1; a missing setting defaults to 0, giving False.
    ''' </summary>
    Public STOK_HAREKET_GRID_GUNCELLE_IZIN As Boolean = (GetSetting(_EvtevikProgramName, "BA", "K8", 0) = 1)

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
