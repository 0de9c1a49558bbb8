Namespace TorvoRio
''' <summary>
''' Where the detailed invoice search sends its result, and the data it fills its lists from.
''' </summary>
Module FATURA_ARAMA
    Public Enum AramaKaynagi
        LISTE
    End Enum

    Public ARAMA_KAYNAGI As AramaKaynagi
    Public STRSQL_SATIR As DataRow

    Public Function FIRMA_VERITABANI() As DataSet
        Return New DataSet()
    End Function

    Public Function STRSQL_DATASET(ByVal SORGU As String) As DataSet
        Return ElleFen.Baglanti.SorguDataSet(SORGU)
    End Function
End Module
End Namespace
