Namespace TorvoRio

Partial Public Class RAPOR_BANKA_BAKIYELER
    ''' <summary>The code of the right to keep this list's column layout, which the first commit does not name.</summary>
    Private Shared ReadOnly GUNCELLEME_IZ_KODU As Integer
End Class

Partial Public Class RAPOR_BANKA_HAREKETLER
    ''' <summary>The latest day a movement of the working year can carry: the year's last day, or today in the current year.</summary>
    Private ReadOnly Property GET_MAX_DATE As String
        Get
            Dim YIL As Integer = If(IsNumeric(CALISMA_YILI), CInt(CALISMA_YILI), Today.Year)
            Return CStr(If(YIL < Today.Year, New Date(YIL, 12, 31), Today))
        End Get
    End Property
End Class

''' <summary>The totals of the balance and expense lists: the sum of a column over the rows that the filter selects, "0" when no row has a value.</summary>
Public Module RAPOR_TOPLAMLARI
    Public Function KOLON_TOPLAMI(ByVal DS As DataSet, ByVal KOLON As String, ByVal FILTRE As String) As String
        Dim TOPLAM As Object = DS.Tables(0).Compute("SUM(" & KOLON & ")", FILTRE)
        If IsDBNull(TOPLAM) Then Return "0"
        Return CStr(TOPLAM)
    End Function
End Module

''' <summary>The Turkish-letter conversion of stored settings: Class1's own.</summary>
Public Module MyNewFunctions
    Public Function ConvertLetter(ByVal METIN As String) As String
        Return New Class1().TURKCE_KARAKTER_CEVIR(METIN)
    End Function
End Module

End Namespace
