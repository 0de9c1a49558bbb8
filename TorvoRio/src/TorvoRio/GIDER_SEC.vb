Namespace TorvoRio
Public Class GIDER_SEC


    Dim FRM As Class1 = New Class1
    Public Sub GIDERLER_LISTESI_YUKLE(DS As DataSet)

        ' Clearing first makes each load replace the grid contents, so a query with no rows leaves
        ' the grid empty.
        DGV_GIDERLER.Rows.Clear()
        If (DS.Tables(0).Rows.Count = 0) Then Exit Sub

        For I As Integer = 0 To DS.Tables(0).Rows.Count - 1 Step +1
            ' Values are added positionally, so the grid's columns must stay in this order: ID,
            ' KODU, ADI, ODEME_ARALIGI, TUTAR.
            Dim NEWVALUE As Integer = Me.DGV_GIDERLER.Rows.Add(
DS.Tables(0).Rows(I)("ID"),
DS.Tables(0).Rows(I)("KODU"),
DS.Tables(0).Rows(I)("ADI"),
DS.Tables(0).Rows(I)("ODEME_ARALIGI"),
DS.Tables(0).Rows(I)("TUTAR"))
        Next I
        DGV_GIDERLER.Refresh()

    End Sub
    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
    End Sub

    Private Sub Button_Sec_Click(sender As Object, e As EventArgs) Handles Button_Sec.Click
        ' With no selected cell, or an empty first selected cell, nothing happens and the form
        ' stays open.
        If (Me.DGV_GIDERLER.SelectedCells.Count = 0) Then
        ElseIf Me.DGV_GIDERLER.SelectedCells(0).Value = Nothing Then
        Else
            ' SECIM_YERI decides which form receives the chosen value; with Yok the form only
            ' hides.
            Select Case SECIM_YERI
                Case SECIM_YERLERI.Yok

                Case SECIM_YERLERI.GIDER_HAREKET_DETAYLI_ARA
                    ' The first selected cell's value is assigned as the SelectedValue of the
                    ' calling form's expense combo.
                    GIDER_HAREKET_DETAYLI_ARA.Combo_Gider.SelectedValue = Me.DGV_GIDERLER.SelectedCells(0).Value

                Case SECIM_YERLERI.GIDERLER_HAREKET_EKLE
                    GIDERLER_HAREKET_EKLE.Combo_Gider.SelectedValue = Me.DGV_GIDERLER.SelectedCells(0).Value

            End Select
            ' The form is hidden rather than closed, so the same instance and its grid are kept.
            Me.Visible = False
        End If
    End Sub

    Private Sub DGV_GIDERLER_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_GIDERLER.CellDoubleClick

    End Sub

    Private Sub DGV_GIDERLER_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_GIDERLER.CellContentDoubleClick
        ' Both double-click handlers go through the Select button's logic, so they share its
        ' checks.
        Button_Sec.PerformClick()
    End Sub

    Private Sub DGV_GIDERLER_DoubleClick(sender As Object, e As EventArgs) Handles DGV_GIDERLER.DoubleClick
        Call Button_Sec_Click(Nothing, Nothing)
    End Sub

    Private Sub DGV_GIDERLER_Enter(sender As Object, e As EventArgs) Handles DGV_GIDERLER.Enter
        ' While the grid has focus, Enter selects; elsewhere it runs the query.
        Me.AcceptButton = Button_Sec
    End Sub

    Private Sub DGV_GIDERLER_Leave(sender As Object, e As EventArgs) Handles DGV_GIDERLER.Leave
        Me.AcceptButton = BTN_SORGULA
    End Sub

    Private Sub GIDER_SEC_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Grid and form settings are saved through dor before the form is hidden.
        Call ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, Me.DGV_GIDERLER)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
        Me.Visible = False
    End Sub

    Private Sub GIDER_SEC_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then

            BTN_SORGULA.PerformClick()

        End If
        If e.KeyCode = Keys.Escape Then

            Me.Visible = False

        End If
        ' And binds tighter than Or, so this is (Ctrl and Down) or F2. Ctrl+Down also matches the
        ' Down test above, so it queries and then selects.
        If e.Control And e.KeyCode = Keys.Down Or e.KeyCode = Keys.F2 Then

            Button_Sec.PerformClick()

        End If
    End Sub

    Private Sub GIDER_SEC_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' KeyPreview lets the form's KeyDown see keys before the focused control does.
        Me.KeyPreview = True
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN(Me, Me.DGV_GIDERLER)
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN_AYARLAR(Me)
        ElleFen.SelectionLoader.dor.GRID_AYARLA(Me.DGV_GIDERLER)

        ' The query runs once on opening, so the list is filled without user input.
        BTN_SORGULA.PerformClick()

    End Sub

    Private Sub BTN_SORGULA_Click(sender As Object, e As EventArgs) Handles BTN_SORGULA.Click
        Dim DS As DataSet = New DataSet
        ' The search text is upper-cased and each single quote is doubled before it goes into the
        ' query string.
        DS = ElleFen.SorguDataSet("" & UCase(TEXT1.Text).Replace("'", "''") & "" & UCase(TEXT1.Text).Replace("'", "''") & "" & UCase(TEXT1.Text).Replace("'", "''") & "")
        TEXT1.Focus()
        Call GIDERLER_LISTESI_YUKLE(DS)
    End Sub

    Private Sub TEXT1_Enter(sender As Object, e As EventArgs) Handles TEXT1.Enter
        Me.AcceptButton = BTN_SORGULA
    End Sub

    Private Sub TEXT1_TextChanged(sender As Object, e As EventArgs) Handles TEXT1.TextChanged
    End Sub

End Class
End Namespace
