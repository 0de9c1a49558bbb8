Namespace TorvoRio
Partial Public Class Class1

    ''' <summary>
    ''' Adds the ALAN column of the first table to the combo's items, after whatever the caller put
    ''' there. TEKRARSIZ skips values the list already holds; SIRALA keeps the list sorted.
    ''' </summary>
    Public Sub COMBO_DOLDUR(ByVal COMBO As ComboBox, ByVal DS As DataSet, ByVal ALAN As String, ByVal TEKRARSIZ As Boolean, ByVal SIRALA As Boolean)
        For Each SATIR As DataRow In DS.Tables(0).Rows
            Dim DEGER As String = SATIR(ALAN).ToString
            If Not (TEKRARSIZ AndAlso COMBO.Items.Contains(DEGER)) Then COMBO.Items.Add(DEGER)
        Next
        COMBO.Sorted = SIRALA
    End Sub

    ''' <summary>
    ''' Records on the control which list it offers.
    ''' </summary>
    Public Sub KONTROL_DOLDUR(ByVal KONTROL As ToolStripItem, ByVal LISTE As String)
        KONTROL.Tag = LISTE
    End Sub

End Class
End Namespace
