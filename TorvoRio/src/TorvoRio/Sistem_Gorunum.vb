Namespace TorvoRio
''' <summary>
''' Lays out the settings, user, year-end, about and licence windows: a title bar on top, the boxes
''' in two columns (a label, then the box it names) and the buttons at the bottom.
''' </summary>
Module Sistem_Gorunum

    Friend Function Tablo(ByVal KAP As Control, ByVal ParamArray KONTROLLER() As Control) As TableLayoutPanel
        Tablo = New TableLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .ColumnCount = 2}
        For Each KONTROL As Control In KONTROLLER
            If TypeOf KONTROL Is Label Then KONTROL.Anchor = AnchorStyles.Left
            Tablo.Controls.Add(If(KONTROL, New Label))
        Next
        KAP.Controls.Add(Tablo)
        Tablo.BringToFront()
    End Function

    Friend Sub Cubuk(ByVal FORM As Form, ByVal PANEL As Panel, ByVal YAZI As Label)
        PANEL.Dock = DockStyle.Top
        PANEL.Height = 36
        YAZI.Dock = DockStyle.Fill
        YAZI.TextAlign = ContentAlignment.MiddleLeft
        YAZI.Text = FORM.Text
        PANEL.Controls.Add(YAZI)
        FORM.Controls.Add(PANEL)
    End Sub

    Friend Function Dugmeler(ByVal KAP As Control, ByVal ParamArray KONTROLLER() As Control) As FlowLayoutPanel
        Dugmeler = New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
        Dugmeler.Controls.AddRange(KONTROLLER)
        KAP.Controls.Add(Dugmeler)
    End Function

End Module
End Namespace
