' A partial form class that fills autocomplete collections from the SerilenKasalar query,
' renumbers the rows of SpreadMalHizmetListesi, and sets ctj and ctk from Fatura_Tipi. The fields
' ctj and ctk hold the current value of Fatura_Tipi only after Fatura_Tipi_Baglant has run.
Imports System.Data.OleDb
Imports FirebirdSql.Data.FirebirdClient
Imports System.Net.Mail
Namespace TorvoRio
Partial Public Class Fatura_Ekle
    Inherits System.Windows.Forms.Form
    Private cth As Cls_Fatura
    Private nextVersion As System.ComponentModel.IContainer
    Friend ctj As String
    Friend ctk As String
    ''' <summary>
    ''' Adds column 0 of each row in the first result table. Any exception is swallowed, so the
    ''' caller gets whatever was added before the failure, possibly an empty collection.
    ''' </summary>
    Private Function Makina_Listesi() As AutoCompleteStringCollection
        Dim List As New AutoCompleteStringCollection
        Try
            Dim Dt = New DataSet
            Dt = ElleFen.SorguDataSet(Sorgular.SerilenKasalar)
            For TableCount = 0 To Dt.Tables(0).Rows.Count - 1
                Dim i As Integer = List.Add(Dt.Tables(0).Rows(TableCount).Item(0))
            Next
        Catch ex As Exception
        End Try
        Return List
    End Function
    ''' <summary>
    ''' Same query as Makina_Listesi, but it reads the MAKINA_ADI column and hands any exception to
    ''' Hata_Olustu before returning the partial list.
    ''' </summary>
    Private Function ClearContext() As AutoCompleteStringCollection
        Dim List As New AutoCompleteStringCollection
        Try
            Dim Dt = New DataSet
            Dt = ElleFen.SorguDataSet(Sorgular.SerilenKasalar)
            For TableCount = 0 To Dt.Tables(0).Rows.Count - 1
                Dim i As Integer = List.Add(Dt.Tables(0).Rows(TableCount).Item("MAKINA_ADI"))
            Next
        Catch ex As Exception
            Hata_Olustu(ex)
        End Try
        Return List
    End Function
    ''' <summary>
    ''' The parameters are not read. Rows that fail MalKontrol keep their old header, so numbering
    ''' follows the grid index. For example, if rows 0 and 2 pass, their headers become "1" and "3".
    ''' </summary>
    Private Sub ClearContext(Optional ByVal LineCount As Integer = -1, Optional ByVal CellCount As Integer = -1)
        Dim Create As Boolean = True
        Create = False
        For i = 0 To SpreadMalHizmetListesi.Sheets(0).Rows.Count - 1
            If MalKontrol(SpreadMalHizmetListesi.Sheets(0).Cells(i, 0).Text, i, False) = False Then Continue For
            SpreadMalHizmetListesi.Sheets(0).RowHeader.Cells(i, 0).Text = i + 1
        Next
        Fatura_Ozet()
    End Sub
    ''' <summary>
    ''' The three purchase-side types set "TEDARIKCI" with the Mal_Alis_Faturasi number. All others
    ''' listed set "MUSTERI" with the Toptan_Satis_Faturasi number. An unlisted type leaves both
    ''' fields unchanged.
    ''' </summary>
    Friend Sub Fatura_Tipi_Baglant()
        Select Case Fatura_Tipi
            Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi
                ctj = "TEDARIKCI"
                ctk = EvraknoStringBul(EvrakTipi.Mal_Alis_Faturasi)
            Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi
                ctj = "MUSTERI"
                ctk = EvraknoStringBul(EvrakTipi.Toptan_Satis_Faturasi)
            Case Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi
                ctj = "MUSTERI"
                ctk = EvraknoStringBul(EvrakTipi.Toptan_Satis_Faturasi)
            Case Cls_Fatura.Fatura_Tipi.Alinan_Hizmet_Faturasi
                ctj = "TEDARIKCI"
                ctk = EvraknoStringBul(EvrakTipi.Mal_Alis_Faturasi)
            Case Cls_Fatura.Fatura_Tipi.Verilen_Hizmet_Faturasi
                ctj = "MUSTERI"
                ctk = EvraknoStringBul(EvrakTipi.Toptan_Satis_Faturasi)
            Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi
                ctj = "TEDARIKCI"
                ctk = EvraknoStringBul(EvrakTipi.Mal_Alis_Faturasi)
            Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi
                ctj = "MUSTERI"
                ctk = EvraknoStringBul(EvrakTipi.Toptan_Satis_Faturasi)
            Case Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi
                ctj = "MUSTERI"
                ctk = EvraknoStringBul(EvrakTipi.Toptan_Satis_Faturasi)
        End Select
    End Sub
End Class
End Namespace
