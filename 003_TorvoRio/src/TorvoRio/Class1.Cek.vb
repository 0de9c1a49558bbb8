Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class Class1

    ''' <summary>
    ''' Fills the cheque list grid with the cheques and notes recorded from BASLANGIC on; a start
    ''' that is not a date lists them all. The amount is shown as stored text read back.
    ''' </summary>
    Public Sub CekSenetListele(ByVal GRID As DataGridView, ByVal BASLANGIC As String)
        Dim KOMUT As New FbCommand(Class_CekSenet_Listesi.LISTE_SORGUSU, ElleFen.SelectionLoader.doo.SQL_CONNECTX)
        If IsDate(BASLANGIC) Then
            KOMUT.CommandText &= " AND SUBSTRING(TARIH FROM 7 FOR 4) || SUBSTRING(TARIH FROM 4 FOR 2) || SUBSTRING(TARIH FROM 1 FOR 2) >= @BASLANGIC"
            KOMUT.Parameters.AddWithValue("@BASLANGIC", Format(CDate(BASLANGIC), "yyyyMMdd"))
        End If
        KOMUT.CommandText &= " ORDER BY CEK_SENET_ID"
        Dim DS As New DataSet
        Using DA As New FbDataAdapter(KOMUT)
            DA.Fill(DS)
        End Using
        GRID.Rows.Clear()
        For Each SATIR As DataRow In DS.Tables(0).Rows
            Dim DEGERLER(GRID.Columns.Count - 1) As Object
            For I As Integer = 0 To Math.Min(GRID.Columns.Count, 9) - 1
                DEGERLER(I) = SATIR(I)
            Next
            If GRID.Columns.Count > 7 AndAlso Not IsDBNull(SATIR("C_TUTAR")) Then DEGERLER(7) = SifreCoz(SATIR("C_TUTAR"))
            GRID.Rows.Add(DEGERLER)
        Next
    End Sub

End Class
End Namespace
