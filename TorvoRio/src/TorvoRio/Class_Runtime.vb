' Selects, in a grid, every row whose first cell equals the given ID, and reports any error
' together with the grid's name.
Namespace TorvoRio
Public Class Class_Runtime
    Friend SAYAC As Integer = 0

    Sub LISTEDEN_SECILI_SATIRI_BUL(ByVal DGV As DataGridView, ByVal ROW_INDEX___ID As Integer)
        Try
            ' A negative ID skips the search; each match only gets its first cell selected.
            If ROW_INDEX___ID > -1 Then
                For i As Integer = 0 To DGV.RowCount - 1
                    If DGV.Rows(i).Cells(0).Value = ROW_INDEX___ID Then
                        DGV.Rows(i).Cells(0).Selected = True
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox(DGV.Name)
        End Try
    End Sub
End Class
End Namespace
