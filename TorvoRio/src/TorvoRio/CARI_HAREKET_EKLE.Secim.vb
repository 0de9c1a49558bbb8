' Event handlers for the CARI_HAREKET_EKLE form that write selection settings into shared ElleFen
' members and then open a picker form through ElleFen.ActivityTable.SplitMenu. TEK and TOP differ
' only in the looked-up values they assign before opening CARI_SEC. OZ opens KASAKARTI_SEC and OP
' opens BANKA_SEC, each after setting one shared value. SIL passes ClsHareket on only when two
' checks pass.
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class CARI_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Private aio As Cls_CariHareket
    ''' <summary>
    ''' Friend, so other code in the assembly can read it; TEK and TOP assign it through CByte,
    ''' which fails for values outside 0 to 255.
    ''' </summary>
    Friend aip As Byte

    Private Sub SIL(ByVal sender As Object, ByVal e As EventArgs)
        ' VB's And evaluates both conditions even when the first is False; the movement's receipt is
        ' printed only when both hold.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.AssistantProjectScope.SplitMenu(Me)) And ElleFen.StoreFactory.nextVersion = ElleFen.IconSet.SplitMenu(170800) Then ElleFen.BookmarkProviderProjectScope.SplitMenu(ClsHareket, ElleFen.StoreFactory.firstCaption, ElleFen.StoreFactory.SeciliCariHareketTipi)
    End Sub
    Private Sub TEK(ByVal sender As Object, ByVal e As EventArgs)
        ' Both settings are written before CARI_SEC is opened on the next line.
        aip = CByte(ElleFen.IconSet.SplitMenu(170804)) : ElleFen.StoreFactory.SeciliDockingPaneSettings = CType(ElleFen.IconSet.SplitMenu(170808), ElleFen.StoreFactory.DockingPaneSettings)
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub
    Private Sub TOP(ByVal sender As Object, ByVal e As EventArgs)
        aip = CByte(ElleFen.IconSet.SplitMenu(170812)) : ElleFen.StoreFactory.SeciliDockingPaneSettings = CType(ElleFen.IconSet.SplitMenu(170816), ElleFen.StoreFactory.DockingPaneSettings)
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub
    Private Sub OZ(ByVal sender As Object, ByVal e As EventArgs)
        ' Set before KASAKARTI_SEC is opened.
        ElleFen.ToolboxProvider.cav = CType(ElleFen.IconSet.SplitMenu(170820), ElleFen.ToolboxProvider.BuilderHelper)
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.KASAKARTI_SEC)
    End Sub
    Private Sub OP(ByVal sender As Object, ByVal e As EventArgs)
        ' Set before BANKA_SEC is opened.
        ElleFen.ConfigOptions.SeciliProcessQueue = CType(ElleFen.IconSet.SplitMenu(170824), ElleFen.ConfigOptions.ProcessQueue)
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_SEC)
    End Sub

    Private Sub AktarimFooter(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
End Class
End Namespace
