Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class Class_SQL_CekSenet

    Private Const TAB As String = vbTab

    Private ReadOnly Property BLK_TARIH As Date
        Get
            Return Now
        End Get
    End Property

    Enum SQLTABLE
        CEK_SENET
        SENET
        CEK_SENET_EKBİLGİ
        CEK_SENET_ISLEM_HAREKET_STOK
        CEK_SENET_DURUM_ISLEMI
        CEK_SENET_SİL
        DİNAMİK_KODDA_TABLO_DUZENLEME
    End Enum

    Class SQLCOMMANDS
        Public Const CEK_SENET_GET_ID As String = "SELECT MAX(CEK_SENET_ID) FROM CEK_SENET"
    End Class

    Private Const CEK_SENET_SİL2 As String = "DELETE FROM CEK_SENET WHERE SUBSTRING(TARIH FROM 7 FOR 4) = @P1 AND FIRMA_ID = @P2"
    Private Const CEK_SENET_GUNCELLE1 As String = "UPDATE CEK_SENET SET"
    Private Const CEK_SENET_GUNCELLE2 As String = "TARIH="
    Private Const CEK_SENET_GUNCELLE3 As String = ","
    Private Const CEK_SENET_GUNCELLE4 As String = "NUMARASI="
    Private Const CEK_SENET_GUNCELLE5 As String = "VADE_TARIHI="
    Private Const CEK_SENET_GUNCELLE6 As String = "ACIKLAMA="
    Private Const CEK_SENET_GUNCELLE7 As String = "FIRMA_ID='"
    Private Const CEK_SENET_GUNCELLE8 As String = ","
    Private Const CEK_SENET_GUNCELLE9 As String = "SUBE_ID='"
    Private Const CEK_SENET_GUNCELLE10 As String = ","
    Private Const CEK_SENET_GUNCELLE11 As String = "DONEM_ID='"
    Private Const CEK_SENET_GUNCELLE12 As String = ""
    Private Const CEK_SENET_GUNCELLE13 As String = "DURUMU="
    Private Const CEK_SENET_GUNCELLE14 As String = "ISLEM_NO="

    ''' <summary>
    ''' FIRMADEPO holds name/value pairs; each value arrives wrapped in quotes and is bound as a
    ''' parameter, an empty one as NULL.
    ''' </summary>
    Sub DATABASE_INSERT(FIRMADEPO() As String, TABLO As SQLTABLE)
        Dim KOLONLAR As New List(Of String)
        For I As Integer = 0 To FIRMADEPO.Length - 1 Step 2
            KOLONLAR.Add(FIRMADEPO(I).TrimStart("@"c))
        Next
        Dim TABLO_ADI As String = "CEK_SENET"
        If TABLO = SQLTABLE.CEK_SENET_EKBİLGİ Then TABLO_ADI = "CEK_SENET_EKBILGI"
        If TABLO = SQLTABLE.CEK_SENET_ISLEM_HAREKET_STOK Then TABLO_ADI = "CEK_SENET_ISLEM_HAREKET"
        KOMUT_CALISTIR("INSERT INTO " & TABLO_ADI & " (" & String.Join(", ", KOLONLAR) & ") VALUES (@" & String.Join(", @", KOLONLAR) & ")", FIRMADEPO)
    End Sub

    ''' <summary>
    ''' The pair named @ID holds the key value; @ETKINLIK_NO holds the key column where the caller
    ''' passes one, and the movement update keys on ID through @DONEM_ID.
    ''' </summary>
    Sub DATABASE_UPDATE(FIRMADEPO() As String, TABLO As SQLTABLE)
        Dim KOLON As String = """" & DEGER(FIRMADEPO, "@ETKINLIK_NO").Replace("""", """""") & """"
        Select Case TABLO
            Case SQLTABLE.CEK_SENET_DURUM_ISLEMI
                KOMUT_CALISTIR("UPDATE CEK_SENET SET DURUMU = @DURUMU WHERE " & KOLON & " = @ID", FIRMADEPO)
            Case SQLTABLE.CEK_SENET_SİL
                KOMUT_CALISTIR("DELETE FROM CEK_SENET WHERE " & KOLON & " = @ID", FIRMADEPO)
            Case SQLTABLE.DİNAMİK_KODDA_TABLO_DUZENLEME
                KOMUT_CALISTIR(DEGER(FIRMADEPO, "@CMDUPDATE") & " WHERE " & KOLON & " = @ID", FIRMADEPO)
            Case SQLTABLE.CEK_SENET_ISLEM_HAREKET_STOK
                KOMUT_CALISTIR("UPDATE CEK_SENET_ISLEM_HAREKET SET CEK_SENET_ID = @CEK_SENET_ID, TARIH = @TARIH, ISLEM_TURU = @ISLEM_TURU, ISLEM_HAREKET_ID = @ISLEM_HAREKET_ID, ISLEM_HAREKET_ADI = @ISLEM_HAREKET_ADI, ISLEM_TUTAR = @ISLEM_TUTAR, KULLANICI_ID = @KULLANICI_ID, FIRMA_ID = @FIRMA_ID, SUBE_ID = @SUBE_ID WHERE ID = @DONEM_ID", FIRMADEPO)
        End Select
    End Sub

    ''' <summary>
    ''' The rows a query gives on SQL_CONNECTX, its values bound in order as @P0, @P1 ….
    ''' </summary>
    Function SORGU(ByVal SQL As String, ByVal ParamArray DEGERLER() As Object) As DataSet
        Return PARAMETRELI_SORGU(SQL_CONNECTX, SQL, DEGERLER)
    End Function

    ''' <summary>
    ''' Runs a statement, its values bound in order as @P0, @P1, ...
    ''' </summary>
    Sub KOMUT(SQL As String, ParamArray DEGERLER() As Object)
        Dim CIFTLER As New List(Of String)
        For I As Integer = 0 To DEGERLER.Length - 1
            CIFTLER.Add("@P" & I) : CIFTLER.Add(Convert.ToString(DEGERLER(I), Globalization.CultureInfo.InvariantCulture))
        Next
        KOMUT_CALISTIR(SQL, CIFTLER.ToArray())
    End Sub

    Function CEK_SENET_BILGISI(CEK_SENET_ID As Long) As DataSet
        Return SORGU("SELECT * FROM CEK_SENET WHERE CEK_SENET_ID = @P0", CEK_SENET_ID)
    End Function

    Sub STUB_DATABASE_UPDATE(SORGU As String, P1 As String, P2 As String)
        KOMUT_CALISTIR(SORGU, {"@P1", P1, "@P2", P2})
    End Sub

    Private Shared Function DEGER(FIRMADEPO() As String, AD As String) As String
        Dim I As Integer = Array.IndexOf(FIRMADEPO, AD)
        If I < 0 Then Return ""
        Dim D As String = FIRMADEPO(I + 1)
        If D.Length >= 2 AndAlso D.StartsWith("'") AndAlso D.EndsWith("'") Then D = D.Substring(1, D.Length - 2)
        Return D
    End Function

    Private Sub KOMUT_CALISTIR(SORGU As String, FIRMADEPO() As String)
        If SQL_CONNECTX.State = ConnectionState.Open Then SQL_CONNECTX.Close()
        SQL_CONNECTX.Open()
        Try
            Using KOMUT As New FbCommand(SORGU, SQL_CONNECTX)
                For I As Integer = 0 To FIRMADEPO.Length - 1 Step 2
                    If FIRMADEPO(I) = "@CMDUPDATE" OrElse Not SORGU.Contains(FIRMADEPO(I)) Then Continue For
                    Dim D As String = DEGER(FIRMADEPO, FIRMADEPO(I))
                    KOMUT.Parameters.AddWithValue(FIRMADEPO(I), If(D = "", CObj(DBNull.Value), D))
                Next
                KOMUT.ExecuteNonQuery()
            End Using
        Finally
            SQL_CONNECTX.Close()
        End Try
    End Sub

End Class
End Namespace
