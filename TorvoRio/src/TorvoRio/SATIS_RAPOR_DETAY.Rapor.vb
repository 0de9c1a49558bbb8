Namespace TorvoRio
Partial Class SATIS_RAPOR_DETAY

    ' The sale's payment state (its text and colour), account code, day, cash or bank, discount rate and purchase
    ' totals, which Class_Satis_Detay fills and the designer pieces do not declare.
    Friend WithEvents DURUM_RENK As Label
    Friend WithEvents DURUM As Label
    Friend WithEvents CARI_KOD As Label
    Friend WithEvents GUN As Label
    Friend WithEvents KASA_BANKA_S As Label
    Friend WithEvents SATIS_INDIRIM_YUZDE_TOPLAM As Label
    Friend WithEvents ALIS_TOPLAM As Label
    Friend WithEvents ALIS_GENEL_TOPLAM As Label

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
