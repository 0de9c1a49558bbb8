' A form whose two button handlers set DialogResult to OK or Cancel and then close it, so a caller
' using ShowDialog can tell acceptance from refusal; its Shown and TextChanged handlers do
' nothing.
Namespace TorvoRio
Public Class LISANS_SOZLESMESI
    Private Sub LISANS_SOZLESMESI_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

    Private Sub BUTTON2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BUTTON1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub
#Region "Constructors"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

End Class
End Namespace
