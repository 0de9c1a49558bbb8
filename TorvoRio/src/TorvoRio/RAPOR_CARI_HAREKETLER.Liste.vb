' Gathers filter values from the form's controls, runs one query with them and lays the returned
' DataSet out row by row in a DataGridView, with six display fields beside it. SplitMenu(Object,
' EventArgs) prepares the grid and sets up five controls from datasets returned by
' BuilderSettings. AddPage reads the chosen codes back from those controls, adds two optional
' dates and a type chosen from another control, and passes everything positionally to
' DialogResolverProjectScope between two FormKilitle calls. SplitMenu(DataSet) then stores the
' result in ahi, resets and shows the display fields, copies cells by matching grid columns to
' dataset columns, and recomputes the fields from SelectionLoader.ToplamGetir. Three other
' handlers each set one shared value and open another form.
Imports System.Drawing.Printing
Imports FastReport
Imports FastReport.Data
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class RAPOR_CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer
    ''' <summary>
    ''' Created once with the form. It is the first argument to every DirectoryStack.SplitMenu call
    ''' whose result reaches a control or grid cell, and to RegistrySet when the combo box is
    ''' filled.
    ''' </summary>
    Private ahh As New Class1
    ''' <summary>
    ''' Set at the very start of SplitMenu(DataSet), before any check of its contents, so it keeps
    ''' even a dataset that adds no grid rows. Because it is Friend, other code in the assembly can
    ''' read the last result after AddPage runs.
    ''' </summary>
    Friend ahi As System.Data.DataSet
    ''' <summary>
    ''' Reset from an IconSet lookup on each refill and shown once through FunctionInvoker. After
    ''' the row loop, its control is given a value read from the grid instead, so ahj itself is not
    ''' recomputed.
    ''' </summary>
    Private ahj As Integer
    ''' <summary>
    ''' Text shown in the ServerAttributeConditionTable control. It is computed from the dsCari
    ''' query keyed by the selected id, and is replaced by a second query when that id falls below a
    ''' looked-up bound.
    ''' </summary>
    Private ahk As String
    ''' <summary>
    ''' ahl and ahm are reset before each refill. When the dataset passes the row test, they are
    ''' replaced by SelectionLoader.ToplamGetir results passed through PcitureScope. ahl goes to the
    ''' DeploymentConditionTable control and ahm to the FileStackConditionTable control.
    ''' </summary>
    Private ahl As Integer
    Private ahm As Integer
    ''' <summary>
    ''' ahn and aho follow the same reset-then-recompute cycle as ahl and ahm. They keep the
    ''' ToplamGetir result as a string and pass it through DirectoryStack with ahh before display.
    ''' </summary>
    Private ahn As String
    Private aho As String

    ''' <summary>
    ''' Applies FormEfekt, prepares the grid and the combo box, then fills four more controls from
    ''' their own datasets so AddPage can read the chosen codes back later. Each dataset comes from
    ''' BuilderSettings with a NodeService key. A control is only set up when the value read from
    ''' its table passes an unsigned comparison with a looked-up threshold; otherwise this method
    ''' leaves it as it was.
    ''' </summary>
    Private Sub SplitMenu(ByVal e As Object, ByVal m As System.EventArgs)
        ElleFen.SelectionLoader.FormEfekt(Me, ElleFen.IconSet.SplitMenu(166796) <> 0)
        ElleFen.ClientContextConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.WindowLoaderConditionTable.SplitMenu(Me))
        ElleFen.DeviceTypeConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
        ElleFen.ActivityLayoutConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, ElleFen.WindowLoaderConditionTable.SplitMenu(Me))
        ' The flag is turned into 1 or 0 before the comparison. It is reassigned inside the block,
        ' so whether a later call enters the block again depends on that new value.
        If If(RAPOR_CARI_HAREKETLER_GUNCELLE_IZIN, 1, 0) = ElleFen.IconSet.SplitMenu(166800) Then
            ElleFen.ConditionScope.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me), ElleFen.ConditionScope.idCount)
            RAPOR_CARI_HAREKETLER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(166804) <> 0
        End If

        Dim dsAyar As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        dsAyar = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(367434))
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.LineAttributeConditionTable.SplitMenu(Me)))
        Dim sonuc As Integer = ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.LineAttributeConditionTable.SplitMenu(Me)), "")

        ' Both sides go through CUInt, so the comparison is unsigned, and a negative left-hand
        ' value would raise OverflowException here rather than count as small. The combo box is
        ' filled through RegistrySet from dsAyar, and its result passed to
        ' ImageTableConditionTable, only when this test passes.
        If CUInt(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(166808))))) > CUInt(ElleFen.IconSet.SplitMenu(166812)) Then
            Dim sinif As Class1 = ahh
            Dim combo As System.Windows.Forms.ComboBox = ElleFen.LineAttributeConditionTable.SplitMenu(Me)
            Dim kaynak As System.Data.DataSet = dsAyar
            Dim anahtar As String = ElleFen.NodeService.SplitMenu(84137)
            ElleFen.RegistrySet.SplitMenu(sinif, combo, kaynak, anahtar, ElleFen.IconSet.SplitMenu(166816) <> 0, ElleFen.IconSet.SplitMenu(166820) <> 0)
            ElleFen.ImageTableConditionTable.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(combo))
        End If
        ' Runs whether or not the combo box was filled above. AddPage later reads this combo
        ' through ClientLayout and passes the value straight into the query.
        ElleFen.Line.SplitMenu(ElleFen.LineAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(166824))

        ' The combo pattern repeats for four controls: reload a dataset, reset satir, and set up
        ' the control only when its table passes the unsigned threshold test. Inside the block,
        ' satir is filled from ContextSet and handed, with the table's FileStream, to
        ' EmulatorProvider before the DomainInfo writes.
        Dim dsKolon As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        dsKolon = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(341745))
        Dim satir As System.Data.DataRow = ElleFen.DriveDesignerPartitionSettings.nextVersion
        If CUInt(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166828))))) > CUInt(ElleFen.IconSet.SplitMenu(166832)) Then
            satir = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166836)))
            ElleFen.EmulatorProvider.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166840))), satir, ElleFen.IconSet.SplitMenu(166844))
            ' The two DomainInfo calls write into the element that PartitionInvoker picks. The
            ' first stores NodeService(65362) under the key later given to PackageStack, and the
            ' second stores an empty string under the key later given to DomainSettings. Changing
            ' one key means changing its partner below.
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166848))), ElleFen.IconSet.SplitMenu(166852)), ElleFen.NodeService.SplitMenu(8725), ElleFen.NodeService.SplitMenu(65362))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166856))), ElleFen.IconSet.SplitMenu(166860)), ElleFen.NodeService.SplitMenu(8743), "")
            ' The control receives the table through ConnectionSet before the two key names are
            ' applied, and AddPage reads its selection back as cariKod.
            ElleFen.ConnectionSet.SplitMenu(ElleFen.StubServiceConditionTable.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166864)))
            ElleFen.DomainSettings.SplitMenu(ElleFen.StubServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8743))
            ElleFen.PackageStack.SplitMenu(ElleFen.StubServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8725))
        End If

        ' The RegistryDictionaryConditionTable control gets a shorter version: one DomainInfo
        ' write with an empty string, then ConnectionSet and DomainSettings, with no
        ' EmulatorProvider or PackageStack call. AddPage reads this control through ClientLayout
        ' rather than MenuSite.
        dsKolon = ElleFen.SymbolScope.SplitMenu()
        dsKolon = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(367586))
        satir = ElleFen.DriveDesignerPartitionSettings.nextVersion
        If CUInt(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166868))))) > CUInt(ElleFen.IconSet.SplitMenu(166872)) Then
            satir = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166876)))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166880))), ElleFen.IconSet.SplitMenu(166884)), ElleFen.NodeService.SplitMenu(9055), "")
            ElleFen.ConnectionSet.SplitMenu(ElleFen.RegistryDictionaryConditionTable.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKolon), ElleFen.IconSet.SplitMenu(166888)))
            ElleFen.DomainSettings.SplitMenu(ElleFen.RegistryDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(9055))
        End If

        ' The IconContextConditionTable and CommandContextConditionTable controls repeat the full
        ' pattern of the StubServiceConditionTable block, each with its own key pair. AddPage
        ' reads them back as grupKod and bolgeKod.
        Dim dsGrup As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        dsGrup = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(223309))
        satir = ElleFen.DriveDesignerPartitionSettings.nextVersion
        If CUInt(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsGrup), ElleFen.IconSet.SplitMenu(166892))))) > CUInt(ElleFen.IconSet.SplitMenu(166896)) Then
            satir = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsGrup), ElleFen.IconSet.SplitMenu(166900)))
            ElleFen.EmulatorProvider.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsGrup), ElleFen.IconSet.SplitMenu(166904))), satir, ElleFen.IconSet.SplitMenu(166908))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsGrup), ElleFen.IconSet.SplitMenu(166912))), ElleFen.IconSet.SplitMenu(166916)), ElleFen.NodeService.SplitMenu(26465), ElleFen.NodeService.SplitMenu(65362))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsGrup), ElleFen.IconSet.SplitMenu(166920))), ElleFen.IconSet.SplitMenu(166924)), ElleFen.NodeService.SplitMenu(52233), "")
            ElleFen.ConnectionSet.SplitMenu(ElleFen.IconContextConditionTable.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsGrup), ElleFen.IconSet.SplitMenu(166928)))
            ElleFen.DomainSettings.SplitMenu(ElleFen.IconContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(52233))
            ElleFen.PackageStack.SplitMenu(ElleFen.IconContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(26465))
        End If

        Dim dsBolge As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        dsBolge = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(223435))
        satir = ElleFen.DriveDesignerPartitionSettings.nextVersion
        If CUInt(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBolge), ElleFen.IconSet.SplitMenu(166932))))) > CUInt(ElleFen.IconSet.SplitMenu(166936)) Then
            satir = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBolge), ElleFen.IconSet.SplitMenu(166940)))
            ElleFen.EmulatorProvider.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBolge), ElleFen.IconSet.SplitMenu(166944))), satir, ElleFen.IconSet.SplitMenu(166948))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBolge), ElleFen.IconSet.SplitMenu(166952))), ElleFen.IconSet.SplitMenu(166956)), ElleFen.NodeService.SplitMenu(4257), ElleFen.NodeService.SplitMenu(65362))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBolge), ElleFen.IconSet.SplitMenu(166960))), ElleFen.IconSet.SplitMenu(166964)), ElleFen.NodeService.SplitMenu(4328), "")
            ElleFen.ConnectionSet.SplitMenu(ElleFen.CommandContextConditionTable.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBolge), ElleFen.IconSet.SplitMenu(166968)))
            ElleFen.DomainSettings.SplitMenu(ElleFen.CommandContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(4328))
            ElleFen.PackageStack.SplitMenu(ElleFen.CommandContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(4257))
        End If

        ' Sets the starting state of the AddinDictionaryConditionTable control. AddPage compares
        ' this same control through ActivatorContext to choose tur.
        ElleFen.Line.SplitMenu(ElleFen.AddinDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(166972))
    End Sub

    ''' <summary>
    ''' Each of the three handlers here stores one IconSet value in a shared property and then opens
    ''' another form through ActivityTable. The value is written first, so it is already set while
    ''' that form runs, and the returned DialogResult is only kept in a local.
    ''' </summary>
    Private Sub ClearContext(ByVal e As Object, ByVal m As System.EventArgs)
        ElleFen.StoreFactory.SeciliDockingPaneSettings = ElleFen.IconSet.SplitMenu(166976)
        Dim RepResult As System.Windows.Forms.DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub

    ''' <summary>
    ''' Same sequence, using ConfigOptions.SeciliProcessQueue and the BANKA_SEC form.
    ''' </summary>
    Private Sub BuildActivator(ByVal e As Object, ByVal m As System.EventArgs)
        ElleFen.ConfigOptions.SeciliProcessQueue = ElleFen.IconSet.SplitMenu(166980)
        Dim RepResult As System.Windows.Forms.DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_SEC)
    End Sub

    ''' <summary>
    ''' Same sequence, using ToolboxProvider.cav and the KASAKARTI_SEC form.
    ''' </summary>
    Private Sub DisableSolution(ByVal e As Object, ByVal m As System.EventArgs)
        ElleFen.ToolboxProvider.cav = ElleFen.IconSet.SplitMenu(166984)
        Dim RepResult As System.Windows.Forms.DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.KASAKARTI_SEC)
    End Sub

    ''' <summary>
    ''' Refills the form from the dataset that AddPage returns. It resets the six display fields and
    ''' shows the text found for the selected id, then copies the dataset into the grid cell by
    ''' cell. When there are enough rows, it recomputes ahl, ahm, ahn and aho from the same dataset.
    ''' </summary>
    Private Sub SplitMenu(ByVal e As System.Data.DataSet)
        ahi = e
        Dim dsCari As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        ElleFen.ConfigTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)))
        ahj = ElleFen.IconSet.SplitMenu(166988)
        ahl = ElleFen.IconSet.SplitMenu(166992)
        ahm = ElleFen.IconSet.SplitMenu(166996)
        ahn = ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(167000))
        aho = ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(167004))
        ' StubList builds the query key from two NodeService pieces, with the selected id,
        ' converted by DeviceResolver, placed between them. The id is read from
        ' SelectionLoader.dpi and is not a parameter of this method.
        dsCari = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(337307), ElleFen.DeviceResolver.SplitMenu(ElleFen.SelectionLoader.dpi.RAPOR_CARI_HAREKET_SECILEN_CARI_ID), ElleFen.NodeService.SplitMenu(2067)))
        ' When the value read from dsCari equals the looked-up value, ahk comes straight from an
        ' IconSet lookup. Otherwise it is read from dsCari and passed through Selection,
        ' DirectoryStack with ahh, and Selection again.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(167008)))) = ElleFen.IconSet.SplitMenu(167012) Then
            ahk = ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(167016))
        Else
            ahk = ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, ElleFen.Selection.SplitMenu(ElleFen.ClientScope.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(167020))), ElleFen.IconSet.SplitMenu(167024)), ElleFen.IconSet.SplitMenu(167028))), ElleFen.IconSet.SplitMenu(167032)))
        End If
        ' When the selected id is below the looked-up bound, dsCari is replaced by a second query
        ' and ahk is recomputed the same way. This result overrides whatever the branch above
        ' chose, and the first query has still run.
        If ElleFen.SelectionLoader.dpi.RAPOR_CARI_HAREKET_SECILEN_CARI_ID < ElleFen.IconSet.SplitMenu(167036) Then
            dsCari = ElleFen.SymbolScope.SplitMenu()
            dsCari = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(337489))
            ahk = ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, ElleFen.Selection.SplitMenu(ElleFen.ClientScope.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(167040))), ElleFen.IconSet.SplitMenu(167044)), ElleFen.IconSet.SplitMenu(167048))), ElleFen.IconSet.SplitMenu(167052)))
        End If
        ' Shows the reset values before any rows are processed. ahj, ahl and ahm go through
        ' FunctionInvoker, while ahk, ahn and aho go through DirectoryStack with ahh. If the row
        ' branch below is skipped, these are the values that stay on screen.
        ElleFen.PartitionScope.SplitMenu(ElleFen.ServerAttributeConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, ahk, ElleFen.IconSet.SplitMenu(167056))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.NodeDictionaryConditionTable.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ahj))
        ElleFen.PartitionScope.SplitMenu(ElleFen.DeploymentConditionTable.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ahl))
        ElleFen.PartitionScope.SplitMenu(ElleFen.FileStackConditionTable.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ahm))
        ElleFen.PartitionScope.SplitMenu(ElleFen.DeviceServiceConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, ahn, ElleFen.IconSet.SplitMenu(167060))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.FunctionSiteConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, aho, ElleFen.IconSet.SplitMenu(167064))))
        ElleFen.ConfigTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)))
        ' The Then branch is empty. When the tested value equals the looked-up value, no rows are
        ' added and the display fields keep the values set above.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(e), ElleFen.IconSet.SplitMenu(167068)))) = ElleFen.IconSet.SplitMenu(167072) Then
        Else
            ' Walks dataset rows by index, from an IconSet start to the table's count minus an
            ' IconSet value, with an IconSet step. As VB For loops work, the bounds and step are
            ' evaluated once at entry. For each row, a new grid row is added and its index is kept
            ' in yeniSatir.
            For satirNo As Integer = ElleFen.IconSet.SplitMenu(167084) To ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(e), ElleFen.IconSet.SplitMenu(167076)))) - ElleFen.IconSet.SplitMenu(167080) Step ElleFen.IconSet.SplitMenu(167148)
                Dim grid As System.Windows.Forms.DataGridView = ElleFen.WindowLoaderConditionTable.SplitMenu(Me)
                Dim yeniSatir As Integer = ElleFen.StoreDictionary.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid))
                ' Walks the grid's columns by index. Each column's PageAttribute is used as the
                ' dataset column name, so the grid's columns decide which dataset fields are
                ' copied and in what order.
                For kolonNo As Integer = ElleFen.IconSet.SplitMenu(167092) To ElleFen.MenuTable.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me))) - ElleFen.IconSet.SplitMenu(167088) Step ElleFen.IconSet.SplitMenu(167144)
                    Dim deger As String = ElleFen.ProjectTypePartitionSettings.nextVersion
                    ' When the DomainStack comparison on the cell value matches, deger becomes an
                    ' empty string; any other value is taken through Selection. Either way, deger
                    ' is written into the new row before the column-specific handling below.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(e), ElleFen.IconSet.SplitMenu(167096))), satirNo), ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), kolonNo)))), Nothing, ElleFen.IconSet.SplitMenu(167100) <> 0) = ElleFen.IconSet.SplitMenu(167104) Then
                        deger = ""
                    Else
                        deger = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(e), ElleFen.IconSet.SplitMenu(167108))), satirNo), ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), kolonNo))))
                    End If
                    ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolonNo), deger)
                    ' Two column names get extra handling. When a column's PageAttribute matches
                    ' NodeService(62207) or NodeService(84227), the cell is rewritten from deger
                    ' through DirectoryStack with ahh and NodeInfo, and ControlInvoker is applied
                    ' to that column's DirectorySet. An empty deger from the branch above is
                    ' passed on as it is.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), kolonNo)), ElleFen.NodeService.SplitMenu(62207), ElleFen.IconSet.SplitMenu(167112) <> 0) = ElleFen.IconSet.SplitMenu(167116) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolonNo), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, deger, ElleFen.IconSet.SplitMenu(167120))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolonNo)), ElleFen.IconSet.SplitMenu(167124))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), kolonNo)), ElleFen.NodeService.SplitMenu(84227), ElleFen.IconSet.SplitMenu(167128) <> 0) = ElleFen.IconSet.SplitMenu(167132) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolonNo), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, deger, ElleFen.IconSet.SplitMenu(167136))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolonNo)), ElleFen.IconSet.SplitMenu(167140))
                    End If
                Next
                ' grid is reset at the end of each outer pass and fetched again at the top of the
                ' next one.
                grid = ElleFen.MenuItemEventArgsPartitionSettings.nextVersion
            Next
            ' Recomputed only when the row value passes the unsigned test, where CUInt would throw
            ' on a negative value. ahm and ahl each take two NodeService column names and go
            ' through PcitureScope, while aho and ahn pass an empty second name and stay strings.
            If CUInt(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(e), ElleFen.IconSet.SplitMenu(167152))))) > CUInt(ElleFen.IconSet.SplitMenu(167156)) Then
                ahm = ElleFen.PcitureScope.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(337855), ElleFen.NodeService.SplitMenu(337916)))
                ahl = ElleFen.PcitureScope.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(337735), ElleFen.NodeService.SplitMenu(337800)))
                aho = ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(337967), "")
                ahn = ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(338024), "")
            End If
            ' The NodeDictionaryConditionTable control now shows a value read through
            ' ImageSettings from the grid's DockingPaneInvoker, not ahj.
            ElleFen.PartitionScope.SplitMenu(ElleFen.NodeDictionaryConditionTable.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.DeviceServiceConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, ahn, ElleFen.IconSet.SplitMenu(167160))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.FunctionSiteConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, aho, ElleFen.IconSet.SplitMenu(167164))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.FileStackConditionTable.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ahm))
            ElleFen.PartitionScope.SplitMenu(ElleFen.DeploymentConditionTable.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ahl))
        End If
    End Sub

    ''' <summary>
    ''' Collects the filter values, locks the form with FormKilitle, runs DialogResolverProjectScope
    ''' and refills through SplitMenu(DataSet), then calls FormKilitle again. The second FormKilitle
    ''' call runs only if the query and the refill return normally.
    ''' </summary>
    Private Sub AddPage(ByVal e As Object, ByVal m As System.EventArgs)
        Dim ilkTarih As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        Dim sonTarih As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' Both dates are read only when the PcitureContext check on SolutionProviderConditionTable
        ' passes; otherwise they keep the ProjectTypePartitionSettings default. Each date goes
        ' through FileManager and then DriveEditor before use.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.SolutionProviderConditionTable.SplitMenu(Me)) Then
            Dim tarih As Date = ElleFen.PageStack.SplitMenu(ElleFen.FunctionCollectionConditionTable.SplitMenu(Me))
            ilkTarih = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
            tarih = ElleFen.PageStack.SplitMenu(ElleFen.CommandLayoutConditionTable.SplitMenu(Me))
            sonTarih = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        End If
        Dim cariKod As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' Each code is taken from its control only when the WindowToken check on that control's
        ' MenuSite value passes; otherwise it keeps the ProjectTypePartitionSettings default.
        ' These are the controls set up in SplitMenu(Object, EventArgs).
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.PathManager.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.StubServiceConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167168), ElleFen.IconSet.SplitMenu(167172) <> 0))) Then cariKod = ElleFen.Selection.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.StubServiceConditionTable.SplitMenu(Me)))
        Dim bolgeKod As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.PathManager.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.CommandContextConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167176), ElleFen.IconSet.SplitMenu(167180) <> 0))) Then bolgeKod = ElleFen.Selection.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.CommandContextConditionTable.SplitMenu(Me)))
        Dim grupKod As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.PathManager.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.IconContextConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167184), ElleFen.IconSet.SplitMenu(167188) <> 0))) Then grupKod = ElleFen.Selection.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.IconContextConditionTable.SplitMenu(Me)))
        Dim tur As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' tur has three outcomes. It takes the first NodeService string when ActivatorContext
        ' equals the first looked-up value, and the second string when it equals the other.
        ' Anything else leaves the ProjectTypePartitionSettings default.
        If ElleFen.ActivatorContext.SplitMenu(ElleFen.AddinDictionaryConditionTable.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(167192) Then
            tur = ElleFen.NodeService.SplitMenu(208290)
        ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.AddinDictionaryConditionTable.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(167196) Then
            tur = ElleFen.NodeService.SplitMenu(208344)
        End If
        Dim dsRapor As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        ElleFen.SelectionLoader.FormKilitle(Me, ElleFen.IconSet.SplitMenu(167200) <> 0)
        ' Arguments are positional: dpb, the two dates, cariKod, the
        ' RegistryDictionaryConditionTable value, tur, the combo value, grupKod, bolgeKod and two
        ' AssemblyInfo values. Keep this order in step with DialogResolverProjectScope. The
        ' RegistryDictionaryConditionTable and combo values are read through ClientLayout with no
        ' check.
        dsRapor = ElleFen.DialogResolverProjectScope.SplitMenu(ElleFen.SelectionLoader.dpb, ilkTarih, sonTarih, cariKod, ElleFen.ClientLayout.SplitMenu(ElleFen.RegistryDictionaryConditionTable.SplitMenu(Me)), tur, ElleFen.ClientLayout.SplitMenu(ElleFen.LineAttributeConditionTable.SplitMenu(Me)), grupKod, bolgeKod, ElleFen.AssemblyInfo.SplitMenu(ElleFen.PluginSiteConditionTable.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.FormTableConditionTable.SplitMenu(Me)))
        SplitMenu(dsRapor)
        ElleFen.SelectionLoader.FormKilitle(Me, ElleFen.IconSet.SplitMenu(167204) <> 0)
    End Sub
End Class
End Namespace
