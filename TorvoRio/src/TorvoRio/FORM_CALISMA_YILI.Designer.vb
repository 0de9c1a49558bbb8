Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FORM_CALISMA_YILI
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Dim components As System.ComponentModel.IContainer

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_ISLEMBILGI As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Text = "ÇALIŞMA YILI"
        Me.ClientSize = New Size(360, 120)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.PANEL_TANIMLAR_BAR = New Panel : Me.LABEL_ISLEMBILGI = New Label
        Cubuk(Me, Me.PANEL_TANIMLAR_BAR, Me.LABEL_ISLEMBILGI)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
