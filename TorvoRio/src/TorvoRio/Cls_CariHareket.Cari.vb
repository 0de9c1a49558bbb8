Namespace TorvoRio
Partial Public Class Cls_CariHareket

    ''' <summary>
    ''' The account and cash queries of the transfer routines.
    ''' </summary>
    Private ReadOnly CariSQL As Class_SQL_Cari = ElleFen.SelectionLoader.doj
    ''' <summary>
    ''' The cash box the transfer is booked against.
    ''' </summary>
    Private Kasa_ID As Long
    ''' <summary>
    ''' Which way a transfer being edited runs: 1 outgoing, 2 incoming.
    ''' </summary>
    Private IslemYonu As Integer
    Private IslemAciklama As String

    Private ReadOnly Property AktifKullanici As String
        Get
            Return KULLANICI_ADI_SOYADI
        End Get
    End Property

    ''' <summary>
    ''' The log screens the movement routines write under.
    ''' </summary>
    Friend Enum IslemLogTipi
        CariHareket
    End Enum

    ''' <summary>
    ''' Stands in for the hidden table of texts that the transfer routines look up by a description;
    ''' the first commit lacks it, so every text is empty.
    ''' </summary>
    Private Function StringID(ByVal ANAHTAR As String) As String
        Return String.Empty
    End Function

    ''' <summary>
    ''' The hidden numbers of the transfer routines, read from the same stand-in as IconSet.
    ''' </summary>
    Private Function IsletmeBilgi(ByVal NO As Integer) As Integer
        Return ElleFen.IconSet.SplitMenu(NO)
    End Function

    Private Function TarihYazisi(ByVal TARIH As Date) As String
        Return TARIH.ToShortDateString()
    End Function

    Private Function SaatYazisi(ByVal TARIH As Date) As String
        Return TARIH.ToLongTimeString()
    End Function

    Private Function GosterimDuzenle(ByVal METIN As String) As String
        Return METIN.Trim()
    End Function

    Private Function SqlTarihYazisi(ByVal TARIH As Date) As String
        Return TARIH.ToString("yyyy-MM-dd")
    End Function

    Private Function SqlTarihDuzenle(ByVal METIN As String) As String
        Return METIN.Trim()
    End Function

    Private Function SqlSaatYazisi(ByVal TARIH As Date) As String
        Return TARIH.ToString("HH:mm:ss")
    End Function

    ''' <summary>
    ''' The ALAN column of the TABLO row whose SIRANO is NO, for the log line of a deletion.
    ''' </summary>
    Private Function IslemAciklamaGetir(ByVal NO As Long, ByVal TABLO As String, ByVal ALAN As String) As String
        Dim DS As DataSet = CariSQL.SORGU("SELECT " & ALAN & " FROM " & TABLO & " WHERE SIRANO = @P0", NO)
        If DS.Tables(0).Rows.Count = 0 OrElse IsDBNull(DS.Tables(0).Rows(0)(0)) Then Return ""
        Return CStr(DS.Tables(0).Rows(0)(0))
    End Function

    ' How the receipt finds its movement (the registry value CARI_HEREKET_ID): from the format row, or
    ' the movement it is given.
    Private Const REGISTRY_NOT_ID_DEFAULT As Integer = 0
    Private Const REGISTRY_NOT_ID_ONE As Integer = 1

    ''' <summary>
    ''' The module a receipt belongs to.
    ''' </summary>
    Friend Enum ModulTypesMakbuzKod
        CARIHAREKET
    End Enum

    Private Function SQL_Execute_DataSet(ByVal PROSEDUR As String, ByVal SQL As String) As DataSet
        Return Class_Fonksiyonlar._SQL_Execute_DataSet(PROSEDUR, SQL)
    End Function

    Private Function _Integer32Parse(ByVal DEGER As Object) As Integer
        Return Program.g_Const._Integer32Parse(DEGER)
    End Function

    Private Function _NormalDr(ByVal ANAHTAR As String) As Program.Ayar
        Return Program.g_Const._NormalDr(ANAHTAR)
    End Function
End Class
End Namespace
