' Builds the form: hands its closing and load handlers, with the form, to ElleFen helpers, then
' creates a Class1 instance and calls SplitMenu.
Namespace TorvoRio
Partial Public Class STOK_TOPLU_FIYAT
    Dim CLS As Class1
    Sub New()

        MyBase.New()

        ' The handler bound here takes FormClosingEventArgs parameters.
        ElleFen.AssistantType.SplitMenu(Me, New System.Windows.Forms.FormClosingEventHandler(AddressOf STOK_TOPLU_FIYAT_FormClosing))

        ElleFen.VectorService.SplitMenu(Me, New System.EventHandler(AddressOf STOK_TOPLU_FIYAT_Load))

        ' CLS is set before the parameterless SplitMenu call, so that call already sees it as
        ' non-Nothing.
        CLS = New Class1

        SplitMenu()

    End Sub
End Class
End Namespace
