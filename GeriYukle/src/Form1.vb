' Restores a Firebird database from a gzip-compressed backup file through a small form. The user
' picks the backup with OpenFileDialog1 and a target folder with FolderBrowserDialog1; these
' handlers fill the shared fields backupFile and targetFolder, which the load button reads.
' Loading decompresses the backup into the target folder, builds a connection string for one of
' two databases chosen by the Option_Data/Option_Firma radio buttons, then runs FbRestore on the
' decompressed file. Switching either option resets both fields, so a file and a folder must be
' picked again after the change and before loading.
Imports FirebirdSql.Data.FirebirdClient
Imports FirebirdSql.Data.Services

Imports System.IO
Imports System.IO.Compression

Public Class Form1
    ''' <summary>
    ''' Shared between the dialog handlers that set these fields and Button_Yukle_Click, which reads
    ''' them.
    ''' </summary>
    Dim backupFile As String = LineCollection.nextVersion
    Dim targetFolder As String = LineCollection.nextVersion
    Dim queryText As String = LineCollection.nextVersion

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dr As DialogResult = Me.OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' The dialog filter setting depends on which option is checked here, once at load; the
    ''' CheckedChanged handlers do not reapply it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FolderBrowserDialog1.RootFolder = CType(ActivityTree.SplitMenu(36), Environment.SpecialFolder)
        SolutionEditor.SplitMenu(Me.OpenFileDialog1, DeviceStream.SplitMenu() & ProjectOptions.SplitMenu(40))
        If Me.Option_Data.Checked = True Then
            DialogManager.SplitMenu(Me.OpenFileDialog1, ProjectOptions.SplitMenu(55))
        ElseIf Me.Option_Firma.Checked = True Then
            DialogManager.SplitMenu(Me.OpenFileDialog1, ProjectOptions.SplitMenu(122))
        End If
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        End
    End Sub

    ''' <summary>
    ''' Runs only when the user confirms a file, so backupFile and the enabled state of the load
    ''' button change only on a real selection.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Me.Text1.Text = Me.OpenFileDialog1.FileName
        backupFile = Me.Text1.Text
        Me.Button_Yukle.Enabled = ActivityTree.SplitMenu(40) <> 0
    End Sub

    ''' <summary>
    ''' Each guard below returns before any file is touched: no backup file, no target folder, a
    ''' declined confirmation, or a failed check on the backup path.
    ''' </summary>
    Private Sub Button_Yukle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Yukle.Click
        ' Comparing a String to Nothing with = also treats an empty string as Nothing, so an empty
        ' path stops here too.
        If backupFile = Nothing Then
        Else
            If targetFolder = Nothing Then
                Exit Sub
            End If
            If MsgBox(ProjectOptions.SplitMenu(207), CType(ActivityTree.SplitMenu(60), MsgBoxStyle), PathTree.nextVersion) = ActivityTree.SplitMenu(64) Then
                Exit Sub
            End If
            If WindowOptions.SplitMenu(backupFile) = (ActivityTree.SplitMenu(68) <> 0) Then
                Dim result As MsgBoxResult = MsgBox(ProjectOptions.SplitMenu(373), CType(ActivityTree.SplitMenu(72), MsgBoxStyle), PathTree.nextVersion)
            Else
                Dim fireBirdConnectionString As New FbConnectionStringBuilder
                Dim restore As New FbRestore(LineCollection.nextVersion)
                Try
                    ' The decompressed copy goes to a fixed name inside targetFolder; the restore
                    ' reads that same path, and the helper call after the restore receives it too.
                    Decompress(backupFile, targetFolder & ProjectOptions.SplitMenu(430))
                    If Me.Option_Data.Checked = True Then
                        fireBirdConnectionString.ConnectionString = ProjectOptions.SplitMenu(447) & targetFolder & ProjectOptions.SplitMenu(528)
                    ElseIf Me.Option_Firma.Checked = True Then
                        fireBirdConnectionString.ConnectionString = ProjectOptions.SplitMenu(447) & targetFolder & ProjectOptions.SplitMenu(868)
                    End If
                    restore.ConnectionString = fireBirdConnectionString.ToString()
                    restore.BackupFiles.Add(New FbBackupFile(targetFolder & ProjectOptions.SplitMenu(430), ActivityTree.SplitMenu(76)))
                    restore.Verbose = ActivityTree.SplitMenu(80) <> 0
                    ' These helper calls configure the restore object before Execute; their order
                    ' relative to setting Options is kept as written.
                    SelectionType.SplitMenu(restore, ActivityTree.SplitMenu(84))
                    PaneSet.SplitMenu(restore, ActivityTree.SplitMenu(88))
                    restore.Options = CType(ActivityTree.SplitMenu(92), FbRestoreFlags)
                    MenuScope.SplitMenu()
                    restore.Execute()
                    ' Reached only if decompression and restore both succeed; any exception jumps
                    ' to the catch and skips this call.
                    RegistryHelper.SplitMenu(targetFolder & ProjectOptions.SplitMenu(430))
                    Dim result As MsgBoxResult = MsgBox(ProjectOptions.SplitMenu(1210), CType(ActivityTree.SplitMenu(96), MsgBoxStyle), PathTree.nextVersion)
                    End
                Catch ex As Exception
                    ' One message covers every failure, whether in decompression, connection setup
                    ' or the restore itself.
                    Dim result As MsgBoxResult = MsgBox(ProjectOptions.SplitMenu(1257), CType(ActivityTree.SplitMenu(100), MsgBoxStyle), PathTree.nextVersion)
                End Try
            End If
        End If
    End Sub

    Private Sub FolderBrowserDialog1_HelpRequest(ByVal sender As Object, ByVal e As EventArgs) Handles FolderBrowserDialog1.HelpRequest
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Presets the dialog's starting path; the selected path is copied to targetFolder after
        ' the dialog closes, without checking dr.
        Me.FolderBrowserDialog1.SelectedPath = DeviceStream.SplitMenu() & ProjectOptions.SplitMenu(1334)
        Dim dr As DialogResult = Me.FolderBrowserDialog1.ShowDialog()
        targetFolder = Me.FolderBrowserDialog1.SelectedPath
        Me.Label2.Text = targetFolder
    End Sub

    ''' <summary>
    ''' Reads the whole decompressed stream into memory before writing it out, so memory use grows
    ''' with the size of the unpacked backup.
    ''' </summary>
    Private Sub Decompress(ByVal sourceFile As String, ByVal targetFile As String)

        Dim buffer() As Byte = Nothing

        Dim compressedFileName As String = LineCollection.nextVersion

        Using infile As FileStream = New FileStream(sourceFile, CType(ActivityTree.SplitMenu(104), FileMode), CType(ActivityTree.SplitMenu(108), FileAccess), CType(ActivityTree.SplitMenu(112), FileShare))

            Using outfile As GZipStream = New GZipStream(infile, CType(ActivityTree.SplitMenu(116), CompressionMode))

                Dim tmp As Integer = ActivityTree.SplitMenu(120)

                While True
                    ' Grows the buffer before each read while keeping the bytes already read, so
                    ' the next read can append at offset tmp.
                    ReDim Preserve buffer(tmp + ActivityTree.SplitMenu(124) - ActivityTree.SplitMenu(128))

                    Dim readLastByte As Integer = outfile.Read(buffer, tmp, ActivityTree.SplitMenu(136))
                    ' tmp holds the running total of decompressed bytes and is the write offset
                    ' for the next read.
                    tmp += readLastByte

                    ' A short read ends the loop, and the buffer is trimmed to the total bytes
                    ' read so the write below copies no unused tail.
                    If readLastByte < ActivityTree.SplitMenu(140) Then
                        ReDim Preserve buffer(tmp - ActivityTree.SplitMenu(144))
                        Exit While
                    End If
                End While

                outfile.Close()
            End Using
            infile.Close()
        End Using

        Using outfile As FileStream = New FileStream(targetFile, CType(ActivityTree.SplitMenu(152), FileMode), CType(ActivityTree.SplitMenu(156), FileAccess), CType(ActivityTree.SplitMenu(160), FileShare))
            ' Writes the entire trimmed buffer in one call, so the output file's length matches
            ' the decompressed data.
            outfile.Write(buffer, ActivityTree.SplitMenu(164), buffer.Length)

            outfile.Close()
        End Using

    End Sub

    Private Sub Option_Data_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Option_Data.CheckedChanged

        ' Clears both selections and their on-screen copies to the same initial value the fields
        ' get at declaration.
        backupFile = LineCollection.nextVersion
        targetFolder = LineCollection.nextVersion

        Me.Text1.Text = LineCollection.nextVersion

        Me.Label2.Text = LineCollection.nextVersion

    End Sub

    Private Sub Option_Firma_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Option_Firma.CheckedChanged

        ' Same reset as for Option_Data, so switching in either direction discards earlier
        ' selections.
        backupFile = LineCollection.nextVersion
        targetFolder = LineCollection.nextVersion

        Me.Text1.Text = LineCollection.nextVersion

        Me.Label2.Text = LineCollection.nextVersion

    End Sub

End Class
