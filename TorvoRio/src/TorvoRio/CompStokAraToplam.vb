Namespace TorvoRio
''' <summary>
''' The stock subtotal box of the movement list, with one appearance per figure it shows.
''' </summary>
Public Class CompStokAraToplam
    Inherits UserControl

    Public ReadOnly Property Appearance As New vbs_Appearance
    Public ReadOnly Property AppearanceOrtalamaBirimFiyat As New vbs_Appearance
    Public ReadOnly Property AppearanceToplamCikisFiyati As New vbs_Appearance
    Public ReadOnly Property AppearanceToplamCikisMiktari As New vbs_Appearance
    Public ReadOnly Property AppearanceToplamCikisTutari As New vbs_Appearance
    Public ReadOnly Property AppearanceToplamGirisFiyati As New vbs_Appearance
    Public ReadOnly Property AppearanceToplamGirisMiktari As New vbs_Appearance
    Public ReadOnly Property AppearanceToplamGirisTutari As New vbs_Appearance
    Public ReadOnly Property AppearanceToplamStok As New vbs_Appearance

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        Appearance.Uygula(Me)
        MyBase.OnPaintBackground(e)
    End Sub
End Class
End Namespace
