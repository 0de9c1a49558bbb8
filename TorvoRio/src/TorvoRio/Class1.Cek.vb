Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class Class1

    ''' <summary>
    ''' Fills the cheque list grid with the cheques and notes recorded from BASLANGIC on; a start
    ''' that is not a date lists them all. Each value
    ''' goes to its own column wherever the window's layout placed it.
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
        Class_CekSenet_Listesi.TUTARLARI_COZ(DS)
        GRID.Rows.Clear()
        Dim SUTUNLAR() As DataGridViewColumn = CType(GRID.FindForm(), CEK_SENET_ANA).LISTE_SUTUNLARI
        For Each SATIR As DataRow In DS.Tables(0).Rows
            Dim DEGERLER(GRID.Columns.Count - 1) As Object
            For I As Integer = 0 To SUTUNLAR.Length - 1
                If SUTUNLAR(I).DataGridView Is GRID Then DEGERLER(SUTUNLAR(I).Index) = SATIR(I)
            Next
            GRID.Rows.Add(DEGERLER)
        Next
    End Sub

End Class
End Namespace
