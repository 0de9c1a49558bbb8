Namespace TorvoRio
Partial Public Class ANA

    ''' <summary>
    ''' A window's position and size, kept under the program's registry settings by window class (the windows' own names are hidden).
    ''' </summary>
    Friend Sub FormAyarlariKaydet(ByVal FRM As Form)
        If FRM.WindowState <> FormWindowState.Normal Then Exit Sub
        SaveSetting(Application.ProductName, FRM.GetType().Name, "Konum", String.Join(";", FRM.Left, FRM.Top, FRM.Width, FRM.Height))
    End Sub

    Friend Sub FormAyarlariYukle(ByVal FRM As Form)
        Dim KONUM() As String = GetSetting(Application.ProductName, FRM.GetType().Name, "Konum", "").Split(";"c)
        If KONUM.Length <> 4 Then Exit Sub
        FRM.StartPosition = FormStartPosition.Manual
        FRM.SetBounds(CInt(KONUM(0)), CInt(KONUM(1)), CInt(KONUM(2)), CInt(KONUM(3)))
    End Sub

    ''' <summary>
    ''' The width of each column of a window's grid, kept like the window's position.
    ''' </summary>
    Friend Sub GridAyarlariKaydet(ByVal FRM As Form, ByVal GRID As DataGridView)
        For Each SUTUN As DataGridViewColumn In GRID.Columns
            SaveSetting(Application.ProductName, FRM.GetType().Name & "." & GRID.Name, SUTUN.Index.ToString(), SUTUN.Width.ToString())
        Next
    End Sub

    Friend Sub GridAyarlariYukle(ByVal GRID As DataGridView)
        Dim BOLUM As String = GRID.FindForm().GetType().Name & "." & GRID.Name
        For Each SUTUN As DataGridViewColumn In GRID.Columns
            Dim GENISLIK As Integer = CInt(GetSetting(Application.ProductName, BOLUM, SUTUN.Index.ToString(), CStr(SUTUN.Width)))
            If GENISLIK > 0 Then SUTUN.Width = GENISLIK
        Next
    End Sub

End Class
End Namespace
