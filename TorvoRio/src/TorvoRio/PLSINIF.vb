Namespace TorvoRio
''' <summary>
''' What the invoice search dialog uses of the program: its form dressing, the wait cursor and the
''' queries of Class_Query.
''' </summary>
Module PLSINIF
    Public ReadOnly Property Sorgu As Class_Query
        Get
            Return ElleFen.SelectionLoader.dpb
        End Get
    End Property

    Public Sub Fill_Form(ByVal FORM As Form, ByVal DURUM As Boolean)
        ElleFen.SelectionLoader.FormEfekt(FORM, DURUM)
    End Sub

    Public Sub Cursor_Wait(ByVal FORM As Form, ByVal BEKLE As Boolean)
        FORM.Cursor = If(BEKLE, Cursors.WaitCursor, Cursors.Default)
    End Sub
End Module
End Namespace
