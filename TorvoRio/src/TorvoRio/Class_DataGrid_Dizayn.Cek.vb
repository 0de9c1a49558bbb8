Namespace TorvoRio
Partial Public Class Class_DataGrid_Dizayn

    ''' <summary>
    ''' Keeps the order and width of each column of the cheque list, by column position, under the
    ''' program's registry settings.
    ''' </summary>
    Public Sub CEK_SENET_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        For Each SUTUN As DataGridViewColumn In DGV.Columns
            SaveSetting(Application.ProductName, "CEK_SENET_LISTESI", SUTUN.Index.ToString(), SUTUN.DisplayIndex & ";" & SUTUN.Width)
        Next
    End Sub

End Class
End Namespace
