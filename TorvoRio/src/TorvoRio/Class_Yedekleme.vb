' Creates compressed backups of a Firebird database on a BackgroundWorker. YEDEKLE builds a name
' into the nextVersion field, may reassign the shared SelectionLoader.cancelCache folder, and then
' passes this object to GroupLoader.SplitMenu. The DoWork handler makes two FbBackup runs to two
' different targets, and after each successful run it gzips the produced file through Backup.
' Restore does the reverse, reading a gzip file and writing the result out whole. YEDEKLE must run
' before the worker, because DoWork builds its backup and zip paths from the nextVersion field and
' from cancelCache.
Imports System.ComponentModel, FirebirdSql.Data.Services, FirebirdSql.Data.FirebirdClient, System.IO, System.IO.Compression

Namespace TorvoRio
Public Class Class_Yedekleme
    ''' <summary>
    ''' Holds only its initial value until YEDEKLE replaces it; DoWork combines it with cancelCache
    ''' to form the backup and zip paths.
    ''' </summary>
    Dim nextVersion As String = ElleFen.ProjectTypePartitionSettings.nextVersion
    Public WithEvents BG_YEDEKLE As New BackgroundWorker
    ''' <summary>
    ''' Read in RunWorkerCompleted to decide which completion branch runs.
    ''' </summary>
    Public MANUELYEDEKLE As Boolean = ElleFen.IconSet.SplitMenu(63208) <> 0

    Public Sub YEDEKLE()

        ' Fills a string array slot by slot, mixing values taken from BitmapEditor.SplitMenu()
        ' with separator strings, then passes the array to DatabaseList.SplitMenu to form the new
        ' nextVersion.
        Dim parts As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(62936))
        parts(ElleFen.IconSet.SplitMenu(62940)) = ElleFen.DirectoryLoader.SplitMenu(ElleFen.BitmapEditor.SplitMenu())
        parts(ElleFen.IconSet.SplitMenu(62944)) = ElleFen.NodeService.SplitMenu(194799)
        parts(ElleFen.IconSet.SplitMenu(62948)) = ElleFen.FunctionInvoker.SplitMenu(ElleFen.DeviceScope.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))
        parts(ElleFen.IconSet.SplitMenu(62952)) = ElleFen.NodeService.SplitMenu(143938)
        parts(ElleFen.IconSet.SplitMenu(62956)) = ElleFen.FunctionInvoker.SplitMenu(ElleFen.PartitionSite.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))
        parts(ElleFen.IconSet.SplitMenu(62960)) = ElleFen.NodeService.SplitMenu(143938)
        parts(ElleFen.IconSet.SplitMenu(62964)) = ElleFen.FunctionInvoker.SplitMenu(ElleFen.BitmapTable.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))
        parts(ElleFen.IconSet.SplitMenu(62968)) = ElleFen.NodeService.SplitMenu(202183)
        nextVersion = ElleFen.DatabaseList.SplitMenu(parts)

        ' Or does not short-circuit, so both the DomainStack check and the SymbolInvoker check on
        ' cancelCache always run.
        If ElleFen.DomainStack.SplitMenu(ElleFen.SelectionLoader.cancelCache, Nothing, ElleFen.IconSet.SplitMenu(62972) <> 0) = ElleFen.IconSet.SplitMenu(62976) Or If(ElleFen.SymbolInvoker.SplitMenu(ElleFen.SelectionLoader.cancelCache), 1, 0) = ElleFen.IconSet.SplitMenu(62980) Then
            ' The same StubList path is rebuilt three times here; the third result becomes
            ' cancelCache, so later path building in DoWork uses the new folder.
            If If(ElleFen.SymbolInvoker.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(202192), ElleFen.SelectionLoader.dmw)), 1, 0) = ElleFen.IconSet.SplitMenu(62984) Then
                ElleFen.DomainStream.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(202192), ElleFen.SelectionLoader.dmw))
                ElleFen.ResourceToken.SplitMenu()
                ElleFen.SelectionLoader.cancelCache = ElleFen.StubList.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(202192), ElleFen.SelectionLoader.dmw)
            End If
        End If

        ' Appends a NodeService string to cancelCache only when the DomainStack comparison reports
        ' it is not already there, so calling YEDEKLE repeatedly does not append it twice.
        If ElleFen.DomainStack.SplitMenu(ElleFen.BookmarkInfo.SplitMenu(ElleFen.SelectionLoader.cancelCache, ElleFen.IconSet.SplitMenu(62988)), ElleFen.NodeService.SplitMenu(48652), ElleFen.IconSet.SplitMenu(62992) <> 0) <> ElleFen.IconSet.SplitMenu(62996) Then
            ElleFen.SelectionLoader.cancelCache = ElleFen.PageInvoker.SplitMenu(ElleFen.SelectionLoader.cancelCache, ElleFen.NodeService.SplitMenu(48652))
        End If

        ' Runs last, after nextVersion and cancelCache are settled, so anything it starts sees the
        ' final values.
        ElleFen.GroupLoader.SplitMenu(ElleFen.ResourceOptions.SplitMenu(Me))

    End Sub

    ''' <summary>
    ''' Reads all of bckloc into memory, then writes those bytes through a GZipStream into bckfile.
    ''' If InTaskAldAllExit is set, it repeats a call on bckloc until that path's flag changes.
    ''' </summary>
    Private Sub Backup(ByVal bckloc As String, ByVal bckfile As String, Optional ByVal InTaskAldAllExit As Boolean = False)
        Dim inBts As System.IO.FileStream
        Dim inZp As System.IO.Compression.GZipStream
        Dim inRb As Byte()
        Dim readResult As Integer
        Dim contentLngth As Long

        ' If opening the stream throws, the Try below is never entered, so the Finally never sees
        ' an unassigned stream.
        inBts = ElleFen.DockingPaneLayout.SplitMenu(bckloc, CType(ElleFen.IconSet.SplitMenu(63000), FileMode), CType(ElleFen.IconSet.SplitMenu(63004), FileAccess), CType(ElleFen.IconSet.SplitMenu(63008), FileShare))
        Try
            contentLngth = ElleFen.DirectoryLayout.SplitMenu(inBts)
            ' CInt requires contentLngth to fit in an Integer, so a source file beyond that range
            ' raises OverflowException before any buffer is allocated.
            inRb = ElleFen.AssistantTypePartitionSettings.SplitMenu(CInt(contentLngth - ElleFen.IconSet.SplitMenu(63012)) + ElleFen.IconSet.SplitMenu(63016))
            ' The byte count passed is the full stream length, so the whole file is requested in a
            ' single read.
            readResult = ElleFen.FileEventArgs.SplitMenu(inBts, inRb, ElleFen.IconSet.SplitMenu(63020), CInt(contentLngth))
            ElleFen.MenuItemEditor.SplitMenu(inBts)
        Finally
            If (inBts IsNot Nothing) Then
                ElleFen.MenuProvider.SplitMenu(inBts)
            End If
        End Try

        ' The second stream is opened only after the first one's Finally has run, so the source
        ' and target are never open together.
        inBts = ElleFen.DockingPaneLayout.SplitMenu(bckfile, CType(ElleFen.IconSet.SplitMenu(63024), FileMode), CType(ElleFen.IconSet.SplitMenu(63028), FileAccess), CType(ElleFen.IconSet.SplitMenu(63032), FileShare))
        Try
            ' The inner Try finishes inZp before the outer calls on inBts, which keeps the
            ' compressor's lifetime inside that of the file stream it writes into.
            inZp = ElleFen.OutlineSet.SplitMenu(inBts, CType(ElleFen.IconSet.SplitMenu(63036), CompressionMode))
            Try
                ' Writes contentLngth bytes taken from inRb, which matches the amount the read
                ' above asked for.
                ElleFen.PageToken.SplitMenu(inZp, inRb, ElleFen.IconSet.SplitMenu(63040), CInt(contentLngth))
                ElleFen.MenuItemEditor.SplitMenu(inZp)
            Finally
                If (inZp IsNot Nothing) Then
                    ElleFen.MenuProvider.SplitMenu(inZp)
                End If
            End Try
            ElleFen.MenuItemEditor.SplitMenu(inBts)
        Finally
            If (inBts IsNot Nothing) Then
                ElleFen.MenuProvider.SplitMenu(inBts)
            End If
        End Try

        If InTaskAldAllExit Then
            Dim stillExists As Boolean
            ' Loop Until runs the body at least once, so the call on bckloc always happens before
            ' the first check of stillExists.
            Do
                ElleFen.MenuLoader.SplitMenu(bckloc)
                stillExists = ElleFen.EditorOptions.SplitMenu(bckloc)
            Loop Until If(stillExists, 1, 0) = ElleFen.IconSet.SplitMenu(63044)
        End If
    End Sub

    ''' <summary>
    ''' Decompresses bckfile into memory of unknown final size, growing the buffer as it goes, then
    ''' writes the collected bytes to bckloc.
    ''' </summary>
    Private Sub Restore(ByVal bckfile As String, ByVal bckloc As String)
        Dim inBts As System.IO.FileStream
        Dim inZp As System.IO.Compression.GZipStream
        Dim inRb As Byte() = Nothing
        Dim readResult As Integer
        Dim actualLength As Integer

        inBts = ElleFen.DockingPaneLayout.SplitMenu(bckfile, CType(ElleFen.IconSet.SplitMenu(63048), FileMode), CType(ElleFen.IconSet.SplitMenu(63052), FileAccess), CType(ElleFen.IconSet.SplitMenu(63056), FileShare))
        Try
            inZp = ElleFen.OutlineSet.SplitMenu(inBts, CType(ElleFen.IconSet.SplitMenu(63060), CompressionMode))
            Try
                ' actualLength is both the write offset into inRb and the running total of
                ' decompressed bytes.
                actualLength = ElleFen.IconSet.SplitMenu(63064)
                Do
                    ' Each pass gets a buffer sized from actualLength plus fixed offsets, so the
                    ' next read lands right after the bytes already held.
                    inRb = ElleFen.TemplateHelperPartitionSettings.SplitMenu(ElleFen.DriveScope.SplitMenu(inRb, ElleFen.AssistantTypePartitionSettings.SplitMenu(actualLength + ElleFen.IconSet.SplitMenu(63068) - ElleFen.IconSet.SplitMenu(63072) + ElleFen.IconSet.SplitMenu(63076))))
                    ' Reads at offset actualLength; readResult is how many bytes this pass
                    ' produced.
                    readResult = ElleFen.PathFactory.SplitMenu(inZp, inRb, actualLength, ElleFen.IconSet.SplitMenu(63080))
                    actualLength = actualLength + readResult
                    ' A short read marks the end of the stream. For example, if a pass reads 1000
                    ' bytes and that is below the threshold, actualLength rises by 1000 and the
                    ' buffer is resized from the new total before leaving the loop.
                    If readResult < ElleFen.IconSet.SplitMenu(63084) Then
                        inRb = ElleFen.TemplateHelperPartitionSettings.SplitMenu(ElleFen.DriveScope.SplitMenu(inRb, ElleFen.AssistantTypePartitionSettings.SplitMenu(actualLength - ElleFen.IconSet.SplitMenu(63088) + ElleFen.IconSet.SplitMenu(63092))))
                        Exit Do
                    End If
                Loop
                ElleFen.MenuItemEditor.SplitMenu(inZp)
            Finally
                If (inZp IsNot Nothing) Then
                    ElleFen.MenuProvider.SplitMenu(inZp)
                End If
            End Try
            ElleFen.MenuItemEditor.SplitMenu(inBts)
        Finally
            If (inBts IsNot Nothing) Then
                ElleFen.MenuProvider.SplitMenu(inBts)
            End If
        End Try

        ' The write length comes from the final buffer itself, so the trimming done at loop exit
        ' decides how many bytes reach bckloc.
        inBts = ElleFen.DockingPaneLayout.SplitMenu(bckloc, CType(ElleFen.IconSet.SplitMenu(63096), FileMode), CType(ElleFen.IconSet.SplitMenu(63100), FileAccess), CType(ElleFen.IconSet.SplitMenu(63104), FileShare))
        Try
            ElleFen.PathStream.SplitMenu(inBts, inRb, ElleFen.IconSet.SplitMenu(63108), CInt(ElleFen.FunctionFactoryPartitionSettings.SplitMenu(inRb)))
            ElleFen.MenuItemEditor.SplitMenu(inBts)
        Finally
            If (inBts IsNot Nothing) Then
                ElleFen.MenuProvider.SplitMenu(inBts)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs two backup rounds in order: the first writes into cancelCache using nextVersion, the
    ''' second into a folder built from QueueContext and dmw. Each round is gzipped only when its
    ''' status check passes. Any exception drops straight to the Catch, so a failure in round one
    ''' skips round two and the log entry.
    ''' </summary>
    Private Sub BG_YEDEKLE_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BG_YEDEKLE.DoWork
        Try
            ElleFen.AddinSite.SplitMenu(ElleFen.BuilderSettings.bzj)
            ElleFen.AddinSite.SplitMenu(ElleFen.BuilderSettings.queryList)

            Dim crtDb As FbConnectionStringBuilder
            Dim crtRs As FbRestore

            ' Each round gets a new connection builder and FbRestore object; neither object is
            ' reused from the previous round.
            crtDb = ElleFen.BitmapManager.SplitMenu()

            crtRs = ElleFen.ProjectConverter.SplitMenu(ElleFen.ProjectTypePartitionSettings.nextVersion)

            ' Round one takes its connection settings from SelectionLoader.userDataToken, while
            ' round two builds them from QueueContext strings.
            ElleFen.BookmarkEditor.SplitMenu(crtDb, ElleFen.SelectionLoader.userDataToken)

            ElleFen.Config.SplitMenu(crtRs, ElleFen.ContextStream.SplitMenu(crtDb))
            ElleFen.DriveQueue.SplitMenu(crtRs, ElleFen.IconSet.SplitMenu(63112) <> 0)
            ElleFen.WindowStack.SplitMenu(crtRs, ElleFen.IconSet.SplitMenu(63116))
            ElleFen.ViewScope.SplitMenu(crtRs, ElleFen.IconSet.SplitMenu(63120))
            ElleFen.MenuCollection.SplitMenu(crtRs, CType(ElleFen.IconSet.SplitMenu(63124), FbRestoreFlags))
            ElleFen.BuilderFactory.SplitMenu()

            Dim crtBckFl As FbBackupFile
            Dim bbck As FbBackup

            ' The FbBackup is built from ProjectTypePartitionSettings.nextVersion, not from this
            ' class's nextVersion field, which only shapes the file paths.
            bbck = ElleFen.NetworkEditor.SplitMenu(ElleFen.ProjectTypePartitionSettings.nextVersion)

            ' The backup file path is cancelCache combined with nextVersion. The size argument is
            ' derived from windowCount joined with a string and must fit in an Integer because of
            ' CInt.
            crtBckFl = ElleFen.FileProvider.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.SelectionLoader.cancelCache, nextVersion), CInt(ElleFen.DeploymentEditor.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.SelectionLoader.windowCount, ElleFen.NodeService.SplitMenu(202207)))))

            ElleFen.ClientEditor.SplitMenu(ElleFen.SelectionDesigner.SplitMenu(bbck), crtBckFl)

            ElleFen.PackageDesigner.SplitMenu(bbck, ElleFen.IconSet.SplitMenu(63128) <> 0)

            ElleFen.Config.SplitMenu(bbck, ElleFen.SelectionLoader.userDataToken)

            ' Starts the backup; the OutlineResolver check below reads its outcome from the same
            ' bbck object.
            ElleFen.BookmarkSettings.SplitMenu(bbck)

            ' Compression runs only when the status matches the looked-up value. Otherwise the
            ' uncompressed backup file is left as it is and no zip is made.
            If CInt(ElleFen.OutlineResolver.SplitMenu(bbck)) = ElleFen.IconSet.SplitMenu(63132) Then
                ElleFen.AddinSite.SplitMenu(ElleFen.BuilderSettings.bzj)
                ' The FileInfo paths must match the ones given to FbBackupFile above, so Backup
                ' reads exactly the file just produced.
                Dim bckInfo As FileInfo = ElleFen.PluginOptions.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.SelectionLoader.cancelCache, nextVersion))
                Dim zipInfo As FileInfo = ElleFen.PluginOptions.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.SelectionLoader.cancelCache, nextVersion, ElleFen.NodeService.SplitMenu(202224)))
                Backup(ElleFen.PcitureEventArgs.SplitMenu(bckInfo), ElleFen.PcitureEventArgs.SplitMenu(zipInfo), ElleFen.IconSet.SplitMenu(63136) <> 0)
            End If

            crtDb = ElleFen.BitmapManager.SplitMenu()

            crtRs = ElleFen.ProjectConverter.SplitMenu(ElleFen.ProjectTypePartitionSettings.nextVersion)

            ElleFen.BookmarkEditor.SplitMenu(crtDb, ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(202233), ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(202314)))

            ElleFen.Config.SplitMenu(crtRs, ElleFen.ContextStream.SplitMenu(crtDb))
            ElleFen.MenuCollection.SplitMenu(crtRs, CType(ElleFen.IconSet.SplitMenu(63140), FbRestoreFlags))
            ElleFen.BuilderFactory.SplitMenu()

            Dim nbkloc As String

            Dim nbckfile As String
            ' nbkloc is built from the same QueueContext, dmw and separator pieces that YEDEKLE
            ' uses for its folder check, with the extra segment from NodeService.
            nbkloc = ElleFen.IconLayout.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(202192), ElleFen.SelectionLoader.dmw, ElleFen.NodeService.SplitMenu(48652))
            nbckfile = ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(202666))

            bbck = ElleFen.NetworkEditor.SplitMenu(ElleFen.ProjectTypePartitionSettings.nextVersion)

            ' Round two's file path is nbkloc plus a fixed name, and its size comes from nbckfile,
            ' unlike round one, which uses windowCount.
            crtBckFl = ElleFen.FileProvider.SplitMenu(ElleFen.PageInvoker.SplitMenu(nbkloc, ElleFen.NodeService.SplitMenu(202697)), CInt(ElleFen.DeploymentEditor.SplitMenu(nbckfile)))

            ElleFen.ClientEditor.SplitMenu(ElleFen.SelectionDesigner.SplitMenu(bbck), crtBckFl)

            ElleFen.PackageDesigner.SplitMenu(bbck, ElleFen.IconSet.SplitMenu(63144) <> 0)

            ElleFen.Config.SplitMenu(bbck, ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(202233), ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(202314)))

            ElleFen.BookmarkSettings.SplitMenu(bbck)

            ' Same status gate as round one, but it calls AddinSite with queryList instead of bzj
            ' before compressing.
            If CInt(ElleFen.OutlineResolver.SplitMenu(bbck)) = ElleFen.IconSet.SplitMenu(63148) Then
                ElleFen.AddinSite.SplitMenu(ElleFen.BuilderSettings.queryList)
                Dim nbckInfo As FileInfo = ElleFen.PluginOptions.SplitMenu(ElleFen.PageInvoker.SplitMenu(nbkloc, ElleFen.NodeService.SplitMenu(202697)))
                Dim nzipInfo As FileInfo = ElleFen.PluginOptions.SplitMenu(ElleFen.PageInvoker.SplitMenu(nbkloc, ElleFen.NodeService.SplitMenu(202716)))
                Backup(ElleFen.PcitureEventArgs.SplitMenu(nbckInfo), ElleFen.PcitureEventArgs.SplitMenu(nzipInfo), ElleFen.IconSet.SplitMenu(63152) <> 0)
            End If

            ' Builds the log line in the same slot-by-slot way YEDEKLE builds its name, with a
            ' trailing slot taken from SelectionLoader.dmv, then hands it to
            ' BuilderSettings.SplitMenu.
            Dim parts As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(63156))
            parts(ElleFen.IconSet.SplitMenu(63160)) = ElleFen.NodeService.SplitMenu(202743)
            parts(ElleFen.IconSet.SplitMenu(63164)) = ElleFen.DirectoryLoader.SplitMenu(ElleFen.BitmapEditor.SplitMenu())
            parts(ElleFen.IconSet.SplitMenu(63168)) = ElleFen.NodeService.SplitMenu(194799)
            parts(ElleFen.IconSet.SplitMenu(63172)) = ElleFen.FunctionInvoker.SplitMenu(ElleFen.DeviceScope.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))
            parts(ElleFen.IconSet.SplitMenu(63176)) = ElleFen.NodeService.SplitMenu(143938)
            parts(ElleFen.IconSet.SplitMenu(63180)) = ElleFen.FunctionInvoker.SplitMenu(ElleFen.PartitionSite.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))
            parts(ElleFen.IconSet.SplitMenu(63184)) = ElleFen.NodeService.SplitMenu(143938)
            parts(ElleFen.IconSet.SplitMenu(63188)) = ElleFen.FunctionInvoker.SplitMenu(ElleFen.BitmapTable.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))
            parts(ElleFen.IconSet.SplitMenu(63192)) = ElleFen.NodeService.SplitMenu(145051)
            parts(ElleFen.IconSet.SplitMenu(63196)) = ElleFen.DeviceResolver.SplitMenu(ElleFen.SelectionLoader.dmv)
            Dim logText As String = ElleFen.DatabaseList.SplitMenu(parts)
            ElleFen.BuilderSettings.SplitMenu(logText)

        Catch ex As Exception
            Dim response As MsgBoxResult
            ' The message box result is stored but nothing reads it; DriveProvider and VectorTree
            ' are then called whatever the user chooses.
            response = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(202804), CType(ElleFen.IconSet.SplitMenu(63200), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            ElleFen.DriveProvider.SplitMenu()
            ElleFen.VectorTree.SplitMenu()
        End Try
    End Sub

    ''' <summary>
    ''' Runs after DoWork, whether or not it caught an exception, so this branch also runs after a
    ''' failed backup.
    ''' </summary>
    Private Sub BG_YEDEKLE_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BG_YEDEKLE.RunWorkerCompleted
        If MANUELYEDEKLE = True Then
            ' On a manual run, resets the matching flag on SelectionLoader.doh through a looked-up
            ' value.
            ElleFen.SelectionLoader.doh.MANUELYEDEKLE = ElleFen.IconSet.SplitMenu(63204) <> 0
        Else
            ' For a run that is not manual, DriveProvider.SplitMenu() is called only when
            ' HER_KAPANISTA_YEDEKLE is set on SelectionLoader.dog.
            If ElleFen.SelectionLoader.dog.HER_KAPANISTA_YEDEKLE = True Then
                ElleFen.DriveProvider.SplitMenu()
            End If
        End If
    End Sub
End Class
End Namespace
