Imports System.ComponentModel
Imports System.IO
Imports System.IO.Compression
Imports System.Net

''' <summary>
''' Updates an installed application in place from a form that does all its work at startup. On load
''' it checks the network and compares local file versions, asks the user before going on when
''' nothing differs, and kills running processes by name. It then starts a background worker. The
''' worker backs up files and folders into a new folder, downloads and refreshes reports, and
''' unpacks a downloaded archive over the application folder. On success it starts the program and
''' ends; after a failed cleanup it restores from the backup and ends.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Runs the whole backup, download, extract and relaunch sequence off the UI thread, so the
    ''' form can stay responsive while it works.
    ''' </summary>
    Private WithEvents BG_INDIRGUNCELLE As New BackgroundWorker
    Private WithEvents BG_REMOTEGUNCELLE As New BackgroundWorker
    Private WithEvents WC As New WebClient
    Dim h As New TorvoRio.Class_MSQL

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub ProgramiCalistir()
        ProgramIndir = False
        If ProgramIndir Then
            Dim ProgramId As Integer = Shell(Application.StartupPath & "", AppWinStyle.NormalFocus, False, -1)
            Dim Cevap As MsgBoxResult = MsgBox("", MsgBoxStyle.Information)
            End
        ElseIf ProgramIndir = False Then
            ' Every path out of this branch ends the process with End, including the catch, so
            ' nothing runs after this method returns to the worker.
            Threading.Thread.Sleep(1000)
            Try
                If File.Exists(Application.StartupPath & "") Then
                    Dim Cevap As MsgBoxResult = MsgBox("", MsgBoxStyle.Information)
                    UygulamayiCalistir(Application.StartupPath & "")
                    End
                Else
                    End
                End If
            Catch ex As Exception
                Dim Cevap As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical)
                Threading.Thread.Sleep(1000)
                End
            End Try
        End If
    End Sub

    Private Sub RaporlariGuncelle()
        ' The list file is read line by line below; blank or whitespace-only lines are dropped
        ' after trimming.
        Dim ListeIndirildi As Boolean = Indirici.DosyaIndir(Application.StartupPath & "", "")
        Dim Okuyucu As StreamReader = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "", System.Text.Encoding.Default)
        Dim Satir As String = Nothing
        Dim RaporListesi As New List(Of String)
        Dim YerelRapor As New FastReport.Report
        Dim YeniRapor As New FastReport.Report
        Do
            Satir = Okuyucu.ReadLine
            If Satir Is Nothing Then
            ElseIf Trim(Satir) <> Nothing Then
                RaporListesi.Add(Trim(Satir))
            End If
        Loop Until Satir Is Nothing
        For I As Integer = 0 To RaporListesi.Count - 1
            Dim Parcalar As String()
            ' Each entry needs exactly three '|'-separated parts: part 0 names the download file,
            ' part 1 the remote part, and part 2 the installed report. Any other count skips the
            ' line.
            Parcalar = RaporListesi.Item(I).Split("|"c)
            ' Both the download path and the target must resolve inside the application folder, or
            ' the line is skipped without downloading.
            If Parcalar.Length = 3 AndAlso UygulamaKlasorundeMi(Application.StartupPath & "" & Parcalar(0) & "") AndAlso UygulamaKlasorundeMi(Application.StartupPath & Parcalar(2) & "") Then
                Dim Indirildi As Boolean = Indirici.DosyaIndir(Application.StartupPath & "" & Parcalar(0) & "", "" & Parcalar(1) & "")
                If File.Exists(Application.StartupPath & Parcalar(2) & "") Then
                    ' The two Report objects are reused for every line, so each Load replaces
                    ' whatever the previous iteration loaded.
                    YerelRapor.Load(Application.StartupPath & Parcalar(2) & "")
                    YeniRapor.Load(Application.StartupPath & "" & Parcalar(0) & "")
                    Dim YerelSurum As Integer = 0
                    Dim YeniSurum As Integer = 0
                    ' A blank version counts as 0; a non-numeric one makes CInt throw, which this
                    ' method does not catch. For example, local "3" and new "5" cause an
                    ' overwrite, while equal versions leave the installed report untouched.
                    If Trim(YerelRapor.ReportInfo.Version) <> Nothing Then YerelSurum = CInt(YerelRapor.ReportInfo.Version)
                    If Trim(YeniRapor.ReportInfo.Version) <> Nothing Then YeniSurum = CInt(YeniRapor.ReportInfo.Version)
                    If YeniSurum > YerelSurum Then My.Computer.FileSystem.CopyFile(Application.StartupPath & "" & Parcalar(0) & "", Application.StartupPath & Parcalar(2) & "", True)
                Else
                    ' A report with no installed copy is always copied in, whatever its version.
                    My.Computer.FileSystem.CopyFile(Application.StartupPath & "" & Parcalar(0) & "", Application.StartupPath & Parcalar(2) & "", True)
                End If
            End If
        Next
        Okuyucu.Close()
        RaporListesi.Clear()
        YerelRapor = Nothing
        YeniRapor = Nothing
    End Sub

    Private Function UygulamaKlasorundeMi(ByVal Yol As String) As Boolean
        Try
            ' The root is normalized to end with exactly one separator, so a sibling such as App2
            ' does not pass as being inside App. The root itself, given without a trailing
            ' separator, returns False.
            Dim Kok As String = Path.GetFullPath(Application.StartupPath).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
            Dim TamYol As String = Path.GetFullPath(Yol)
            Return TamYol.StartsWith(Kok, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            ' GetFullPath throws on malformed paths; these are treated as outside the folder.
            Return False
        End Try
    End Function

    Private Function ArsiviAc(ByVal ZipDosya As String, ByVal Hedef As String) As Boolean
        Try
            ' Each entry is written over the file it replaces; ExtractToDirectory refuses to overwrite.
            Using Arsiv As ZipArchive = ZipFile.OpenRead(ZipDosya)
                For Each Oge As ZipArchiveEntry In Arsiv.Entries
                    Dim Yol As String = Path.Combine(Hedef, Oge.FullName)
                    Directory.CreateDirectory(Path.GetDirectoryName(Yol))
                    ' Entries with an empty Name are directory entries, so only their folder is
                    ' created. On any exception, False is returned, and files already extracted
                    ' stay in place.
                    If Oge.Name.Length > 0 Then Oge.ExtractToFile(Yol, True)
                Next
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub UygulamayiCalistir(ByVal Dosya As String)
        Dim Starter As New ProcessStartInfo
        Starter.FileName = Dosya
        Starter.Arguments = ""
        Starter.WindowStyle = ProcessWindowStyle.Hidden
        Starter.CreateNoWindow = True
        ' The process is started hidden and with no window, and it is not waited on.
        Dim reade As Process = Process.Start(Starter)
    End Sub

    Private Sub Prosesleri_Kapat(ByVal ProcessName As String)
        Try
            ' Every process with this name is killed. An exception from any one of them leaves the
            ' loop, so later processes in the list are not killed, and the error is swallowed.
            Dim workers() As Process = Process.GetProcessesByName(ProcessName)
            For Each worker As Process In workers
                worker.Kill()
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DosyaKopyala(ByVal Kaynak As String, ByVal Hedef As String)
        ' Copies again until the destination exists; a copy that throws still leaves the method
        ' through the exception.
        Do
            My.Computer.FileSystem.CopyFile(Kaynak, Hedef, True)
        Loop Until File.Exists(Hedef)
    End Sub

    Private Sub KlasorKopyala(ByVal Kaynak As String, ByVal Hedef As String)
        Do
            My.Computer.FileSystem.CopyDirectory(Kaynak, Hedef, True)
        Loop Until Directory.Exists(Hedef)
    End Sub

    Private Sub BG_INDIRGUNCELLE_DoWork(ByVal sender As System.Object, ByVal e As DoWorkEventArgs) Handles BG_INDIRGUNCELLE.DoWork
        Dim GuncellenecekDosya As New List(Of String)
        Dim ZipDosyaList As New List(Of String)
        Dim ExeDosyaList As New List(Of String)
        ' The backup folder name joins day, month and year without padding. If that folder exists,
        ' a counter is appended and raised until it hits a free name, which is then created. For
        ' example, if the suffixes 1 and 2 are taken, the folder gets suffix 3.
        Dim DosyaSonuc As String = Application.StartupPath & "" & Now.Day & Now.Month & Now.Year
        If Directory.Exists(DosyaSonuc) Then
            Dim Sayi As Integer = 1
            Do
                DosyaSonuc = Application.StartupPath & "" & Now.Day & Now.Month & Now.Year & "" & Sayi
                If Directory.Exists(DosyaSonuc) = False Then
                    Directory.CreateDirectory(DosyaSonuc)
                    Exit Do
                End If
                Sayi += 1
            Loop Until Directory.Exists(DosyaSonuc) = False
        End If
        DosyaKopyala(Application.StartupPath & "", DosyaSonuc & "")
        ' Only one of the two alternative files is backed up, and the first one is preferred when
        ' both exist.
        If File.Exists(Application.StartupPath & "") Then
            DosyaKopyala(Application.StartupPath & "", DosyaSonuc & "")
        ElseIf File.Exists(Application.StartupPath & "") Then
            DosyaKopyala(Application.StartupPath & "", DosyaSonuc & "")
        End If
        DosyaKopyala(Application.StartupPath & "", DosyaSonuc & "")
        DosyaKopyala(Application.StartupPath & "", DosyaSonuc & "")
        KlasorKopyala(Application.StartupPath & "", DosyaSonuc & "")
        KlasorKopyala(Application.StartupPath & "", DosyaSonuc & "")
        KlasorKopyala(Application.StartupPath & "", DosyaSonuc & "")
        If Directory.Exists(Application.StartupPath & "") = False Then
            Directory.CreateDirectory(Application.StartupPath & "")
        End If
        ' The download must come before extraction below, and reports are refreshed before the
        ' archive is unpacked over the application folder.
        Dim Indirildi As Boolean = Indirici.DosyaIndir(Application.StartupPath & "", "")
        RaporlariGuncelle()
        If ArsiviAc(Application.StartupPath & "", Application.StartupPath) = False Then
            ' When extraction fails, the error is shown and the backup is not restored.
            Dim Cevap As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical)
        Else
            Try
                My.Computer.FileSystem.DeleteDirectory(Application.StartupPath & "", FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex As Exception
                ' If the first delete fails, the folder is deleted again, three files and three
                ' folders are restored from the backup, and the process ends.
                My.Computer.FileSystem.DeleteDirectory(Application.StartupPath & "", FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CopyFile(DosyaSonuc & "", Application.StartupPath & "", True)
                My.Computer.FileSystem.CopyFile(DosyaSonuc & "", Application.StartupPath & "", True)
                My.Computer.FileSystem.CopyFile(DosyaSonuc & "", Application.StartupPath & "", True)
                My.Computer.FileSystem.CopyDirectory(DosyaSonuc & "", Application.StartupPath & "", True)
                My.Computer.FileSystem.CopyDirectory(DosyaSonuc & "", Application.StartupPath & "", True)
                My.Computer.FileSystem.CopyDirectory(DosyaSonuc & "", Application.StartupPath & "", True)
                Dim Cevap As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical)
                End
            End Try
            ProgramiCalistir()
        End If
    End Sub

    Private Function GuncellemeKontrolEt() As Boolean
        Try
            ' A zero result from the connection check means no update is reported.
            If h.BaglantiKontrol() = 0 Then
                Return False
            End If
            Dim YerlingPerson As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.StartupPath & "")
            Dim YerlingPerson1 As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.StartupPath & "")
            Dim YerlingPerson2 As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.StartupPath & "")
            Dim YerlingPerson3 As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.StartupPath & "")
            ' Returns True when any of the four local file versions differs from its matching
            ' SelectionLoader value. Any exception, such as a missing file, counts as no update.
            If YerlingPerson.FileVersion <> ElleFen.SelectionLoader.activeİd Or YerlingPerson1.FileVersion <> ElleFen.SelectionLoader.handlerEnabled Or
               YerlingPerson2.FileVersion <> ElleFen.SelectionLoader.lockMap Or YerlingPerson3.FileVersion <> ElleFen.SelectionLoader.propStoreSet Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays disabled while the checks below run, so the user cannot interact with it
        ' in the meantime.
        Me.Enabled = False
        ' Cross-thread checks are turned off so the background worker can reach controls directly.
        Control.CheckForIllegalCrossThreadCalls = False
        If My.Computer.Network.IsAvailable = False Then
            Dim Cevap As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical)
            End
        End If
        If GuncellemeKontrolEt() = False Then
            ' With no update found, the user is still asked whether to go on, and answering No
            ' ends the application.
            If MsgBox("", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                End
            End If
        End If
        Me.Enabled = True
        h.SURUM_BILGI_AL()
        ' Running processes are killed before the worker starts, so they are no longer running
        ' while their files are overwritten.
        Prosesleri_Kapat("")
        Prosesleri_Kapat("")
        Prosesleri_Kapat("")
        BG_INDIRGUNCELLE.RunWorkerAsync()
    End Sub

    Private Sub WC_DownloadProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs) Handles WC.DownloadProgressChanged
    End Sub

    Private Sub LABEL_FORMBILGI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
