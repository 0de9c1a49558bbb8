Namespace TorvoRio
''' <summary>
''' Values and helpers that the settings, licence, message and update code uses without a qualifier.
''' </summary>
Module Sistem_Ortak

    ''' <summary>
    ''' The decimal settings of money and of other numbers (AYARLAR_KAYDET, AYARLARI_UYGULA).
    ''' </summary>
    Public PARA_FORMAT As String
    Public NUM_FORMAT As String

    ''' <summary>
    ''' The quick menu of the settings window, and the tab it opened last.
    ''' </summary>
    Public ReadOnly Property Ayarlar_Express_Kullanim As Express
        Get
            Return My.Forms.AYARLAR.Express
        End Get
    End Property
    Public Ayarlar_Express_Kullanim_Sekme_menusu As String

    ''' <summary>
    ''' The table that Class_Kayit_Yeni.ID_AL looks operation codes up in: the log of operations.
    ''' </summary>
    Public Const PUB_ALINANLAR As String = "ISLEMLER"

    ''' <summary>
    ''' The folder of the report files, ending in a separator.
    ''' </summary>
    Public Function Rapor_Klasoru() As String
        Return IO.Path.Combine(Application.StartupPath, "RAPOR") & IO.Path.DirectorySeparatorChar
    End Function

    ''' <summary>
    ''' The FTP server of the report files.
    ''' </summary>
    Public Function Sql_Tablo_Ayarlar() As Class_FTP
        Return ElleFen.SelectionLoader.dnv
    End Function

    Public Function FTP_Dosya_Indir(ByVal FTP As Class_FTP, ByVal YEREL As String, ByVal UZAK As String) As Boolean
        Return FTP.DOSYA_INDIR(UZAK, YEREL)
    End Function

    ''' <summary>
    ''' The file name of a line of FRX_LISTESI.TXT ("NAME!VERSION").
    ''' </summary>
    Public Function FTP_DOSYA_LISTESI_DOSYA_ADI_UZANTI(ByVal SATIR As String) As String
        Return Trim(SATIR.Split("!"c)(0))
    End Function

    Public ReadOnly DEFAULT_BASLIK As String = Application.ProductName

    ' The trial record of Class_Log: the stored verification text and the licence the vendor granted.
    Public KAYITLI_DOGRULAMA As String = ""
    Public LISANS_ANAHTARI As String = ""
    Public LISANS_KODU As String = ""
    Public LISANS_TIPI As Integer
    Public SERI_NUMARASI As String = ""
    Public BASLANGIC_TARIHI As DateTime
    Public SISTEM_KULLANIMI_SONLANDIR As Boolean

    ' E-mail verification (DOGRULA): 1 Firebird, 2 the vendor's SQL Server.
    Public VERI_TABANI_TURU As Integer
    Public MAIL_DOGRULANDI As Boolean

    ''' <summary>
    ''' The licences the program holds (LISANSLAMA): none, the standard one, or the standard and the
    ''' professional one. Only the vendor grants one; without it the program holds none.
    ''' </summary>
    Public Enum TETIK
        nextVersion
        firstCaption
        queryList
    End Enum
    Public ReadOnly LAZIM As TETIK = TETIK.nextVersion

    Public ReadOnly Property MS_BAGLANTI As String
        Get
            Return New Class_MSQL().MSSQL_CONNECTION
        End Get
    End Property

    Public Sub Hata_Kontrol(ByVal ex As Exception)
        Trace.WriteLine(ex.ToString())
    End Sub

    ''' <summary>
    ''' Writes the columns of the rows that KOSUL picks: each column takes the value at its own index
    ''' (as a parameter); a column left Nothing is not written. True when the command runs.
    ''' </summary>
    Public Function SQL_ExecuteNonQuery_OLD(ByVal TABLO As String, ByVal ISLEM As String, ByVal KOLONLAR() As String, ByVal DEGERLER() As String,
                                            ByVal EK As String, ByVal KOSUL As String, ByVal SIRA As String, ByVal BAGLANTI As Object) As Boolean
        Dim KOMUT As New FirebirdSql.Data.FirebirdClient.FbCommand With {.Connection = ElleFen.Baglanti.SqlCon}
        Dim ATAMALAR As New List(Of String)
        For i As Integer = 0 To KOLONLAR.Length - 1
            If KOLONLAR(i) = Nothing Then Continue For
            ATAMALAR.Add(KOLONLAR(i) & " = @P" & i)
            KOMUT.Parameters.AddWithValue("@P" & i, If(DEGERLER(i), ""))
        Next
        KOMUT.CommandText = ISLEM & " " & TABLO & " SET " & String.Join(", ", ATAMALAR) & " WHERE " & KOSUL
        Try
            If KOMUT.Connection.State <> ConnectionState.Open Then KOMUT.Connection.Open()
            KOMUT.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Hata_Kontrol(ex)
            Return False
        Finally
            KOMUT.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' The rows a query gives on BAGLANTI, its values bound in order as @P0, @P1 …; Nothing goes as NULL.
    ''' </summary>
    Public Function PARAMETRELI_SORGU(ByVal BAGLANTI As FirebirdSql.Data.FirebirdClient.FbConnection, ByVal SQL As String, ByVal ParamArray DEGERLER() As Object) As DataSet
        Dim SONUC As New DataSet
        Using KOMUT As FirebirdSql.Data.FirebirdClient.FbCommand = PARAMETRELER(BAGLANTI, SQL, DEGERLER),
              ADAPTOR As New FirebirdSql.Data.FirebirdClient.FbDataAdapter(KOMUT)
            ADAPTOR.Fill(SONUC)
        End Using
        Return SONUC
    End Function

    ''' <summary>
    ''' Runs one write command on BAGLANTI, its values bound in order as @P0, @P1 …; Nothing goes as NULL.
    ''' </summary>
    Public Sub PARAMETRELI_KOMUT(ByVal BAGLANTI As FirebirdSql.Data.FirebirdClient.FbConnection, ByVal SQL As String, ByVal ParamArray DEGERLER() As Object)
        Using KOMUT As FirebirdSql.Data.FirebirdClient.FbCommand = PARAMETRELER(BAGLANTI, SQL, DEGERLER)
            If BAGLANTI.State <> ConnectionState.Open Then BAGLANTI.Open()
            Try
                KOMUT.ExecuteNonQuery()
            Finally
                BAGLANTI.Close()
            End Try
        End Using
    End Sub

    Private Function PARAMETRELER(ByVal BAGLANTI As FirebirdSql.Data.FirebirdClient.FbConnection, ByVal SQL As String, ByVal DEGERLER() As Object) As FirebirdSql.Data.FirebirdClient.FbCommand
        Dim KOMUT As New FirebirdSql.Data.FirebirdClient.FbCommand(SQL, BAGLANTI)
        For I As Integer = 0 To DEGERLER.Length - 1
            KOMUT.Parameters.AddWithValue("@P" & I, If(DEGERLER(I), DBNull.Value))
        Next
        Return KOMUT
    End Function

End Module

''' <summary>
''' The controls that the about window HAKKINDA shows in its panel, each under a name: Item(i, 0) is
''' the name of entry i, Item(i, 1) its control.
''' </summary>
Public NotInheritable Class FORMLAR
    Private Shared ReadOnly KAYITLAR As New List(Of Object())

    Public Shared ReadOnly Property TotalCount As Integer
        Get
            Return KAYITLAR.Count
        End Get
    End Property

    Public Shared ReadOnly Property Item(ByVal SIRA As Integer, ByVal ALAN As Integer) As Object
        Get
            Return KAYITLAR(SIRA)(ALAN)
        End Get
    End Property
End Class

''' <summary>
''' The program folder, where the updater and its version files lie.
''' </summary>
Public NotInheritable Class Form_Ayarlar
    Public Shared ReadOnly Property GetAppPath As String
        Get
            Return Application.StartupPath & IO.Path.DirectorySeparatorChar
        End Get
    End Property
End Class

''' <summary>
''' The colours of the program's look, each asked for by name: a list back colour and a text colour.
''' </summary>
Public NotInheritable Class Tema
    Public Shared Function Listele_Tema_Oku(ByVal AD As String) As Color
        Return SystemColors.Control
    End Function

    Public Shared Function Yazi_Oku(ByVal AD As String) As Color
        Return SystemColors.ControlText
    End Function
End Class

Public NotInheritable Class Yardimci
    ''' <summary>
    ''' The size of a file in kilobytes with two decimals, such as "385.31 kb".
    ''' </summary>
    Public Shared Function DosyaBoyutu(ByVal DOSYA As String) As String
        Return (New IO.FileInfo(DOSYA).Length / 1024).ToString("0.00", Globalization.CultureInfo.InvariantCulture) & " kb"
    End Function

    ''' <summary>
    ''' The series of a document number, the letters before its final digits: "CK0012" gives "CK".
    ''' </summary>
    Public Shared Function EvrakNo_Seri_Ver(ByVal EVRAK As String) As String
        Return Text.RegularExpressions.Regex.Match(EVRAK, "^.*?(?=\d*$)").Value
    End Function
End Class
End Namespace
