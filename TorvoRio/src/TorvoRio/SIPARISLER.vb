Namespace TorvoRio
''' <summary>
''' The order screen's stock fields, which the stock list fills when it is opened to pick a code or a name.
''' </summary>
Public Class SIPARISLER
    Inherits Form

    Friend WithEvents CB_STOK_KODU As New ComboBox With {.Name = "CB_STOK_KODU", .DisplayMember = "KODU", .Dock = DockStyle.Top}
    Friend WithEvents CB_STOK_ADI As New ComboBox With {.Name = "CB_STOK_ADI", .DisplayMember = "ADI", .Dock = DockStyle.Top}

    Public Sub New()
        Controls.Add(CB_STOK_ADI)
        Controls.Add(CB_STOK_KODU)
        Name = "SIPARISLER"
        Text = "SIPARISLER"
    End Sub
End Class
End Namespace
