Namespace TorvoRio
''' <summary>
''' The company's information, which ANA fills from the company row before it shows the window.
''' </summary>
Public Class FIRMA_BILGILERI
    Inherits System.Windows.Forms.Form

    Friend WithEvents TXT_FIRMA_ADI As TextBox
    Friend WithEvents TXT_FIRMA_UNVANI As TextBox
    Friend WithEvents TXT_FIRMA_ADRESI As TextBox
    Friend WithEvents TXT_FIRMA_ILCESI As TextBox
    Friend WithEvents COMBO_FIRMA_ILI As ComboBox
    Friend WithEvents TXT_FIRMA_TELEFONU As TextBox
    Friend WithEvents TXT_FIRMA_FAKSI As TextBox
    Friend WithEvents CHECK_FIRMA As CheckBox
    Friend WithEvents TXT_FIRMA_VERGI_NO As TextBox
    Friend WithEvents BTN_KAPAT As Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.TXT_FIRMA_ADI = New TextBox()
        Me.TXT_FIRMA_UNVANI = New TextBox()
        Me.TXT_FIRMA_ADRESI = New TextBox()
        Me.TXT_FIRMA_ILCESI = New TextBox()
        Me.COMBO_FIRMA_ILI = New ComboBox()
        Me.TXT_FIRMA_TELEFONU = New TextBox()
        Me.TXT_FIRMA_FAKSI = New TextBox()
        Me.CHECK_FIRMA = New CheckBox()
        Me.TXT_FIRMA_VERGI_NO = New TextBox()
        Me.BTN_KAPAT = New Button()
        Me.SuspendLayout()
        Dim ALANLAR() As Control = {Me.TXT_FIRMA_ADI, Me.TXT_FIRMA_UNVANI, Me.TXT_FIRMA_ADRESI, Me.TXT_FIRMA_ILCESI, Me.COMBO_FIRMA_ILI, Me.TXT_FIRMA_TELEFONU, Me.TXT_FIRMA_FAKSI, Me.CHECK_FIRMA, Me.TXT_FIRMA_VERGI_NO}
        Dim BASLIKLAR() As String = {"FİRMA ADI", "ÜNVANI", "ADRESİ", "İLÇESİ", "İLİ", "TELEFONU", "FAKSI", "", "VERGİ NO"}
        For I As Integer = 0 To ALANLAR.Length - 1
            Dim BASLIK As New Label()
            BASLIK.Text = BASLIKLAR(I)
            BASLIK.Location = New Point(12, 15 + I * 28)
            BASLIK.Size = New Size(100, 20)
            ALANLAR(I).Location = New Point(120, 12 + I * 28)
            ALANLAR(I).Size = New Size(260, 21)
            Me.Controls.Add(BASLIK)
            Me.Controls.Add(ALANLAR(I))
        Next
        Me.BTN_KAPAT.Text = "KAPAT"
        Me.BTN_KAPAT.DialogResult = DialogResult.OK
        Me.BTN_KAPAT.Location = New Point(305, 270)
        Me.Controls.Add(Me.BTN_KAPAT)
        Me.AcceptButton = Me.BTN_KAPAT
        Me.ClientSize = New Size(394, 305)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "FİRMA BİLGİLERİ"
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
