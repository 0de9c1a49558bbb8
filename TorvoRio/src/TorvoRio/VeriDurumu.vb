Namespace TorvoRio
''' <summary>
''' Whether the company's database holds the records a report needs; the report centre shows a warning
''' instead of opening a report that would be empty. A table that cannot be read counts as empty.
''' </summary>
Public Module VeriDurumu

    Private Function KayitVar(ByVal TABLO As String) As Boolean
        Try
            Return ElleFen.Baglanti.SorguDataSet("SELECT FIRST 1 1 FROM " & TABLO).Tables(0).Rows.Count > 0
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public ReadOnly Property CariKartVar As Boolean
        Get
            Return KayitVar("CARI")
        End Get
    End Property

    Public ReadOnly Property KasaKayitVar As Boolean
        Get
            Return KayitVar("KASA")
        End Get
    End Property

    Public ReadOnly Property BankaKartVar As Boolean
        Get
            Return KayitVar("KASABANKA")
        End Get
    End Property

    Public ReadOnly Property FaturaVar As Boolean
        Get
            Return KayitVar("FATURA")
        End Get
    End Property

    Public ReadOnly Property CekSenetVar As Boolean
        Get
            Return KayitVar("CEK_SENET")
        End Get
    End Property

    Public ReadOnly Property StokKartVar As Boolean
        Get
            Return KayitVar("TIGER3STOK")
        End Get
    End Property

    ''' <summary>The quick (end-of-day) report covers cash, bank and invoices.</summary>
    Public ReadOnly Property HizliRaporVar As Boolean
        Get
            Return KasaKayitVar OrElse BankaKartVar OrElse FaturaVar
        End Get
    End Property

End Module
End Namespace
