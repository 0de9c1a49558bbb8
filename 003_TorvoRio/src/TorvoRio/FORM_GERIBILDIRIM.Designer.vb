Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FORM_GERIBILDIRIM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
<System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_ISLEMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_OK As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
End Class
End Namespace
