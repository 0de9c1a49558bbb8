Namespace TorvoRio
Partial Public Class Class1

    ''' <summary>
    ''' An amount as the SQL statements need it, as nokta_WITH_ALL gives it: "1.234,5" gives "1234.5";
    ''' empty text is 0.
    ''' </summary>
    Public Function FORMAT_NOKTA(ByVal TUTAR As String) As String
        Return nokta_WITH_ALL(TUTAR)
    End Function

    ''' <summary>
    ''' A number as a code of UZUNLUK characters, padded with leading zeros.
    ''' </summary>
    Public Function KARAKTER_DONDUR(ByVal DEGER As Object, ByVal UZUNLUK As Integer) As String
        Return CStr(DEGER).PadLeft(UZUNLUK, "0"c)
    End Function

    ''' <summary>
    ''' Fills the account list with every card, in the order chosen in the sort menu.
    ''' </summary>
    Public Sub CARI_KARTI_LISTESI(ByVal LISTE As DataGridView, ByVal BASLIK As String)
        Dim DS As DataSet = CARI_LISTESI_SORGULA("", "", "", "")
        LISTE.Rows.Clear()
        For Each SATIR As DataRow In DS.Tables(0).Rows
            Dim YENI As Integer = LISTE.Rows.Add()
            For Each SUTUN As DataGridViewColumn In LISTE.Columns
                If DS.Tables(0).Columns.Contains(SUTUN.Name) Then LISTE.Rows(YENI).Cells(SUTUN.Index).Value = SATIR(SUTUN.Name)
            Next
        Next
        LISTE.Tag = BASLIK
    End Sub

    ''' <summary>
    ''' Shows the box's number in the given format; an empty format leaves the text as typed.
    ''' </summary>
    Public Sub BICIMLENDIR(ByVal KUTU As TextBox, ByVal BICIM As String)
        If BICIM = "" OrElse Not IsNumeric(KUTU.Text) Then Exit Sub
        KUTU.Text = Format(CDec(KUTU.Text), BICIM)
        KUTU.SelectionStart = KUTU.TextLength
    End Sub
End Class
End Namespace
