Namespace TorvoRio
''' <summary>
''' The log of operations (ISLEMLER): the list, filtered by the clauses that ISLEMLER_DETAYLI_ARA
''' writes into _WHERE_ and _TARIH_, and the button that opens that search.
''' </summary>
Public Class ISLEMLER_ANA
    Inherits System.Windows.Forms.Form

    Public _WHERE_ As String = String.Empty
    Public _TARIH_ As String = String.Empty

    Friend WithEvents DGV_ISLEMLER As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                             .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Friend WithEvents Button_DetayliAra As New Button With {.Text = "Detaylı Ara", .AutoSize = True}
    Friend WithEvents Button_Yenile As New Button With {.Text = "Yenile", .AutoSize = True}

    Public Sub New()
        Me.Text = "İŞLEMLER"
        Me.ClientSize = New Size(800, 500)
        Me.Controls.Add(DGV_ISLEMLER)
        Dugmeler(Me, Button_DetayliAra, Button_Yenile)
    End Sub

    ''' <summary>
    ''' Lists the operations again with the search clauses, then repaints.
    ''' </summary>
    Public Overrides Sub Refresh()
        Dim SORGU As String = "SELECT * FROM ISLEMLER"
        Dim KOSUL As String = String.Join(" AND ", New String() {_WHERE_, _TARIH_}.Where(Function(PARCA) PARCA <> ""))
        If KOSUL <> "" Then SORGU &= " WHERE " & KOSUL
        Dim TABLO As DataSet = ElleFen.Baglanti.SorguDataSet(SORGU & " ORDER BY ID DESC")
        If TABLO IsNot Nothing Then DGV_ISLEMLER.DataSource = TABLO.Tables(0)
        MyBase.Refresh()
    End Sub

    Private Sub ISLEMLER_ANA_Load(sender As Object, e As EventArgs) Handles Me.Load
        Refresh()
    End Sub

    Private Sub Button_DetayliAra_Click(sender As Object, e As EventArgs) Handles Button_DetayliAra.Click
        _WHERE_ = String.Empty
        _TARIH_ = String.Empty
        My.Forms.ISLEMLER_DETAYLI_ARA.ShowDialog(Me)
    End Sub

    Private Sub Button_Yenile_Click(sender As Object, e As EventArgs) Handles Button_Yenile.Click
        _WHERE_ = String.Empty
        _TARIH_ = String.Empty
        Refresh()
    End Sub
End Class
End Namespace
