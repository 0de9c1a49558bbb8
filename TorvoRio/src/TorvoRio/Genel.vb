Namespace TorvoRio
''' <summary>
''' Names that the windows of several modules use without a qualifier and that no other file holds.
''' </summary>
Module Genel_Ortak
    ''' <summary>
    ''' The title of the program's message boxes: the product name the program is built under.
    ''' </summary>
    Public ReadOnly PROGRAM_ADI As String = Application.ProductName
    Public ReadOnly MESAJ_BASLIGI As String = PROGRAM_ADI
    ''' <summary>
    ''' The numbered messages of the cheque list; their texts are not in the files, so each is empty.
    ''' </summary>
    Public ReadOnly Mesajlar(29) As String
    Public Const BOS_DEGER As String = ""

    Public FIRMA_ADI As String

    ''' <summary>
    ''' The record number that a delete or an update writes to the operation log.
    ''' </summary>
    Public SILINEN_KAYIT As Long
    Public ESKI_KAYIT As Long
    ''' <summary>
    ''' The name of the operation under way, set before a save; ISLEM_BITIR clears it.
    ''' </summary>
    Public ISLEM_BILGI As String = ""

    Public Enum ISLEM_TURU
        KAYDET
        GUNCELLEME
    End Enum

    Public Sub ISLEM_BITIR()
        ISLEM_BILGI = ""
    End Sub

    ''' <summary>
    ''' A program whose licence was not confirmed at the login runs as a demo.
    ''' </summary>
    Public ReadOnly Property DEMO_SURUM As Boolean
        Get
            Return Not LISANS_GECERLI
        End Get
    End Property

    ''' <summary>
    ''' Whether a right is granted; the right's number is one of the hidden numbers of IconSet.
    ''' </summary>
    Public Function YetkiVarmi(ByVal YETKI As Integer) As Boolean
        Return ElleFen.IconSet.SplitMenu(YETKI) <> 0
    End Function

    ''' <summary>
    ''' The rows that query SORGU reads over connection BAGLANTI.
    ''' </summary>
    Public Function VeriSetiGetir(ByVal SORGU As String, ByVal BAGLANTI As FirebirdSql.Data.FirebirdClient.FbConnection) As DataSet
        Dim SONUC As New DataSet
        Using ADAPTOR As New FirebirdSql.Data.FirebirdClient.FbDataAdapter(SORGU, BAGLANTI)
            ADAPTOR.Fill(SONUC)
        End Using
        Return SONUC
    End Function

    ''' <summary>
    ''' Applies the screen right of a window's area, named by the first word of the window's name
    ''' (BANKA_SEC needs BANKA_EKRANI, GIDERLER_ANA GIDERLER_EKRANI). Without it a list is disabled; in a
    ''' whole window every control is, except SORGU and VAZGEC, which are left usable when DURUM is set.
    ''' </summary>
    Public Sub YETKI_UYGULA(ByVal YETKI As Class_KullaniciYetki, ByVal KONTROL As Control, Optional ByVal DURUM As Boolean = False,
                            Optional ByVal SORGU As Control = Nothing, Optional ByVal VAZGEC As Control = Nothing)
        Dim ALAN As Reflection.FieldInfo = YETKI.GetType().GetField(KONTROL.FindForm().Name.Split("_"c)(0) & "_EKRANI")
        If ALAN Is Nothing OrElse CBool(ALAN.GetValue(YETKI)) Then Exit Sub
        If TypeOf KONTROL Is Form Then
            KONTROLLERI_KAPAT(KONTROL, If(DURUM, {SORGU, VAZGEC}, New Control() {}))
        Else
            KONTROL.Enabled = False
        End If
    End Sub

    Private Sub KONTROLLERI_KAPAT(ByVal KAP As Control, ByVal ACIK() As Control)
        For Each NESNE As Control In KAP.Controls
            If NESNE.HasChildren AndAlso Not TypeOf NESNE Is DataGridView Then KONTROLLERI_KAPAT(NESNE, ACIK) Else NESNE.Enabled = ACIK.Contains(NESNE)
        Next
    End Sub
End Module

''' <summary>
''' The program's numbered message texts; their texts are not in the files, so each is empty.
''' </summary>
Module Dil
    Public ReadOnly Mesaj_42 As String = ""
End Module
End Namespace
