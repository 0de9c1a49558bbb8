Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FORM_GRID_DIZAYN
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_ISLEMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Yukari As System.Windows.Forms.Button
    Friend WithEvents Button_Asagi As System.Windows.Forms.Button
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents BTN_PRO_OK As System.Windows.Forms.Button
    Friend WithEvents Button_MiktarDusur As System.Windows.Forms.Button
    Friend WithEvents Button_MiktarArttir As System.Windows.Forms.Button
    Friend WithEvents DGV_DATA As System.Windows.Forms.DataGridView
    Friend WithEvents DGV_VIEW As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Public Sub New()
        ElleFen.OutlineInvokerToolboxLayout.SplitMenu(Me, New System.ComponentModel.CancelEventHandler(AddressOf FORM_GRID_DIZAYN_Closing))
        InitializeComponent()
        ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
    End Sub

End Class
End Namespace
