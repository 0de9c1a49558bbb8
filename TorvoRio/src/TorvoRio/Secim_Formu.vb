Namespace TorvoRio
''' <summary>
''' The selection list that the search screens open: it shows the rows they hand it.
''' </summary>
Public Class Secim_Formu
    Inherits System.Windows.Forms.Form

    Public Enum ACILIS_TIPI
        YENI
    End Enum

    Public ACILIS_TURU As ACILIS_TIPI

    Friend WithEvents DGV_LISTE As DataGridView

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.DGV_LISTE = New DataGridView()
        Me.DGV_LISTE.Dock = DockStyle.Fill
        Me.DGV_LISTE.ReadOnly = True
        Me.DGV_LISTE.AllowUserToAddRows = False
        Me.DGV_LISTE.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.Controls.Add(Me.DGV_LISTE)
        Me.ClientSize = New Size(800, 450)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "Seçim"
    End Sub

    Public Sub LISTE_DOLDUR(ByVal DS As DataSet)
        DGV_LISTE.DataSource = DS.Tables(0)
    End Sub

End Class
End Namespace
