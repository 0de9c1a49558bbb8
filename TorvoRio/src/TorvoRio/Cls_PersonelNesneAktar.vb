Namespace TorvoRio
''' <summary>
''' Hands the selected row of the cheque list over to the movement dialog.
''' </summary>
Public Class Cls_PersonelNesneAktar

    ''' <summary>
    ''' The first column of the row is the id of the cheque or note the dialog works on.
    ''' </summary>
    Shared Sub PersonelNesneBilgileriAktar(ByVal DS As DataSet, ByVal SATIR As Integer, ByVal BICIM As CEK_SENET_ANA.GridDataFormat)
        ElleFen.SymbolService.bzd = CLng(Val(CStr(DS.Tables(0).Rows(SATIR)(0) & "")))
    End Sub

    Shared Sub PersonelNesneAktarimiGrupla(ByVal DUGME As Button, ByVal DS As DataSet, ByVal SATIR As Integer, ByVal BICIM As CEK_SENET_ANA.GridDataFormat)
        DUGME.Tag = DS.Tables(0).Rows(SATIR)(0)
    End Sub

    Shared Sub PersonelNesneCmbLoading(ByVal KUTU As ComboBox, ByVal DS As DataSet, ByVal STIL As MsgBoxStyle, ByVal SATIR As Integer, ByVal BICIM As CEK_SENET_ANA.GridDataFormat)
        KUTU.Text = CStr(DS.Tables(0).Rows(SATIR)(DS.Tables(0).Columns.Count \ 2) & "")
    End Sub

End Class
End Namespace
