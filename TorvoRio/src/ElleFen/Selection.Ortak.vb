Imports FirebirdSql.Data.FirebirdClient
Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class Selection

        Friend Shared Function SplitMenu(ByVal value As Object) As String
            Return CStr(value)
        End Function

    End Class

    Partial Module SelectionLoader

        ''' <summary>
        ''' The operation name that IslemKaydet logs and the forms show as a caption, read from the
        ''' member name of the operation code: KASA___Gelir_Ekle gives "KASA - Gelir Ekle".
        ''' </summary>
        Public Function IslemAdiGetir(ByVal islem_tipi As Class_KayitGoster.ISLEM_BILGI_ID) As String
            Dim ad As String = [Enum].GetName(GetType(Class_KayitGoster.ISLEM_BILGI_ID), islem_tipi)
            If ad = Nothing Then Return ""
            Return ad.Replace("___", " - ").Replace("_", " ")
        End Function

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

    Friend NotInheritable Class SelectionResolver

        Friend Shared Function SplitMenu(ByVal text As String) As Decimal
            Return CDec(text)
        End Function

    End Class

    Friend NotInheritable Class SelectionSiteConditionTable

        Friend Shared Function SplitMenu(ByVal cells As DataGridViewSelectedCellCollection, ByVal index As Integer) As DataGridViewCell
            Return cells(index)
        End Function

    End Class

End Namespace
