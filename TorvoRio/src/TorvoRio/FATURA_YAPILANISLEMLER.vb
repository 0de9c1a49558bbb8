Namespace TorvoRio
''' <summary>
''' The operations done on an invoice, which Cls_Fatura.KarisikListele fills: the lines in KAR, the
''' invoice total and the amount left.
''' </summary>
Public Class FATURA_YAPILANISLEMLER
    Inherits System.Windows.Forms.Form

    Friend WithEvents KAR As DataGridView
    Friend WithEvents TxtToplamTutar As TextBox
    Friend WithEvents TxtKalanTutar As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.KAR = New DataGridView()
        Me.TxtToplamTutar = New TextBox()
        Me.TxtKalanTutar = New TextBox()
        Me.Label1 = New Label()
        Me.Label2 = New Label()
        Me.KAR.Columns.Add("KOD", "Kod")
        Me.KAR.Columns.Add("STOK_ADI", "Stok Adı")
        Me.KAR.Columns.Add("MIKTAR", "Miktar")
        Me.KAR.Columns.Add("BIRIM", "Birim")
        Me.KAR.Columns.Add("TUTAR", "Tutar")
        Me.KAR.AllowUserToAddRows = False
        Me.KAR.ReadOnly = True
        Me.KAR.Location = New Point(8, 8)
        Me.KAR.Size = New Size(584, 300)
        Me.KAR.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Label1.Text = "Toplam Tutar"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(8, 322)
        Me.Label1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.TxtToplamTutar.ReadOnly = True
        Me.TxtToplamTutar.Location = New Point(100, 318)
        Me.TxtToplamTutar.Size = New Size(150, 22)
        Me.TxtToplamTutar.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label2.Text = "Kalan Tutar"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(300, 322)
        Me.Label2.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.TxtKalanTutar.ReadOnly = True
        Me.TxtKalanTutar.Location = New Point(390, 318)
        Me.TxtKalanTutar.Size = New Size(150, 22)
        Me.TxtKalanTutar.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Controls.AddRange(New Control() {Me.KAR, Me.Label1, Me.TxtToplamTutar, Me.Label2, Me.TxtKalanTutar})
        Me.ClientSize = New Size(600, 350)
        Me.Name = "FATURA_YAPILANISLEMLER"
        Me.Text = "Yapılan İşlemler"
    End Sub
End Class
End Namespace
