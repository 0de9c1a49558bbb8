Imports System.Globalization

Namespace TorvoRio
Partial Public Class Class1

    ''' <summary>
    ''' An amount typed in the user's culture as the SQL statements need it: no group separators and a
    ''' dot before the decimals, "1.234,5" giving "1234.5" under Turkish settings. Empty text is 0.
    ''' </summary>
    Public Function FORMAT_NOKTA(ByVal TUTAR As String) As String
        If TUTAR Is Nothing OrElse TUTAR.Trim() = "" Then Return "0"
        Return Decimal.Parse(TUTAR.Trim(), NumberStyles.Number, CultureInfo.CurrentCulture).ToString(CultureInfo.InvariantCulture)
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
