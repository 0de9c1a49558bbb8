' Form fields plus a constructor that hands closing, plain and key event handlers to ElleFen
' helpers, then assigns dvi and dvj.
Namespace TorvoRio
Partial Public Class KULLANICI_HESAPLARI
    Inherits Form

    Dim dvi As Class1
    Friend dvj As Long
    Public Sub New()
        ElleFen.AssistantType.SplitMenu(Me, New FormClosingEventHandler(AddressOf SplitMenu))
        ElleFen.VectorService.SplitMenu(Me, New EventHandler(AddressOf ClearContext))
        ElleFen.ServerProvider.SplitMenu(Me, New KeyEventHandler(AddressOf SplitMenu))
        dvi = New Class1
        dvj = ElleFen.IconSet.SplitMenu(376440)
        ' Called last, so dvi and dvj are already assigned when it runs.
        SplitMenu()

    End Sub

End Class
End Namespace
