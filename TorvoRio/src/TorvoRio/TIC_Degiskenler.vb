Namespace TorvoRio
''' <summary>
''' Modes the stock screens hand to the wait window.
''' </summary>
Public NotInheritable Class TIC_Degiskenler
    Public Enum BEKLEME_FORMU_MODU
        KAYITLIK
    End Enum

    Public Shared bekleme_formu_modu_kayitlik As BEKLEME_FORMU_MODU
End Class
End Namespace
