Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FORM_CALISMA_YILI
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Dim components As System.ComponentModel.IContainer

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_ISLEMBILGI As System.Windows.Forms.Label
End Class
End Namespace
