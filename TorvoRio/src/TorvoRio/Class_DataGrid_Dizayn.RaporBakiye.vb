Imports System.ServiceModel
Imports FirebirdSql.Data.FirebirdClient
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Imports System.Net.Mail

Namespace TorvoRio
Partial Public Class Class_DataGrid_Dizayn

    Public Function RAPOR_BANKA_BAKIYELER_LISTESI_DIZAYN_OKU() As DataSet
        Dim Db As New DataSet, DS As New DataSet
        Db = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_BAKIYELER_LISTESI_DIZAYN)
        If Db.Tables(0).Rows.Count = 0 Then

            Dim Sayac As Long = 0
            Dim DovizIslemleri As ArrayList = New ArrayList()
            Dim DovizAdlar As ArrayList = New ArrayList()
            Dim BanlamaDovizi As Integer = DovizIslemleri.Add("TL")
            Dim CalismaDovizi As Integer = DovizIslemleri.Add("Sistem")
            Dim DOLARKUR As Integer = DovizIslemleri.Add("DOLAR")
            Dim EUROKUR As Integer = DovizIslemleri.Add("EURO")
            Dim STERLINKUR As Integer = DovizIslemleri.Add("STERLIN")
            Dim Frank As Integer = DovizIslemleri.Add("FRANK")
            Dim ROUBLE As Integer = DovizIslemleri.Add("ROUBLE")
            Dim JPY As Integer = DovizIslemleri.Add("JPY")
            Dim DINAR As Integer = DovizIslemleri.Add("DINAR")
            Dim DOLARESKI As Integer = DovizIslemleri.Add("DOLARESKI")
            Dim EUROESKI As Integer = DovizIslemleri.Add("EUROESKI")
            Dim KWD As Integer = DovizIslemleri.Add("KWD")
            Dim CAD As Integer = DovizIslemleri.Add("CAD")
            Dim CHF As Integer = DovizIslemleri.Add("CHF")
            Dim Alan15 As Integer = DovizIslemleri.Add("")
            Dim Alan16 As Integer = DovizIslemleri.Add("")
            Dim Alan17 As Integer = DovizIslemleri.Add("")
            Dim Alan18 As Integer = DovizIslemleri.Add("")
            Dim Alan19 As Integer = DovizIslemleri.Add("")

            Dim BanlamaDoviziAdı As Integer = DovizAdlar.Add("TL")
            Dim CalismaDoviziAdı As Integer = DovizAdlar.Add("Sistem")
            Dim DOLARKURAdı As Integer = DovizAdlar.Add("DOLAR")
            Dim EUROKURAdı As Integer = DovizAdlar.Add("EURO")
            Dim STERLINKURAdı As Integer = DovizAdlar.Add("STERLIN")
            Dim FrankAdı As Integer = DovizAdlar.Add("FRANK")
            Dim ROUBLEAdı As Integer = DovizAdlar.Add("ROUBLE")
            Dim JPYAdı As Integer = DovizAdlar.Add("JPY")
            Dim DINARAdı As Integer = DovizAdlar.Add("DINAR")
            Dim DOLARESKIAdı As Integer = DovizAdlar.Add("DOLARESKI")
            Dim EUROESKIAdı As Integer = DovizAdlar.Add("EUROESKI")
            Dim KWDAdı As Integer = DovizAdlar.Add("KWD")
            Dim CADAdı As Integer = DovizAdlar.Add("CAD")
            Dim CHFAdı As Integer = DovizAdlar.Add("CHF")
            Dim Ad15 As Integer = DovizAdlar.Add("")
            Dim Ad16 As Integer = DovizAdlar.Add("")
            Dim Ad17 As Integer = DovizAdlar.Add("")
            Dim Ad18 As Integer = DovizAdlar.Add("")
            Dim Ad19 As Integer = DovizAdlar.Add("")

            For i = 0 To DovizIslemleri.Count - 1
                DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_BAKIYELER_LISTESI_DIZAYN & DovizIslemleri.Item(i) & "" & DovizAdlar.Item(i) & "" & (i + 1) & "")
            Next
            DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_BAKIYELER_LISTESI_DIZAYN)
        End If
        Db = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_BAKIYELER_LISTESI_DIZAYN)
        Return Db
    End Function

    Public Sub RAPOR_BANKA_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        Dim DS As New DataSet
        If SIFIRLA = True Then
            DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_HAREKETLER_LISTESI_DIZAYN)
            parentQuery = Me
        Else
            Dim Db As New DataSet
            Db = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_HAREKETLER_LISTESI_DIZAYN_SIL)
            For i = 0 To (DGV.Rows.Count - 1)
                DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_HAREKETLER_LISTESI_DIZAYN_SATIR & DGV.Rows(i).Cells(0).Value & "")
                If DS.Tables(0).Rows.Count = 0 Then
                    Continue For
                End If
                Db = ElleFen.Baglanti.SorguDataSet("RSTRFORMULLERTSHRAPORMMYONET" & DGV.Rows(i).Cells(1).Value & "RFONKSIYONLARTSHRAPORMMYONET" & (i + 1) _
                & "RSTRFORMULLERTSHRAPORMMYONET" & DGV.Rows(i).Cells(0).Value & "")
            Next
            parentQuery = Me
        End If
    End Sub

    Public Sub RAPOR_BANKA_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        Dim Db As New DataSet, DS As New DataSet
        For i = 0 To (DGV.Columns.Count - 1)
            DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_HAREKETLER_LISTESI_DIZAYN_SATIR & DGV.Columns(i).DataPropertyName & "")
            If DS.Tables(0).Rows.Count = 0 Then
                Continue For
            End If
            Dim WLine(8) As String
            WLine(0) = "RSTRFORMULLERTSHRAPORMMYONET"
            WLine(1) = DGV.Columns(i).HeaderText
            WLine(2) = "RFONKSIYONLARTSHRAPORMMYONET"
            WLine(3) = DGV.Columns(i).Width
            WLine(4) = "RFONKSIYONLARTSHRAPORMMYONET"
            WLine(5) = (i + 1)
            WLine(6) = "RSTRFORMULLERTSHRAPORMMYONET"
            WLine(7) = DGV.Columns(i).DataPropertyName
            WLine(8) = ""
            Db = ElleFen.Baglanti.SorguDataSet(String.Concat(WLine))
        Next
        parentQuery = Me
    End Sub
    Public Function RAPOR_BANKA_HAREKETLER_LISTESI_DIZAYN_OKU() As DataSet
        Dim Db As New DataSet, DS As New DataSet
        Db = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_HAREKETLER_LISTESI_DIZAYN)
        If Db.Tables(0).Rows.Count = 0 Then

            Dim Sayac As Long = 0
            Dim DovizIslemleri As ArrayList = New ArrayList()
            Dim DovizAdlar As ArrayList = New ArrayList()
            Dim BanlamaDovizi As Integer = DovizIslemleri.Add("TL")
            Dim CalismaDovizi As Integer = DovizIslemleri.Add("Sistem")
            Dim DOLARKUR As Integer = DovizIslemleri.Add("DOLAR")
            Dim EUROKUR As Integer = DovizIslemleri.Add("EURO")
            Dim STERLINKUR As Integer = DovizIslemleri.Add("STERLIN")
            Dim Frank As Integer = DovizIslemleri.Add("FRANK")
            Dim ROUBLE As Integer = DovizIslemleri.Add("ROUBLE")
            Dim JPY As Integer = DovizIslemleri.Add("JPY")
            Dim DINAR As Integer = DovizIslemleri.Add("DINAR")
            Dim DOLARESKI As Integer = DovizIslemleri.Add("DOLARESKI")
            Dim EUROESKI As Integer = DovizIslemleri.Add("EUROESKI")
            Dim KWD As Integer = DovizIslemleri.Add("KWD")
            Dim CAD As Integer = DovizIslemleri.Add("CAD")
            Dim CHF As Integer = DovizIslemleri.Add("CHF")
            Dim Alan15 As Integer = DovizIslemleri.Add("")
            Dim Alan16 As Integer = DovizIslemleri.Add("")
            Dim Alan17 As Integer = DovizIslemleri.Add("")

            Dim BanlamaDoviziAdı As Integer = DovizAdlar.Add("TL")
            Dim CalismaDoviziAdı As Integer = DovizAdlar.Add("Sistem")
            Dim DOLARKURAdı As Integer = DovizAdlar.Add("DOLAR")
            Dim EUROKURAdı As Integer = DovizAdlar.Add("EURO")
            Dim STERLINKURAdı As Integer = DovizAdlar.Add("STERLIN")
            Dim FrankAdı As Integer = DovizAdlar.Add("FRANK")
            Dim ROUBLEAdı As Integer = DovizAdlar.Add("ROUBLE")
            Dim JPYAdı As Integer = DovizAdlar.Add("JPY")
            Dim DINARAdı As Integer = DovizAdlar.Add("DINAR")
            Dim DOLARESKIAdı As Integer = DovizAdlar.Add("DOLARESKI")
            Dim EUROESKIAdı As Integer = DovizAdlar.Add("EUROESKI")
            Dim KWDAdı As Integer = DovizAdlar.Add("KWD")
            Dim CADAdı As Integer = DovizAdlar.Add("CAD")
            Dim CHFAdı As Integer = DovizAdlar.Add("CHF")
            Dim Ad15 As Integer = DovizAdlar.Add("")
            Dim Ad16 As Integer = DovizAdlar.Add("")
            Dim Ad17 As Integer = DovizAdlar.Add("")

            For i = 0 To DovizIslemleri.Count - 1
                DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_HAREKETLER_LISTESI_DIZAYN & DovizIslemleri.Item(i) & "" & DovizAdlar.Item(i) & "" & (i + 1) & "")
            Next
            DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_HAREKETLER_LISTESI_DIZAYN)
        End If
        Db = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.BANKA_HAREKETLER_LISTESI_DIZAYN)
        Return Db
    End Function

    Public Sub RAPOR_CARI_BAKIYELER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        Dim DS As New DataSet
        If SIFIRLA = True Then
            DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.CARI_BAKIYELER_LISTESI_DIZAYN)
            colorMap = Me
        Else
            Dim Db As New DataSet
            Db = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.CARI_BAKIYELER_LISTESI_DIZAYN_SIL)
            For i = 0 To (DGV.Rows.Count - 1)
                DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.CARI_BAKIYELER_LISTESI_DIZAYN_SATIR & DGV.Rows(i).Cells(0).Value & "")
                If DS.Tables(0).Rows.Count = 0 Then
                    Continue For
                End If
                Db = ElleFen.Baglanti.SorguDataSet("RSTRFORMULLERTSHRAPORMMYONET" & DGV.Rows(i).Cells(1).Value & "RFONKSIYONLARTSHRAPORMMYONET" & (i + 1) _
                & "RSTRFORMULLERTSHRAPORMMYONET" & DGV.Rows(i).Cells(0).Value & "")
            Next
            colorMap = Me
        End If
    End Sub

    Public Sub RAPOR_CARI_BAKIYELER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        Dim Db As New DataSet, DS As New DataSet
        For i = 0 To (DGV.Columns.Count - 1)
            DS = ElleFen.Baglanti.SorguDataSet(ERPNetTSHRAPORMMSTR.CARI_BAKIYELER_LISTESI_DIZAYN_SATIR & DGV.Columns(i).DataPropertyName & "")
            If DS.Tables(0).Rows.Count = 0 Then
                Continue For
            End If
            Dim WLine(8) As String
            WLine(0) = "RSTRFORMULLERTSHRAPORMMYONET"
            WLine(1) = DGV.Columns(i).HeaderText
            WLine(2) = "RFONKSIYONLARTSHRAPORMMYONET"
            WLine(3) = DGV.Columns(i).Width
            WLine(4) = "RFONKSIYONLARTSHRAPORMMYONET"
            WLine(5) = (i + 1)
            WLine(6) = "RSTRFORMULLERTSHRAPORMMYONET"
            WLine(7) = DGV.Columns(i).DataPropertyName
            WLine(8) = ""
            Db = ElleFen.Baglanti.SorguDataSet(String.Concat(WLine))
        Next
        colorMap = Me
    End Sub

End Class
End Namespace
