' Button handlers on a bank-movement entry form that each store values in shared ElleFen settings
' before passing the default instance of a selection form (BANKA_SEC, CARI_SEC or KASAKARTI_SEC)
' to ElleFen.ActivityTable.SplitMenu. The two bank buttons also set KAYIT, which is Friend so
' other code in the assembly can read which one ran.
Namespace TorvoRio
Partial Public Class BANKA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Dim Hareket As Cls_BankaHareket
    Friend KAYIT As Byte

    ''' <summary>
    ''' Calls OutlineInfoConditionTable.SplitMenu only when both checks are true; And, unlike
    ''' AndAlso, evaluates both sides even when the first is False.
    ''' </summary>
    Private Sub Hareket_Isle(sender As Object, e As EventArgs)
        If ElleFen.PcitureContext.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me)) And ElleFen.ConfigOptions.SeciliNodeDesigner = ElleFen.IconSet.SplitMenu(115156) Then ElleFen.OutlineInfoConditionTable.SplitMenu(HRK, ElleFen.ConfigOptions.firstCaption, ElleFen.ConfigOptions.SeciliBankaHareketTipi)
    End Sub

    Private Sub Kayit1_Ac(sender As Object, e As EventArgs) Handles Button_BankaSec.Click
        ' KAYIT and SeciliProcessQueue are set before BANKA_SEC is passed on, so both are already
        ' in place when it is handled.
        KAYIT = CByte(ElleFen.IconSet.SplitMenu(115160))
        ElleFen.ConfigOptions.SeciliProcessQueue = CType(ElleFen.IconSet.SplitMenu(115164), ElleFen.ConfigOptions.ProcessQueue)
        Dim DR As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_SEC)
    End Sub

    Private Sub Kayit2_Ac(sender As Object, e As EventArgs) Handles Button_BankaSec2.Click
        ' Same steps as Kayit1_Ac, with different constants for KAYIT and the queue value.
        KAYIT = CByte(ElleFen.IconSet.SplitMenu(115168))
        ElleFen.ConfigOptions.SeciliProcessQueue = CType(ElleFen.IconSet.SplitMenu(115172), ElleFen.ConfigOptions.ProcessQueue)
        Dim DR As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_SEC)
    End Sub

    Private Sub Secim1_Ac(sender As Object, e As EventArgs) Handles Button_CariSec.Click
        ' The shared setting is written first, then CARI_SEC is passed on.
        ElleFen.StoreFactory.SeciliDockingPaneSettings = CType(ElleFen.IconSet.SplitMenu(115176), ElleFen.StoreFactory.DockingPaneSettings)
        Dim DR As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub

    Private Sub Secim2_Ac(sender As Object, e As EventArgs) Handles Button_KasaSec.Click
        ElleFen.ToolboxProvider.cav = CType(ElleFen.IconSet.SplitMenu(115180), ElleFen.ToolboxProvider.BuilderHelper)
        Dim DR As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.KASAKARTI_SEC)
    End Sub

End Class
End Namespace
