Imports FirebirdSql.Data.FirebirdClient
Imports TorvoRio

Namespace ElleFen

    Partial Module SelectionLoader

        ''' <summary>
        ''' Whether a document of this kind was already saved under this number. The forms put the
        ''' number in syncObjectDisposed before they save, and IslemKaydet logs it as the ISLEM of
        ''' the operation log with the kind as ISLEM_TIPI.
        ''' </summary>
        Public Function SplitMenu(ByVal belge_no As String, ByVal islem_tipi As Class_KayitGoster.ISLEM_BILGI_ID) As Boolean
            Dim komut As New FbCommand("SELECT COUNT(*) FROM ISLEMLER WHERE ISLEM = @ISLEM AND ISLEM_TIPI = @ISLEM_TIPI", Baglanti.SqlCon)
            komut.Parameters.AddWithValue("@ISLEM", belge_no)
            komut.Parameters.AddWithValue("@ISLEM_TIPI", CInt(islem_tipi))
            Dim tablo As New DataTable
            Dim adaptor As New FbDataAdapter(komut)
            adaptor.Fill(tablo)
            Return CInt(tablo.Rows(0)(0)) > 0
        End Function

    End Module

End Namespace
