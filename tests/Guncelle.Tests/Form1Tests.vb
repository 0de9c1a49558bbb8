Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Reflection

''' <summary>
''' The updater's steps, run through Form1's own code. Its paths and the server's address are hidden
''' (empty in this copy), so each step is driven with paths a test makes.
''' </summary>
Public Class Form1Tests

    Private Shared Function Run(ByVal name As String, ParamArray args() As Object) As Object
        Dim f As New Guncelle.Form1
        Try
            Return GetType(Guncelle.Form1).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
        Finally
            f.Dispose()
        End Try
    End Function

    Private Shared Function TempDir() As String
        Dim d As String = Path.Combine(Path.GetTempPath(), "guncelle-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    <Fact>
    Public Sub WithoutTheVendorServerNoUpdateIsReported()
        Assert.False(CBool(Run("GuncellemeKontrolEt")))
    End Sub

    <Fact>
    Public Sub ClosingTheProgramEndsItsProcesses()
        Dim p As Process = Process.Start("sleep", "60")
        Run("Prosesleri_Kapat", "sleep")
        Assert.True(p.WaitForExit(5000))
    End Sub

    <Fact>
    Public Sub TheBackupCopiesAFolderWithItsFiles()
        Dim source As String = TempDir(), target As String = Path.Combine(TempDir(), "yedek")
        Directory.CreateDirectory(Path.Combine(source, "RAPOR"))
        File.WriteAllText(Path.Combine(source, "RAPOR", "a.frx"), "x")
        Run("KlasorKopyala", source, target)
        Assert.Equal("x", File.ReadAllText(Path.Combine(target, "RAPOR", "a.frx")))
    End Sub

    <Fact>
    Public Sub DownloadsStayInsideTheProgramFolder()
        Dim root As String = Windows.Forms.Application.StartupPath
        Assert.True(CBool(Run("UygulamaKlasorundeMi", Path.Combine(root, "RAPOR", "a.frx"))))
        Assert.False(CBool(Run("UygulamaKlasorundeMi", Path.Combine(root, "..", "a.frx"))))
        Assert.False(CBool(Run("UygulamaKlasorundeMi", root & "x" & Path.DirectorySeparatorChar & "a.frx")))
    End Sub

    <Fact>
    Public Sub AFileIsDownloadedFromTheServer()
        Dim port As Integer = New Random().Next(20000, 40000)
        Using server As New HttpListener
            server.Prefixes.Add("http://127.0.0.1:" & port & "/")
            server.Start()
            Dim serve = Threading.Tasks.Task.Run(Sub()
                                                     Dim c As HttpListenerContext = server.GetContext()
                                                     Dim body() As Byte = Text.Encoding.UTF8.GetBytes("update")
                                                     c.Response.OutputStream.Write(body, 0, body.Length)
                                                     c.Response.Close()
                                                 End Sub)
            Dim local As String = Path.Combine(TempDir(), "guncelle.zip")
            Assert.True(Guncelle.Indirici.DosyaIndir(local, "http://127.0.0.1:" & port & "/guncelle.zip"))
            serve.Wait(5000)
            Assert.Equal("update", File.ReadAllText(local))
        End Using
        Assert.False(Guncelle.Indirici.DosyaIndir(Path.Combine(TempDir(), "x"), "http://127.0.0.1:1/none"))
    End Sub

    <Fact>
    Public Sub TheUpdateIsUnpackedOverTheProgramsFiles()
        Dim work As String = TempDir(), target As String = TempDir()
        Dim content As String = Path.Combine(work, "content")
        Directory.CreateDirectory(Path.Combine(content, "RAPOR"))
        File.WriteAllText(Path.Combine(content, "program.exe"), "new")
        File.WriteAllText(Path.Combine(content, "RAPOR", "a.frx"), "new report")
        Dim zip As String = Path.Combine(work, "guncelle.zip")
        ZipFile.CreateFromDirectory(content, zip)
        File.WriteAllText(Path.Combine(target, "program.exe"), "old")
        Assert.True(CBool(Run("ArsiviAc", zip, target)))
        Assert.Equal("new", File.ReadAllText(Path.Combine(target, "program.exe")))
        Assert.Equal("new report", File.ReadAllText(Path.Combine(target, "RAPOR", "a.frx")))
        Assert.False(CBool(Run("ArsiviAc", Path.Combine(work, "missing.zip"), target)))
    End Sub

End Class
