' Maintains the group names stored in the C_GRUP table through one grid and one text box. LISTELE
' reloads the grid from the table after every change. The save button adds a name only if it is
' not already stored. Clicking the second grid column deletes that row's group after the user
' confirms. Grid layout and window position are restored on load and saved on close through
' GRID_AYAR.
Namespace TorvoRio
Public Class CARI_TANIMLAR
    Dim SINIF As New Class1

    ''' <summary>
    ''' Sets the same font and selection colours on every cell-style layer of the grid so that
    ''' headers, rows and alternating rows look alike.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        With DGV_GRUP
            .DefaultCellStyle.BackColor = Color.WhiteSmoke
            .DefaultCellStyle.ForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = SystemColors.Highlight
            .DefaultCellStyle.SelectionForeColor = Color.White
            .DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Regular)

            .ColumnHeadersDefaultCellStyle.BackColor = SystemColors.Control
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Black
            .ColumnHeadersDefaultCellStyle.SelectionBackColor = SystemColors.Highlight
            .ColumnHeadersDefaultCellStyle.SelectionForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Bold)

            .AlternatingRowsDefaultCellStyle.BackColor = Color.WhiteSmoke
            .AlternatingRowsDefaultCellStyle.ForeColor = Color.Black
            .AlternatingRowsDefaultCellStyle.SelectionBackColor = SystemColors.Highlight
            .AlternatingRowsDefaultCellStyle.SelectionForeColor = Color.White
            .AlternatingRowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Regular)

            .RowHeadersDefaultCellStyle.BackColor = SystemColors.Control
            .RowHeadersDefaultCellStyle.ForeColor = Color.Black
            .RowHeadersDefaultCellStyle.SelectionBackColor = SystemColors.Highlight
            .RowHeadersDefaultCellStyle.SelectionForeColor = Color.White
            .RowHeadersDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Regular)

            .RowsDefaultCellStyle.BackColor = SystemColors.Control
            .RowsDefaultCellStyle.ForeColor = Color.Black
            .RowsDefaultCellStyle.SelectionBackColor = SystemColors.Highlight
            .RowsDefaultCellStyle.SelectionForeColor = Color.White
            .RowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Regular)
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch so that it always mirrors the table after an insert or
    ''' delete.
    ''' </summary>
    Private Sub LISTELE()
        Dim tablo As New DataSet
        tablo = DATARE("SELECT * FROM C_GRUP")
        DGV_GRUP.Rows.Clear()

        ' The Do...Loop Until body runs at least once, so this guard keeps Rows(0) from being read
        ' when the table is empty. In that case the grid stays cleared and the text box is left
        ' unchanged.
        If tablo.Tables(0).Rows.Count = 0 Then
        Else
            DGV_GRUP.ColumnHeadersDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Bold)
            Dim i As Integer = 0
            Do
                ' Column 0 holds the group name and column 1 holds the fixed text "SİL", which the
                ' cell-click handler treats as a delete action.
                Dim satir As Integer = DGV_GRUP.Rows.Add(tablo.Tables(0).Rows(i)("GRUP"), "SİL")
                i = i + 1
            Loop Until i = tablo.Tables(0).Rows.Count

            Text_Grup.Text = String.Empty
            Me.AcceptButton = Button_Kaydet
            Text_Grup.Focus()
        End If
    End Sub

    Private Sub CARI_TANIMLAR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        FORM_BICIMLE(Me, True)
        GRID_AYAR.FORM_YUKLE(Me, DGV_GRUP)
        GRID_AYAR.KONUM_YUKLE(Me)
        GRID_AYAR.GRID_BICIMLE(DGV_GRUP)
        ' LISTELE also focuses the text box, but only when rows exist. This focuses it even when
        ' the table is empty.
        If CInt(CALISMA_MODU) = 1 Then
            Text_Grup.Focus()
        End If
        LISTELE()
    End Sub

    Private Sub Button_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Kaydet.Click
        ' Input that is blank or only whitespace is ignored without a message. Non-blank text is
        ' stored untrimmed.
        If Text_Grup.Text.Trim.Length = 0 Then
        Else
            Dim tablo As New DataSet
            ' Single quotes are doubled so that a name stays one SQL literal. For example, O'Neil
            ' becomes 'O''Neil'.
            tablo = DATARE("SELECT * FROM C_GRUP WHERE GRUP = '" & Text_Grup.Text.Replace("'", "''") & "'")
            If tablo.Tables(0).Rows.Count > 0 Then
                MsgBox("Bu grup zaten kayıtlı !", MsgBoxStyle.Exclamation, "UYARI")
                Text_Grup.Focus()
            Else
                Try
                    DATARE("INSERT INTO C_GRUP (GRUP) VALUES ('" & Text_Grup.Text.Replace("'", "''") & "')", True)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, MSG_BASLIK)
                    Exit Sub
                End Try
                LISTELE()
            End If
        End If
    End Sub

    Private Sub DGV_GRUP_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_GRUP.CellClick
        If DGV_GRUP.Rows.Count = 0 Then
        Else
            ' Skips empty rows, such as a grid's blank new row.
            If DGV_GRUP.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
            Dim tablo As New DataSet
            ' Header clicks arrive with RowIndex -1 and are excluded, and only the second column
            ' deletes.
            If e.ColumnIndex = 1 AndAlso e.RowIndex >= 0 Then
                tablo = DATARE("SELECT * FROM C_GRUP WHERE GRUP = '" & Convert.ToString(DGV_GRUP.CurrentRow.Cells(0).Value).Replace("'", "''") & "'")
                ' A group already missing from the table exits without prompting.
                If tablo.Tables(0).Rows.Count = 0 Then Exit Sub
                If MsgBox("Satırı Silmek İstiyor Musunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, MSG_BASLIK) = MsgBoxResult.No Then Exit Sub
                tablo = New DataSet
                tablo = DATARE("DELETE FROM C_GRUP WHERE GRUP = '" & Convert.ToString(DGV_GRUP.CurrentRow.Cells(0).Value).Replace("'", "''") & "'")
                LISTELE()
            End If
        End If
    End Sub

    Private Sub CARI_TANIMLAR_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        GRID_AYAR.FORM_KAYDET(Me, DGV_GRUP)
        GRID_AYAR.KONUM_KAYDET(Me)
        If CInt(CALISMA_MODU) = 1 Then My.Forms.ANA.Activate()
        Me.Visible = False
    End Sub

    Private Sub CARI_TANIMLAR_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Or (e.Control And e.KeyCode = Keys.S) Then Button_Kaydet.PerformClick()
        ' Escape only hides the form, so FormClosing does not run and the layout is not saved.
        If e.KeyCode = Keys.Escape Then Me.Visible = False
    End Sub
End Class
End Namespace
