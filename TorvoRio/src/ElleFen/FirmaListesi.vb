' Persists three numbers, OturumBilgileri.FirmaID, ConfigOptions.byl and StoreFactory.queryList,
' in KULLANICI_ADMIN.txt in the application folder, using the ListBox FirmList as the item buffer
' passed to clsTbl's file calls. A missing file is first created with three zeros. FirmaKaydet
' writes the file and then reloads it, so the globals reflect what the file holds.
Imports System.IO
Imports TorvoRio

Namespace ElleFen
Module FirmaListesi
    Private clsTbl As New Class1
    Public FirmList As New ListBox

    Public Sub FirmaBilgileriniOku()
        If IO.File.Exists(Application.StartupPath & "\KULLANICI_ADMIN.txt") = False Then VarsayilanFirmaOlustur()
        FirmList.Items.Clear()
        Dim p As Object = clsTbl.DosyadanOku(Application.StartupPath & "\KULLANICI_ADMIN.txt", FirmList)
        ' Items are read by position, in the order FirmaKaydet writes them; fewer than three items
        ' or a non-numeric item throws.
        OturumBilgileri.FirmaID = CLng(FirmList.Items(0))
        ConfigOptions.byl = CLng(FirmList.Items(1))
        StoreFactory.queryList = CLng(FirmList.Items(2))
    End Sub

    Public Sub VarsayilanFirmaOlustur()
        If FirmList.Items.Count <> 0 Then FirmList.Items.Clear()
        With FirmList
            .Items.Add("0")
            .Items.Add("0")
            .Items.Add("0")
        End With
        Dim p As Object = clsTbl.DosyayaYaz(Application.StartupPath & "\KULLANICI_ADMIN.txt", FirmList)
    End Sub

    Public Sub FirmaKaydet()
        If FirmList.Items.Count <> 0 Then FirmList.Items.Clear()
        With FirmList
            .Items.Add(OturumBilgileri.FirmaID)
            .Items.Add(ConfigOptions.byl)
            .Items.Add(StoreFactory.queryList)
        End With
        Dim p As Object = clsTbl.DosyayaYaz(Application.StartupPath & "\KULLANICI_ADMIN.txt", FirmList)
        FirmaBilgileriniOku()
    End Sub
End Module
End Namespace
