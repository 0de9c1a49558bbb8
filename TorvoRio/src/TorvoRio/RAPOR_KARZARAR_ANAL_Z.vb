' A report form whose constructor creates two helper objects, then calls SplitMenu.
Namespace TorvoRio
Partial Public Class RAPOR_KARZARAR_ANALIZ
    Inherits Form

    Private bbg As Class_KarZarar
    Private bbh As Class1
    Public Sub New()
        MyBase.New()
        ElleFen.VectorService.SplitMenu(Me, AddressOf SplitMenu)
        Me.bbg = New Class_KarZarar
        Me.bbh = New Class1
        ' Runs only after both fields are assigned, so SplitMenu sees them set.
        SplitMenu()
    End Sub
End Class
End Namespace
