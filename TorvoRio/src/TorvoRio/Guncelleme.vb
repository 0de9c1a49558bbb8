' Decides whether an update is pending and, if it is, hands control to the updater executable and
' ends the running program. GUNCELLEME_DENETLE is the entry point. It first requires a database
' connection and a higher product major version on at least one of four files in the application
' folder. It then requires the updater to exist with a size text different from a fixed one, and
' only then starts the background worker. The worker recreates a Yedek folder, copies the updater
' into it, informs the user, launches the updater and stops the process; on failure it copies the
' backup back.
Imports System.IO
Imports System.ServiceModel
Imports System.ComponentModel
Imports System.Net

Namespace TorvoRio
Public Class Guncelleme
    Private WithEvents BG_INDIRGUNCELLE As New BackgroundWorker
    Private WithEvents WC As New WebClient
    Dim GuncellemeVardir As Boolean
    Dim Fonksiyonlar As New Class1
    Dim lb_Liste As New ListBox
    Dim MSSQL As New Class_MSQL
    Dim IlkAcilis As Boolean = True
    Private Function GUNCELLEME_TKT_BAGLANTISI_KONTROL() As Boolean
        Try
            ' A result of 0 ends the check before any file is read.
            If MSSQL.BaglantiKontrol = 0 Then GUNCELLEME_TKT_BAGLANTISI_KONTROL = False : Exit Function

            ' GetVersionInfo throws when a file is missing, so a single absent file lands in the
            ' Catch and yields False.
            Dim dosyaY As FileVersionInfo = FileVersionInfo.GetVersionInfo(Form_Ayarlar.GetAppPath + "TorvoRio_Update.exe")
            Dim GuncellemeVarmi As FileVersionInfo = FileVersionInfo.GetVersionInfo(Form_Ayarlar.GetAppPath + "TorvoRio_Versiyon.exe")
            Dim GuncellemeVarmi_3 As FileVersionInfo = FileVersionInfo.GetVersionInfo(Form_Ayarlar.GetAppPath + "TorvoRio_Versiyon_Normal.exe")
            Dim GuncellemeVarmi_4 As FileVersionInfo = FileVersionInfo.GetVersionInfo(Form_Ayarlar.GetAppPath + "TorvoRio_Versiyon.xml")

            ' OrElse stops at the first file whose major version is higher, so one newer file is
            ' enough to report True.
            If dosyaY.ProductMajorPart > ElleFen.SelectionLoader.activeİd OrElse _
            GuncellemeVarmi.ProductMajorPart > ElleFen.SelectionLoader.handlerEnabled OrElse _
            GuncellemeVarmi_3.ProductMajorPart > ElleFen.SelectionLoader.lockMap OrElse _
            GuncellemeVarmi_4.ProductMajorPart > ElleFen.SelectionLoader.propStoreSet Then
                GUNCELLEME_TKT_BAGLANTISI_KONTROL = True
            Else
                GUNCELLEME_TKT_BAGLANTISI_KONTROL = False
            End If

        Catch ex As Exception
            Hata_Kontrol(ex)
            GUNCELLEME_TKT_BAGLANTISI_KONTROL = False
            Exit Function
        End Try
    End Function
    Public Function GUNCELLEME_DOSYALAR_VARMI() As Boolean


        Try


            If File.Exists(Form_Ayarlar.GetAppPath + "TorvoRio_Update.exe") = True Then
                ' Compares formatted size text exactly, so any other size, or a different
                ' formatting of the same size, counts as an update.
                If Not Yardimci.DosyaBoyutu(Form_Ayarlar.GetAppPath + "TorvoRio_Update.exe") = "385.31 kb" Then
                    GUNCELLEME_DOSYALAR_VARMI = True
                Else
                    GUNCELLEME_DOSYALAR_VARMI = False
                End If
            Else
                GUNCELLEME_DOSYALAR_VARMI = False
            End If


        Catch ex As Exception
            Dim dg As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical, DEFAULT_BASLIK)
            Hata_Kontrol(ex)

            Exit Function
        End Try

    End Function
    Public Function GUNCELLEME_DENETLE() As Boolean
        If GUNCELLEME_TKT_BAGLANTISI_KONTROL() = True Then

            If GUNCELLEME_DOSYALAR_VARMI() = True Then

                ' The IsBusy check avoids calling RunWorkerAsync again while a run is active; the
                ' function still returns True in that case.
                If BG_INDIRGUNCELLE.IsBusy <> True Then BG_INDIRGUNCELLE.RunWorkerAsync()

                GUNCELLEME_DENETLE = True
            Else
                GUNCELLEME_DENETLE = False
            End If
        Else


            GUNCELLEME_DENETLE = False
        End If



    End Function

    Private Sub BG_INDIRGUNCELLE_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BG_INDIRGUNCELLE.DoWork
        Do
            If Directory.Exists(Form_Ayarlar.GetAppPath + "Yedek") = False Then
                Directory.CreateDirectory(Form_Ayarlar.GetAppPath + "Yedek")
            Else
                ' Deletes the folder with all its contents, so the backup holds only this run's
                ' copy.
                My.Computer.FileSystem.DeleteDirectory(Form_Ayarlar.GetAppPath + "Yedek", FileIO.DeleteDirectoryOption.DeleteAllContents)
                Directory.CreateDirectory(Form_Ayarlar.GetAppPath + "Yedek")
            End If
        Loop Until Directory.Exists(Form_Ayarlar.GetAppPath + "Yedek")

        Try
            Do
                System.IO.File.Copy(Form_Ayarlar.GetAppPath + "TorvoRio_Update.exe", Form_Ayarlar.GetAppPath + "Yedek\TorvoRio_Update.exe", True)
            Loop Until File.Exists(Form_Ayarlar.GetAppPath + "Yedek\TorvoRio_Update.exe")

            If File.Exists(Form_Ayarlar.GetAppPath + "TorvoRio_Update.exe") Then
                Dim sonuc As MsgBoxResult = MsgBox("Programın Yeni Güncellemesi Kullanıma Hazır", MsgBoxStyle.Information, DEFAULT_BASLIK)
                ' Shell with Wait set to False returns at once, and the End that follows
                ' terminates the whole process, so nothing after this point runs.
                Dim islemNo As Integer = Shell(Form_Ayarlar.GetAppPath + "TorvoRio_Update.exe", AppWinStyle.NormalFocus, False)
                End
            End If

        Catch ex As Exception
            Dim dg As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical, DEFAULT_BASLIK)
            System.IO.File.Copy(Form_Ayarlar.GetAppPath + "Yedek\TorvoRio_Update.exe", Form_Ayarlar.GetAppPath + "TorvoRio_Update.exe", True)
        End Try

    End Sub

End Class
End Namespace
