Namespace TorvoRio
''' <summary>
''' Holds the result of the detailed stock search, one slot for each part of the program that opens it.
''' </summary>
Public Class STOK_DETAYLI_LISTE
    Inherits System.Windows.Forms.Form

    Public MANUEL_STOK_RAPOR_STR As DataSet
    Public FATURA_STOK_RAPOR_STR As DataSet
    Public SIPARIS_STOK_RAPOR_STR As DataSet

    Public Sub New()
        Me.Name = "STOK_DETAYLI_LISTE"
    End Sub

End Class
End Namespace
