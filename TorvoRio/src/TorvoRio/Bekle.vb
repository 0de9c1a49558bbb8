Namespace TorvoRio
''' <summary>
''' The wait window shown while the stock cards load.
''' </summary>
Public Class Bekle
    Inherits Form

    Public Sub New()
        Controls.Add(New ProgressBar With {.Dock = DockStyle.Fill, .Style = ProgressBarStyle.Marquee})
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(240, 30)
        Name = "Bekle"
        Text = "Bekle"
    End Sub
End Class
End Namespace
