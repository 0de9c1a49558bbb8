Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Public Class Class_SQL_CekSenet
    Public SQL_CONNECTX As New FbConnection(ElleFen.SelectionLoader.userDataToken)
    Dim CMD As FbCommand
    Dim DA As New FbDataAdapter
    Dim DS As New DataSet
    Dim SIFRE As New Class1
    Sub SQL_DATABASE_SOURCE_X(ByRef CMD_SOURCE As String)

        If SQL_CONNECTX.State = ConnectionState.Open Then SQL_CONNECTX.Close()
        SQL_CONNECTX.Open()
        Try
            CMD = New FbCommand(CMD_SOURCE, SQL_CONNECTX)
            DS = New DataSet
            DA = New FbDataAdapter(CMD)
            DA.Fill(DS)
        Finally
            SQL_CONNECTX.Close()
        End Try

    End Sub
    Enum CEK_SENET_DURUMU
        TAHSIL_EDILDI
        ODENDI
        IPTAL_IADE_EDILDI
        CIRO_EDILDI
        IPTAL_IADE_ALINDI
        CIRODAN_IADE_ALINDI
        Kasa
        Kasa_Girisi_Yapldi
        Devir_Cari_Teslim
    End Enum

    Public ReadOnly Property CEK_SENET_ID_AL As Long
        Get
            SQL_DATABASE_SOURCE_X(SQLCOMMANDS.CEK_SENET_GET_ID)
            If DS.Tables(0).Rows.Count = Nothing Then
                Return 0
            Else
                Return CLng(DS.Tables(0).Rows(0).Item(0))
            End If
        End Get
    End Property
    Sub CEK_EKLE(TARIH As String, ISLEM_NO As String, CEKNUMARASI As String, VADE_TARIHI As String, ACIKLAMA As String, DURUMU As String, CEK_TURU As String, GUN As Integer, KESIDEYERI As String, TUTAR As String, CARI_ID As Long, CARI_KODU As String, CARI_UNVANI As String)
        Dim FIRMADEPO() As String = {"@TARIH", "'" & TARIH & "'",
"@ISLEM_NO", "'" & ISLEM_NO & "'",
"@NUMARASI", "'" & CEKNUMARASI & "'",
"@VADE_TARIHI", "'" & VADE_TARIHI & "'",
"@ACIKLAMA", "'" & ACIKLAMA & "'",
"@DURUMU", "'" & DURUMU & "'",
"@SENET_TURU", "'" & CEK_TURU & "'",
"@VADE_GUN", "'" & GUN & "'",
"@KESIDEYERI", "'" & KESIDEYERI & "'",
"@TUTAR", "'" & SIFRE.Sifrele(TUTAR) & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.dms & "'",
"@CARI_ID", "'" & CARI_ID & "'",
"@CARI_KODU", "'" & CARI_KODU & "'",
"@CARI_UNVANI", "'" & CARI_UNVANI & "'",
"@FIRMA_ID", "'" & ElleFen.SelectionLoader.dml & "'",
"@SUBE_ID", "'" & ElleFen.SelectionLoader.idCount & "'",
"@DONEM_ID", "'" & ElleFen.OturumBilgileri.DonemID & "'",
"@ETKINLIK_TARIHI", "'" & Format(BLK_TARIH, "dd.MM.yyyy") & "'",
"@ETKINLIK_SAATI", "'" & Format(BLK_TARIH, "HH:mm:ss") & "'",
"@ETKINLIK_NO", "'" & ElleFen.SelectionLoader.nextİd & "'"}
        DATABASE_INSERT(FIRMADEPO, SQLTABLE.CEK_SENET)



    End Sub
    Sub CEK_SENET_EKBILGI_EKLE(CEK_SENET_ID As Long, CEK_SENET_TURU_ID As Long, Optional BANKA_ID As Long = -1, Optional BANKA_ADI As String = Nothing, Optional BANKA_SUBE As String = Nothing, Optional BANKA_HESAPNO As String = Nothing,
    Optional BANKA_IBANNO As String = Nothing, Optional ASILBORCLU_ID As Long = -1, Optional ASILBORCLU_UNVANI As String = Nothing, Optional ASILBORCLU_YETKILI As String = Nothing, Optional ASILBORCLU_TELEFON As String = Nothing, Optional ASILBORCLU_ADRES As String = Nothing,
               Optional KEFIL_ID As Long = -1, Optional KEFIL_UNVANI As String = Nothing, Optional KEFIL_YETKILI As String = Nothing, Optional KEFIL_TELEFON As String = Nothing, Optional KEFIL_ADRES As String = Nothing)
        Dim FIRMADEPO() As String = {"@CEK_SENET_ID", "'" & CEK_SENET_ID & "'",
"@CEK_SENET_TURU_ID", "'" & CEK_SENET_TURU_ID & "'",
"@BANKA_ID", "'" & BANKA_ID & "'",
"@BANKA_ADI", "'" & BANKA_ADI & "'",
"@BANKA_SUBE", "'" & BANKA_SUBE & "'",
"@BANKA_HESAPNO", "'" & BANKA_HESAPNO & "'",
"@BANKA_IBANNO", "'" & BANKA_IBANNO & "'",
"@ASILBORCLU_ID", "'" & ASILBORCLU_ID & "'",
"@ASILBORCLU_UNVANI", "'" & ASILBORCLU_UNVANI & "'",
"@ASILBORCLU_YETKILI", "'" & ASILBORCLU_YETKILI & "'",
"@ASILBORCLU_TELEFON", "'" & ASILBORCLU_TELEFON & "'",
"@ASILBORCLU_ADRES", "'" & ASILBORCLU_ADRES & "'",
"@KEFIL_ID", "'" & KEFIL_ID & "'",
"@KEFIL_UNVANI", "'" & KEFIL_UNVANI & "'",
"@KEFIL_YETKILI", "'" & KEFIL_YETKILI & "'",
"@KEFIL_TELEFON", "'" & KEFIL_TELEFON & "'",
"@KEFIL_ADRES", "'" & KEFIL_ADRES & "'",
"@FIRMA_ID", "'" & ElleFen.SelectionLoader.dml & "'"}
        DATABASE_INSERT(FIRMADEPO, SQLTABLE.CEK_SENET_EKBİLGİ)


    End Sub
    Sub CEK_SENET_ISLEM_HAREKET_EKLE(CEK_SENET_ID As Long, TARIH As String, ISLEM_TURU As String, ISLEM_HAREKET_ID As Long, ISLEM_HAREKET_ADI As String, ISLEM_TUTAR As String)
        Dim FIRMADEPO() As String = {"@CEK_SENET_ID", "'" & CEK_SENET_ID & "'",
"@TARIH", "'" & TARIH & "'",
"@ISLEM_TURU", "'" & ISLEM_TURU & "'",
"@ISLEM_HAREKET_ID", "'" & ISLEM_HAREKET_ID & "'",
"@ISLEM_HAREKET_ADI", "'" & ISLEM_HAREKET_ADI & "'",
"@ISLEM_TUTAR", "'" & SIFRE.Sifrele(ISLEM_TUTAR) & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.dms & "'",
"@FIRMA_ID", "'" & ElleFen.SelectionLoader.dml & "'",
"@SUBE_ID", "'" & ElleFen.SelectionLoader.idCount & "'",
"@DONEM_ID", "'" & ElleFen.OturumBilgileri.DonemID & "'",
"@ETKINLIK_TARIHI", "'" & Format(BLK_TARIH, "dd.MM.yyyy") & "'",
"@ETKINLIK_SAATI", "'" & Format(BLK_TARIH, "HH:mm:ss") & "'",
"@ETKINLIK_NO", "'" & ElleFen.SelectionLoader.nextİd & "'"}
        DATABASE_INSERT(FIRMADEPO, SQLTABLE.CEK_SENET_ISLEM_HAREKET_STOK)


    End Sub
    Sub CEK_SENET_ISLEM_HAREKET_GUNCELLE(CEK_SENET_ID As Long, ID As Long, TARIH As String, ISLEM_TURU As String, ISLEM_HAREKET_ID As Long, ISLEM_HAREKET_ADI As String, ISLEM_TUTAR As String)
        Dim FIRMADEPO() As String = {"@CEK_SENET_ID", "'" & CEK_SENET_ID & "'",
"@TARIH", "'" & TARIH & "'",
"@ISLEM_TURU", "'" & ISLEM_TURU & "'",
"@ISLEM_HAREKET_ID", "'" & ISLEM_HAREKET_ID & "'",
"@ISLEM_HAREKET_ADI", "'" & ISLEM_HAREKET_ADI & "'",
"@ISLEM_TUTAR", "'" & SIFRE.Sifrele(ISLEM_TUTAR) & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.dms & "'",
"@FIRMA_ID", "'" & ElleFen.SelectionLoader.dml & "'",
"@SUBE_ID", "'" & ElleFen.SelectionLoader.idCount & "'",
"@DONEM_ID", "'" & ID & "'"}
        DATABASE_UPDATE(FIRMADEPO, SQLTABLE.CEK_SENET_ISLEM_HAREKET_STOK)

    End Sub

    Sub SENET_EKLE(TARIH As String, ISLEM_NO As String, SENETNUMARASI As String, VADE_TARIHI As String, ACIKLAMA As String, DURUMU As String, SENET_TURU As String, GUN As Integer, KESIDEYERI As String, TUTAR As String, CARI_ID As Long, CARI_KODU As String, CARI_UNVANI As String)
        Dim FIRMADEPO() As String = {"@TARIH", "'" & TARIH & "'",
"@ISLEM_NO", "'" & ISLEM_NO & "'",
"@NUMARASI", "'" & SENETNUMARASI & "'",
"@VADE_TARIHI", "'" & VADE_TARIHI & "'",
"@ACIKLAMA", "'" & ACIKLAMA & "'",
"@DURUMU", "'" & DURUMU & "'",
"@SENET_TURU", "'" & SENET_TURU & "'",
"@VADE_GUN", "'" & GUN & "'",
"@KESIDEYERI", "'" & KESIDEYERI & "'",
"@TUTAR", "'" & SIFRE.Sifrele(TUTAR) & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.dms & "'",
"@CARI_ID", "'" & CARI_ID & "'",
"@CARI_KODU", "'" & CARI_KODU & "'",
"@CARI_UNVANI", "'" & CARI_UNVANI & "'",
"@FIRMA_ID", "'" & ElleFen.SelectionLoader.dml & "'",
"@SUBE_ID", "'" & ElleFen.SelectionLoader.idCount & "'",
"@DONEM_ID", "'" & ElleFen.OturumBilgileri.DonemID & "'",
"@ETKINLIK_TARIHI", "'" & Format(BLK_TARIH, "dd.MM.yyyy") & "'",
"@ETKINLIK_SAATI", "'" & Format(BLK_TARIH, "HH:mm:ss") & "'",
"@ETKINLIK_NO", "'" & ElleFen.SelectionLoader.nextİd & "'"}
        DATABASE_INSERT(FIRMADEPO, SQLTABLE.SENET)

    End Sub
    Sub CEK_SENET_DURUM_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String, DURUM As CEK_SENET_DURUMU)
        Select Case DURUM
            Case CEK_SENET_DURUMU.TAHSIL_EDILDI
                Dim FIRMADEPO() As String = {"@DURUMU", "'" & "ÇEKİLDİ" & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.nextİd & "'",
"@ETKINLIK_NO", "'" & SORGUKOLON & "'",
"@ID", "'" & SORGU_ID & "'"}
                DATABASE_UPDATE(FIRMADEPO, SQLTABLE.CEK_SENET_DURUM_ISLEMI)
            Case CEK_SENET_DURUMU.ODENDI
                Dim FIRMADEPO() As String = {"@DURUMU", "'" & "ÖDENDİ" & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.nextİd & "'",
"@ETKINLIK_NO", "'" & SORGUKOLON & "'",
"@ID", "'" & SORGU_ID & "'"}
                DATABASE_UPDATE(FIRMADEPO, SQLTABLE.CEK_SENET_DURUM_ISLEMI)
            Case CEK_SENET_DURUMU.IPTAL_IADE_EDILDI
                Dim FIRMADEPO() As String = {"@DURUMU", "'" & "İPTAL EDİLDİ" & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.nextİd & "'",
"@ETKINLIK_NO", "'" & SORGUKOLON & "'",
"@ID", "'" & SORGU_ID & "'"}
                DATABASE_UPDATE(FIRMADEPO, SQLTABLE.CEK_SENET_DURUM_ISLEMI)
            Case CEK_SENET_DURUMU.CIRO_EDILDI
                Dim FIRMADEPO() As String = {"@DURUMU", "'" & "CİROLANDI" & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.nextİd & "'",
"@ETKINLIK_NO", "'" & SORGUKOLON & "'",
"@ID", "'" & SORGU_ID & "'"}
                DATABASE_UPDATE(FIRMADEPO, SQLTABLE.CEK_SENET_DURUM_ISLEMI)
            Case CEK_SENET_DURUMU.IPTAL_IADE_ALINDI
                Dim FIRMADEPO() As String = {"@DURUMU", "'" & "İPTAL İADE ALINDI" & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.nextİd & "'",
"@ETKINLIK_NO", "'" & SORGUKOLON & "'",
"@ID", "'" & SORGU_ID & "'"}
                DATABASE_UPDATE(FIRMADEPO, SQLTABLE.CEK_SENET_DURUM_ISLEMI)
            Case CEK_SENET_DURUMU.CIRODAN_IADE_ALINDI
                Dim FIRMADEPO() As String = {"@DURUMU", "'" & "CİRODAN İADE ALINDI" & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.nextİd & "'",
"@ETKINLIK_NO", "'" & SORGUKOLON & "'",
"@ID", "'" & SORGU_ID & "'"}
                DATABASE_UPDATE(FIRMADEPO, SQLTABLE.CEK_SENET_DURUM_ISLEMI)
        End Select

    End Sub

    Sub CEK_SENET_SIL(SORGU_ID As Long, SORGUKOLON As String, SIL As Boolean)

        Dim FIRMADEPO() As String = {"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.nextİd & "'",
"@ETKINLIK_NO", "'" & SORGUKOLON & "'",
"@ID", "'" & SORGU_ID & "'"}
        DATABASE_UPDATE(FIRMADEPO, SQLTABLE.CEK_SENET_SİL)

    End Sub
    Sub CEK_SENET_DEVIRDEN_SIL(DEVREDILECEK_YIL As String)
        STUB_DATABASE_UPDATE(CEK_SENET_SİL2, DEVREDILECEK_YIL, ElleFen.SelectionLoader.dml)
    End Sub
    Sub CEK_SENET_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String, Optional TARIH As String = Nothing, Optional ISLEM_NO As String = Nothing, Optional NUMARASI As String = Nothing, Optional VADE_TARIHI As String = Nothing, Optional ACIKLAMA As String = Nothing, Optional DURUMU As String = Nothing, Optional GUN As Integer = Nothing, Optional KESIDEYERI As String = Nothing, Optional TUTAR As String = Nothing, Optional CARI_ID As Long = Nothing, Optional CARI_KODU As String = Nothing, Optional CARI_UNVANI As String = Nothing)
        Dim CMDUPDATE As String
        CMDUPDATE = CEK_SENET_GUNCELLE1
        If TARIH <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & CEK_SENET_GUNCELLE2 & "'" & TARIH & "'" & CEK_SENET_GUNCELLE3
        If ISLEM_NO <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & CEK_SENET_GUNCELLE14 & "'" & SIFRE.SQL_METIN(ISLEM_NO) & "'" & CEK_SENET_GUNCELLE3
        If NUMARASI <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & CEK_SENET_GUNCELLE4 & "'" & SIFRE.SQL_METIN(NUMARASI) & "'" & CEK_SENET_GUNCELLE3
        If VADE_TARIHI <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & CEK_SENET_GUNCELLE5 & "'" & VADE_TARIHI & "'" & CEK_SENET_GUNCELLE3
        If ACIKLAMA <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & CEK_SENET_GUNCELLE6 & "'" & SIFRE.SQL_METIN(ACIKLAMA) & "'" & CEK_SENET_GUNCELLE3
        If DURUMU <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & CEK_SENET_GUNCELLE13 & "'" & DURUMU & "'" & CEK_SENET_GUNCELLE3
        If GUN > 0 Then CMDUPDATE = CMDUPDATE & TAB & "VADE_GUNU='" & GUN & "'" & CEK_SENET_GUNCELLE3
        If KESIDEYERI <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & "KESIDEYERI='" & SIFRE.SQL_METIN(KESIDEYERI) & "'" & CEK_SENET_GUNCELLE3
        If TUTAR <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & "TUTAR='" & SIFRE.Sifrele(TUTAR) & "'" & CEK_SENET_GUNCELLE3
        If CARI_ID > 0 Then CMDUPDATE = CMDUPDATE & TAB & "CARI_ID='" & CARI_ID & "'" & CEK_SENET_GUNCELLE3
        If CARI_KODU <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & "CARI_KODU='" & SIFRE.SQL_METIN(CARI_KODU) & "'" & CEK_SENET_GUNCELLE3
        If CARI_UNVANI <> Nothing Then CMDUPDATE = CMDUPDATE & TAB & "CARI_UNVANI='" & SIFRE.SQL_METIN(CARI_UNVANI) & "'" & CEK_SENET_GUNCELLE3
        CMDUPDATE = CMDUPDATE & TAB & CEK_SENET_GUNCELLE7 & ElleFen.SelectionLoader.dml & "'" & CEK_SENET_GUNCELLE8
        CMDUPDATE = CMDUPDATE & TAB & CEK_SENET_GUNCELLE9 & ElleFen.SelectionLoader.idCount & "'" & CEK_SENET_GUNCELLE10
        CMDUPDATE = CMDUPDATE & TAB & CEK_SENET_GUNCELLE11 & ElleFen.OturumBilgileri.DonemID & "'" & CEK_SENET_GUNCELLE12
        Dim FIRMADEPO1() As String = {"@CMDUPDATE", "'" & CMDUPDATE & "'",
"@KULLANICI_ID", "'" & ElleFen.SelectionLoader.nextİd & "'",
"@ETKINLIK_NO", "'" & SORGUKOLON & "'",
"@ID", "'" & SORGU_ID & "'"}
        DATABASE_UPDATE(FIRMADEPO1, SQLTABLE.DİNAMİK_KODDA_TABLO_DUZENLEME)

    End Sub

End Class
End Namespace
