Namespace TorvoRio
Partial Public Class STOK_TOPLU_FIYAT
    Dim CLS As Class1
    Sub New()

        MyBase.New()

        ' The SplitMenu overload bound here must take FormClosingEventArgs parameters.
        ElleFen.AssistantType.SplitMenu(Me, New System.Windows.Forms.FormClosingEventHandler(AddressOf SplitMenu))

        ElleFen.VectorService.SplitMenu(Me, New System.EventHandler(AddressOf SplitMenu))

        CLS = New Class1

        SplitMenu()

    End Sub
End Class
End Namespace
