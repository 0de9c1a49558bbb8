Imports System.ComponentModel
Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' The jobs of Form1, run through the handlers that its controls are joined to.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Makes a small gzip file and hands it to the form as the open dialog's choice.
    ''' </summary>
    Private Shared Function ChooseBackupFile(ByVal form As GeriYukle.Form1) As String
        Dim path As String = System.IO.Path.GetTempFileName()
        Using gzip As New GZipStream(File.Create(path), CompressionMode.Compress)
            gzip.Write(New Byte() {1, 2, 3}, 0, 3)
        End Using
        form.OpenFileDialog1.FileName = path
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.OpenFileDialog1, New Object() {New CancelEventArgs()})
        Return path
    End Function

    Private Shared Function ChooseFolder(ByVal form As GeriYukle.Form1) As Integer
        Return DialogsShown(Sub() Handle(form, "Button2_Click"))
    End Function

    <Fact>
    Public Sub ChoosingAFileShowsItsPath()
        Using form As New GeriYukle.Form1()
            Dim path As String = ChooseBackupFile(form)
            Assert.Equal(path, form.Text1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAFolderShowsIt()
        Using form As New GeriYukle.Form1()
            Assert.Equal(1, ChooseFolder(form))
            Assert.Equal(form.FolderBrowserDialog1.SelectedPath, form.Label2.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Either option, checked on its own, clears both paths: choosing only one of them again is
    ''' not enough for the restore to start.
    ''' </summary>
    <Fact>
    Public Sub SwitchingTheDatabaseClearsBothPaths()
        For Each firma As Boolean In {False, True}
            For Each fileAgain As Boolean In {False, True}
                Using form As New GeriYukle.Form1()
                    ChooseBackupFile(form)
                    ChooseFolder(form)
                    If firma Then form.Option_Firma.Checked = True Else form.Option_Data.Checked = True
                    Assert.Equal("", form.Text1.Text)
                    Assert.Equal("", form.Label2.Text)
                    If fileAgain Then ChooseBackupFile(form) Else ChooseFolder(form)
                    Assert.Equal(0, DialogsShown(Sub() Handle(form, "Button_Yukle_Click")))
                End Using
            Next
        Next
    End Sub

    ''' <summary>
    ''' With the hidden FileMode at 0 the unpack refuses to open the backup; the handler catches
    ''' that and reports it after the confirmation, and the program goes on.
    ''' </summary>
    <Fact>
    Public Sub RestoreAsksThenReportsTheFailedUnpack()
        Using form As New GeriYukle.Form1()
            ChooseBackupFile(form)
            ChooseFolder(form)
            Assert.Equal(2, DialogsShown(Sub() Handle(form, "Button_Yukle_Click")))
        End Using
    End Sub

    <Fact>
    Public Sub TheSeparatorLineShowsItsSecondColourBelowTheFirst()
        Using form As New GeriYukle.Form1()
            Dim line As GeriYukle.TorvoRio.Separator = form.Separator1
            line.Width = 50
            Using picture As New System.Drawing.Bitmap(line.Width, line.Height)
                line.DrawToBitmap(picture, New System.Drawing.Rectangle(0, 0, line.Width, line.Height))
                Assert.Equal(line.Color2.ToArgb(), picture.GetPixel(10, line.Height - 1).ToArgb())
            End Using
        End Using
    End Sub

End Class
