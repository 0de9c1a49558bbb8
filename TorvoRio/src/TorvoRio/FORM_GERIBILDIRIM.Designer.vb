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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Text = "GERİ BİLDİRİM"
        Me.ClientSize = New Size(420, 240)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.PANEL_TANIMLAR_BAR = New Panel : Me.LABEL_ISLEMBILGI = New Label
        Me.BTN_OK = New Button With {.Text = "Tamam"} : Me.Button_Vazgec = New Button With {.Text = "Vazgeç"}
        Cubuk(Me, Me.PANEL_TANIMLAR_BAR, Me.LABEL_ISLEMBILGI)
        Dugmeler(Me, Me.BTN_OK, Me.Button_Vazgec)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
